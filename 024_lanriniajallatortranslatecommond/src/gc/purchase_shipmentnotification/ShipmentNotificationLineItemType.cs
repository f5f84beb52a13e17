using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Xml.Serialization;
namespace lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification
{
    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:deliver:Japan:1")]
    [XmlRootAttribute("lineItem", Namespace = "urn:SecondGenEDI:deliver:Japan:1", IsNullable = false)]
    public class ShipmentNotificationLineItemType
    {

        private ShipmentTradeSummaryDetailType tradeSummaryField;

        private TradeItemIdentificationType tradeItemIDField;

        private TradeItemColorDescriptionWithStandardType colorField;

        private TradeItemSizeDescriptionWithStandardType sizeField;

        private PriceInformationType buyerPriceField;

        private NetAmountInformationType netPriceField;

        private QuantityInformationType orderQuantityField;

        private QuantityInformationType shippingQuantityField;

        private StockoutQuantityType stockoutField;

        private ExtensionType extensionField;

        private string numberField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 0)]
        public ShipmentTradeSummaryDetailType tradeSummary
        {
            get
            {
                return this.tradeSummaryField;
            }
            set
            {
                this.tradeSummaryField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 1)]
        public TradeItemIdentificationType tradeItemID
        {
            get
            {
                return this.tradeItemIDField;
            }
            set
            {
                this.tradeItemIDField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 2)]
        public TradeItemColorDescriptionWithStandardType color
        {
            get
            {
                return this.colorField;
            }
            set
            {
                this.colorField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 3)]
        public TradeItemSizeDescriptionWithStandardType size
        {
            get
            {
                return this.sizeField;
            }
            set
            {
                this.sizeField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 4)]
        public PriceInformationType buyerPrice
        {
            get
            {
                return this.buyerPriceField;
            }
            set
            {
                this.buyerPriceField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 5)]
        public NetAmountInformationType netPrice
        {
            get
            {
                return this.netPriceField;
            }
            set
            {
                this.netPriceField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 6)]
        public QuantityInformationType orderQuantity
        {
            get
            {
                return this.orderQuantityField;
            }
            set
            {
                this.orderQuantityField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 7)]
        public QuantityInformationType shippingQuantity
        {
            get
            {
                return this.shippingQuantityField;
            }
            set
            {
                this.shippingQuantityField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 8)]
        public StockoutQuantityType stockout
        {
            get
            {
                return this.stockoutField;
            }
            set
            {
                this.stockoutField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 9)]
        public ExtensionType extension
        {
            get
            {
                return this.extensionField;
            }
            set
            {
                this.extensionField = value;
            }
        }

        [XmlAttributeAttribute()]
        public string number
        {
            get
            {
                return this.numberField;
            }
            set
            {
                this.numberField = value;
            }
        }
    }
}
