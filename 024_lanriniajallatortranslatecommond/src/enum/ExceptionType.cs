namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    /// <summary>
    /// 変換結果コードの基底クラス。値（結果コード）とメッセージを保持します。
    /// </summary>
    public abstract class ExceptionType
    {
        /// <summary>
        /// 結果コード
        /// </summary>
        private int val;

        /// <summary>
        /// メッセージ
        /// </summary>
        private string message;

        /// <summary>
        /// ExceptionTypeのconstructor
        /// </summary>
        /// <param name="value">結果コード</param>
        /// <param name="message">メッセージ</param>
        protected ExceptionType(int value, string message)
        {
            this.val = value;
            this.message = message;
        }

        /// <summary>
        /// 結果コードを取得します。
        /// </summary>
        public int Value
        {
            get { return val; }
        }

        /// <summary>
        /// メッセージを返します。
        /// </summary>
        /// <returns>メッセージ</returns>
        public override string ToString()
        {
            return this.message;
        }
    }
}
