/*
 * Carries a result code through the JallaTorException hierarchy, using the code's string form as
 * the message and exposing both the ExceptionType and its integer value.
 */
using lanrinia.jallator.translate.common.department.v1_0.@enum;

namespace lanrinia.jallator.translate.common.exception
{
    /// <summary>
    /// 変換処理の結果コード（ExceptionType）を持つ例外。
    /// </summary>
    public class TranslatorException : JallaTorException
    {
        /// <summary>
        /// TranslatorExceptionのconstructor
        /// </summary>
        /// <param name="type">結果コード種別</param>
        public TranslatorException(ExceptionType type) : base(type.ToString())
        {
            // The setter is private, so the code given here is the only one the instance ever
            // holds.
            this.Type = type;
        }

        /// <summary>
        /// 結果コード種別を取得します。
        /// </summary>
        public ExceptionType Type { get; private set; }

        /// <summary>
        /// 結果コードを取得します。
        /// </summary>
        public int Value
        {
            // Read from Type on every access rather than stored separately.
            get { return this.Type.Value; }
        }
    }
}
