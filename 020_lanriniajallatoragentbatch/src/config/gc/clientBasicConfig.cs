/*
 * Describes the root element of a namespace-free XML config document so that XmlSerializer can
 * read its single applBaseDirectory child into an object.
 */
namespace lanrinia.jallator.agent.batch.config.gc {
    using System.Xml.Serialization;

    /// <remarks>client_basic_config.xml (BizXクライアント基本設定) のうち、エージェントが読む項目。</remarks>
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true)]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="", IsNullable=false)]
    public partial class clientBasicConfig {
        
        /// <summary>
        /// Stays null when the document has no applBaseDirectory element, so any path built from it
        /// needs a null check first.
        /// </summary>
        private string applBaseDirectoryField;
        
        /// <remarks>送受信ファイルの基準フォルダ (out, outok, in, bkup の親)</remarks>
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string applBaseDirectory {
            get {
                return this.applBaseDirectoryField;
            }
            set {
                this.applBaseDirectoryField = value;
            }
        }
    }
}
