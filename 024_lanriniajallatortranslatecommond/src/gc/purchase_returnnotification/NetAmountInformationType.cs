namespace lanrinia.jallator.translate.common.department.v1_0.gc.purchase_returnnotification {
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:SecondGenEDI:common:Japan:1")]
    public class NetAmountInformationType {
        private decimal taxExclusivePriceField;
        private bool taxExclusivePriceFieldSpecified;
        private decimal taxInclusivePriceField;
        private bool taxInclusivePriceFieldSpecified;
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=0)]
        public decimal taxExclusivePrice {
            get {
                return this.taxExclusivePriceField;
            }
            set {
                this.taxExclusivePriceField = value;
            }
        }
        
        /// <remarks/>
        [XmlIgnore()]
        public bool taxExclusivePriceSpecified {
            get {
                return this.taxExclusivePriceFieldSpecified;
            }
            set {
                this.taxExclusivePriceFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, Order=1)]
        public decimal taxInclusivePrice {
            get {
                return this.taxInclusivePriceField;
            }
            set {
                this.taxInclusivePriceField = value;
            }
        }
        
        /// <remarks/>
        [XmlIgnore()]
        public bool taxInclusivePriceSpecified {
            get {
                return this.taxInclusivePriceFieldSpecified;
            }
            set {
                this.taxInclusivePriceFieldSpecified = value;
            }
        }
    }
}
