/*
 * Fixed set of error kinds for CSV input: input CSV missing, output XML not stored, output XML
 * failing the schema check, and any other failure. Each static readonly instance pairs a code from
 * 21 to 24 with a Japanese message, and hands both to the ExceptionType base constructor.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    /// <summary>
	/// Specify exception type for <c>CsvException</c>.
	/// </summary>
    public sealed class CsvExceptionType : ExceptionType
    {
        /// <summary>
        /// Private on a sealed class, so these four fields are the only instances that can exist.
        /// </summary>
        private CsvExceptionType(int value, string message) : base(value, message) { }

        /// <summary>
        /// 入力ファイル（CSV）が見つからない。
        /// </summary>
        public static readonly CsvExceptionType FileNotFound = new CsvExceptionType(21, "入力ファイル（CSV）が見つかりません。");

        /// <summary>
        /// 出力ファイル（XML）を格納できない。
        /// </summary>
        public static readonly CsvExceptionType FileNotStored = new CsvExceptionType(22, "出力ファイル（XML）を格納できません。");

        /// <summary>
        /// Schemaチェックにて、出力ファイル（XML）の項目に不整合を発見した。
        /// </summary>
        public static readonly CsvExceptionType SchemaError = new CsvExceptionType(23, "Schemaチェックにて、出力ファイル（XML）の項目に不整合が発見されました。");

        /// <summary>
        /// その他のエラーが発生した。
        /// </summary>
        public static readonly CsvExceptionType OtherError = new CsvExceptionType(24, "その他のエラーが発生しました。");
    }
}
