namespace lanrinia.jallator.translate.common.department.v1_0.gc.purchase_returnnotification {
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:SecondGenEDI:deliver:Japan:1")]
    [System.Xml.Serialization.XmlRootAttribute("lineItem", Namespace="urn:SecondGenEDI:deliver:Japan:1", IsNullable=false)]
    public class PurReturnNotificationLineItemType {
        
        private ReturnTradeLineSummaryType tradeSpecificsField;
        
        private ReturnTradeSummaryDetailType tradeSummaryField;
        
        private TradeItemIdentificationType tradeItemIDField;
        
        private TradeItemColorDescriptionWithStandardType colorField;
        
        private TradeItemSizeDescriptionWithStandardType sizeField;
        
        private PriceInformationType buyerPriceField;
        
        private NetAmountInformationType netPriceField;
        
        private QuantityInformationType returnQuantityField;
        
        private ExtensionType extensionField;
        
        private string numberField;
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=0)]
        public ReturnTradeLineSummaryType tradeSpecifics {
            get {
                return this.tradeSpecificsField;
            }
            set {
                this.tradeSpecificsField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=1)]
        public ReturnTradeSummaryDetailType tradeSummary {
            get {
                return this.tradeSummaryField;
            }
            set {
                this.tradeSummaryField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=2)]
        public TradeItemIdentificationType tradeItemID {
            get {
                return this.tradeItemIDField;
            }
            set {
                this.tradeItemIDField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=3)]
        public TradeItemColorDescriptionWithStandardType color {
            get {
                return this.colorField;
            }
            set {
                this.colorField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=4)]
        public TradeItemSizeDescriptionWithStandardType size {
            get {
                return this.sizeField;
            }
            set {
                this.sizeField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=5)]
        public PriceInformationType buyerPrice {
            get {
                return this.buyerPriceField;
            }
            set {
                this.buyerPriceField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=6)]
        public NetAmountInformationType netPrice {
            get {
                return this.netPriceField;
            }
            set {
                this.netPriceField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=7)]
        public QuantityInformationType returnQuantity {
            get {
                return this.returnQuantityField;
            }
            set {
                this.returnQuantityField = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=8)]
        public ExtensionType extension {
            get {
                return this.extensionField;
            }
            set {
                this.extensionField = value;
            }
        }
        
        /// <remarks/>
        [XmlAttribute()]
        public string number {
            get {
                return this.numberField;
            }
            set {
                this.numberField = value;
            }
        }
    }
}
