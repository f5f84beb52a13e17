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
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:common:Japan:1")]
    public class LogisticalSimpleInformationType
    {

        private string packagingTypeCodeField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 0)]
        public string packagingTypeCode
        {
            get
            {
                return this.packagingTypeCodeField;
            }
            set
            {
                this.packagingTypeCodeField = value;
            }
        }
    }

    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:deliver:Japan:1")]
    [XmlRootAttribute("shipmentNotification", Namespace = "urn:SecondGenEDI:deliver:Japan:1", IsNullable = false)]
    public class ShipmentNotificationType
    {

        private ShipmentTradeSummaryType tradeSummaryField;

        private OfficeIdentificationType sellerLocationField;

        private LogisticalSimpleInformationType logisticsField;

        private TaxInformationType taxInfoField;

        private ExtensionType extensionField;

        private ShipmentNotificationLineItemType[] lineItemField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 0)]
        public ShipmentTradeSummaryType tradeSummary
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
        public OfficeIdentificationType sellerLocation
        {
            get
            {
                return this.sellerLocationField;
            }
            set
            {
                this.sellerLocationField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 2)]
        public LogisticalSimpleInformationType logistics
        {
            get
            {
                return this.logisticsField;
            }
            set
            {
                this.logisticsField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 3)]
        public TaxInformationType taxInfo
        {
            get
            {
                return this.taxInfoField;
            }
            set
            {
                this.taxInfoField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 4)]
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

        [XmlElementAttribute("lineItem", Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 5)]
        public ShipmentNotificationLineItemType[] lineItem
        {
            get
            {
                return this.lineItemField;
            }
            set
            {
                this.lineItemField = value;
            }
        }
    }

    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:deliver:Japan:1")]
    public class DeliverScheduleInformationType
    {

        private System.DateTime deliveryDateField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, DataType = "date", Order = 0)]
        public System.DateTime deliveryDate
        {
            get
            {
                return this.deliveryDateField;
            }
            set
            {
                this.deliveryDateField = value;
            }
        }
    }

    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:deliver:Japan:1")]
    public class ShippingScheduleInformationType
    {

        private System.DateTime shippingDateField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, DataType = "date", Order = 0)]
        public System.DateTime shippingDate
        {
            get
            {
                return this.shippingDateField;
            }
            set
            {
                this.shippingDateField = value;
            }
        }
    }

    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:deliver:Japan:1")]
    [XmlRootAttribute("shipment", Namespace = "urn:SecondGenEDI:deliver:Japan:1", IsNullable = false)]
    public class ShipmentType
    {

        private ShippingScheduleInformationType shippingScheduleField;

        private StoreIdentificationType shipToField;

        private StoreIdentificationType receiverField;

        private DeliverTradeTermInformationType tradeSummaryField;

        private DeliverScheduleInformationType deliveryScheduleField;

        private ExtensionType extensionField;

        private ShipmentNotificationType[] shipmentNotificationField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 0)]
        public ShippingScheduleInformationType shippingSchedule
        {
            get
            {
                return this.shippingScheduleField;
            }
            set
            {
                this.shippingScheduleField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 1)]
        public StoreIdentificationType shipTo
        {
            get
            {
                return this.shipToField;
            }
            set
            {
                this.shipToField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 2)]
        public StoreIdentificationType receiver
        {
            get
            {
                return this.receiverField;
            }
            set
            {
                this.receiverField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 3)]
        public DeliverTradeTermInformationType tradeSummary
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

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 4)]
        public DeliverScheduleInformationType deliverySchedule
        {
            get
            {
                return this.deliveryScheduleField;
            }
            set
            {
                this.deliveryScheduleField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 5)]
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

        [XmlElementAttribute("shipmentNotification", Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 6)]
        public ShipmentNotificationType[] shipmentNotification
        {
            get
            {
                return this.shipmentNotificationField;
            }
            set
            {
                this.shipmentNotificationField = value;
            }
        }
    }

    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:common:Japan:1")]
    public class VersionType
    {

        private string versionField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 0)]
        public string version
        {
            get
            {
                return this.versionField;
            }
            set
            {
                this.versionField = value;
            }
        }
    }

    [SerializableAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.1432")]
    [DebuggerStepThroughAttribute()]
    [DesignerCategoryAttribute("code")]
    [XmlTypeAttribute(Namespace = "urn:SecondGenEDI:deliver:Japan:1")]
    [XmlRootAttribute("listOfShipmentNotification", Namespace = "urn:SecondGenEDI:deliver:Japan:1", IsNullable = false)]
    public class ListOfShipmentNotificationType
    {

        private VersionType contentVersionField;

        private VersionType documentStructureVersionField;

        private ExtensionInformationType extensionInformationField;

        private PartyIdentificationWithJdsaType buyerField;

        private PartyIdentificationType sellerField;

        private ShipmentType[] shipmentField;

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 0)]
        public VersionType contentVersion
        {
            get
            {
                return this.contentVersionField;
            }
            set
            {
                this.contentVersionField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 1)]
        public VersionType documentStructureVersion
        {
            get
            {
                return this.documentStructureVersionField;
            }
            set
            {
                this.documentStructureVersionField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 2)]
        public ExtensionInformationType extensionInformation
        {
            get
            {
                return this.extensionInformationField;
            }
            set
            {
                this.extensionInformationField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 3)]
        public PartyIdentificationWithJdsaType buyer
        {
            get
            {
                return this.buyerField;
            }
            set
            {
                this.buyerField = value;
            }
        }

        [XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 4)]
        public PartyIdentificationType seller
        {
            get
            {
                return this.sellerField;
            }
            set
            {
                this.sellerField = value;
            }
        }

        [XmlElementAttribute("shipment", Form = System.Xml.Schema.XmlSchemaForm.Unqualified, Order = 5)]
        public ShipmentType[] shipment
        {
            get
            {
                return this.shipmentField;
            }
            set
            {
                this.shipmentField = value;
            }
        }
    }
}
