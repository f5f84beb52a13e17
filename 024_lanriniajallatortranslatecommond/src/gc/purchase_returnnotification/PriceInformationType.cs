namespace lanrinia.jallator.translate.common.department.v1_0.gc.purchase_returnnotification {
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:SecondGenEDI:common:Japan:1")]
    public class PriceInformationType {
        private string taxExclusivePriceField;
        private string taxInclusivePriceField;
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType="nonNegativeInteger", Order=0)]
        public string taxExclusivePrice {
            get {
                return this.taxExclusivePriceField;
            }
            set {
                this.taxExclusivePriceField = value;
            }
        }
        /// <remarks/>
        [XmlElement(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType="nonNegativeInteger", Order=1)]
        public string taxInclusivePrice {
            get {
                return this.taxInclusivePriceField;
            }
            set {
                this.taxInclusivePriceField = value;
            }
        }
    }
}
