/*
 * Fixed set of error kinds for the configuration file: file not found, read failure, input values
 * that disagree with the configuration, and any other failure. Each static readonly instance pairs
 * a code from 31 to 34 with a Japanese message, and passes both to the ExceptionType base
 * constructor.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    /// <summary>
	/// Specify exception type for <c>ConfigException</c>.
	/// </summary>
    public sealed class ConfigExceptionType : ExceptionType
    {
        /// <summary>
        /// Private on a sealed class, so no other code can create a fifth kind.
        /// </summary>
        private ConfigExceptionType(int value, string message) : base(value, message) { }

        /// <summary>
        /// Config設定ファイルが見つからない。
        /// </summary>
        public static readonly ConfigExceptionType FileNotFound = new ConfigExceptionType(31, "Config設定ファイルが見つかりません。");

        /// <summary>
        /// Config設定ファイルの読み取りに失敗した。
        /// </summary>
        public static readonly ConfigExceptionType ReadError = new ConfigExceptionType(32, "Config設定ファイルの読み取りに失敗しました。");

        /// <summary>
        /// 入力ファイルの値が、Config設定ファイルと不整合がある。
        /// </summary>
        public static readonly ConfigExceptionType ValueOrConfigError = new ConfigExceptionType(33, "入力ファイルの値が、Config設定ファイルと不整合があります。");

        /// <summary>
        /// その他のエラーが発生した。
        /// </summary>
        public static readonly ConfigExceptionType OtherError = new ConfigExceptionType(34, "その他のエラーが発生しました。");
    }
}
