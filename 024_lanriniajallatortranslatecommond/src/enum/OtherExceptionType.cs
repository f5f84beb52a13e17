namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    /// <summary>
	/// Specify exception type for <c>OtherException</c>.
	/// </summary>
    public sealed class OtherExceptionType : ExceptionType
    {
        /// <summary>
        /// Code 99 is the catch-all outside every file-specific range; it is reachable only through
        /// this single field.
        /// </summary>
        private OtherExceptionType(int value, string message) : base(value, message) { }

        /// <summary>
        /// その他のエラーが発生した。
        /// </summary>
        public static readonly OtherExceptionType OtherError = new OtherExceptionType(99, "その他のエラーが発生しました。");
    }
}
