/*
 * Fixed set of error kinds for XML input: input XML missing, output CSV not stored, input XML
 * failing the schema check, and any other failure. Each static readonly instance pairs a code from
 * 11 to 14 with a Japanese message, and passes both to the ExceptionType base constructor.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    /// <summary>
	/// Specify exception type for <c>XmlException</c>.
	/// </summary>
    public sealed class XmlExceptionType : ExceptionType
    {
        /// <summary>
        /// Private on a sealed class, which limits the type to the four instances declared here.
        /// </summary>
        private XmlExceptionType(int value, string message) : base(value, message) { }

        /// <summary>
        /// 入力ファイル（XML）が見つからない。
        /// </summary>
        public static readonly XmlExceptionType FileNotFound = new XmlExceptionType(11, "入力ファイル（XML）が見つかりません。");

        /// <summary>
        /// 出力ファイル（CSV）を格納できない。
        /// </summary>
        public static readonly XmlExceptionType FileNotStored = new XmlExceptionType(12, "出力ファイル（CSV）を格納できません。");

        /// <summary>
        /// Schemaチェックにて、入力ファイル（XML）の項目に不整合を発見した。
        /// </summary>
        public static readonly XmlExceptionType SchemaError = new XmlExceptionType(13, "Schemaチェックにて、入力ファイル（XML）の項目に不整合が発見されました。");

        /// <summary>
        /// その他のエラーが発生した。
        /// </summary>
        public static readonly XmlExceptionType OtherError = new XmlExceptionType(14, "その他のエラーが発生しました。");
    }
}
