namespace lanrinia.jallator.agent.xml
{
    /// <summary>
    /// 入力情報を保持するクラスです。
    /// </summary>
    public class InputInformation
    {
        /// <summary>
        /// パターンファイルパス
        /// </summary>
        public string PatternFilePath { get; set; }

        /// <summary>
        /// 会員通番
        /// </summary>
        public string ClientId { get; set; }

        /// <summary>
        /// 会員名称
        /// </summary>
        public string CompanyCode { get; set; }

        /// <summary>
        /// ユーザID
        /// </summary>
        public string UserId { get; set; }

        /// <summary>
        /// パスワード
        /// </summary>
        public string Password { get; set; }

        /// <summary>
        /// Proxy Enable
        /// </summary>
        public string ProxyEnable { get; set; }

        /// <summary>
        /// Host
        /// </summary>
        public string Host { get; set; }

        /// <summary>
        /// ポート
        /// </summary>
        public string Port { get; set; }

        /// <summary>
        /// サーバID
        /// </summary>
        public string ServerId { get; set; }

        /// <summary>
        /// サーバ名称
        /// </summary>
        public string ServerName { get; set; }

        /// <summary>
        /// バージョン
        /// </summary>
        public string Version { get; set; }
    }
}
