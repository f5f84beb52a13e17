/*
 * Defines a fixed set of agent result codes, each pairing a short code string with a Japanese
 * message. Callers compare ResultInfo.ReturnCode against the errorCode_ strings, so two results
 * match by code text, not by instance.
 */
namespace lanrinia.jallator.agent.batch
{
    /// <summary>
    /// The private constructor means the static readonly fields below are the only instances, so
    /// adding a code means adding a field here.
    /// </summary>
    public class AgentErrorEnum
    {
        /// <summary>
        /// A four-character code such as A000. TransferDocument copies it into
        /// ResultInfo.ReturnCode and tests for success with string Equals.
        /// </summary>
        public string errorCode_
        {
            get;
            private set;
        }

        public string errorMessage_
        {
            get;
            private set;
        }
        
        private AgentErrorEnum(string errorCode, string errorMessage)
        {
            this.errorCode_ = errorCode;
            this.errorMessage_ = errorMessage;
        }

        /// <summary>
        /// A000 marks success. TransferDocument.InitResult starts a request with it, and a step
        /// counts as passed only while the code still equals it.
        /// </summary>
        public static readonly AgentErrorEnum A000 = new AgentErrorEnum("A000", "送受信正常終了");
        /// <summary>
        /// The catch-all code, set when an exception escapes the client run, the scan of received
        /// files or the unzip.
        /// </summary>
        public static readonly AgentErrorEnum A999 = new AgentErrorEnum("A999", "その他エラ－");

        //送信の返り値は100番台
        public static readonly AgentErrorEnum A101 = new AgentErrorEnum("A101", "デ－タ種別　指定なし");
        public static readonly AgentErrorEnum A102 = new AgentErrorEnum("A102", "相手企業ＩＤ　指定なし");
        public static readonly AgentErrorEnum A103 = new AgentErrorEnum("A103", "入力ファイル名　指定なし");
        public static readonly AgentErrorEnum A104 = new AgentErrorEnum("A104", "デ－タ変換識別　設定失敗");
        public static readonly AgentErrorEnum A105 = new AgentErrorEnum("A105", "出力ファイル名　設定失敗");
        public static readonly AgentErrorEnum A106 = new AgentErrorEnum("A106", "サ－バＩＤ　設定失敗");
        public static readonly AgentErrorEnum A107 = new AgentErrorEnum("A107", "入力ファイル　送信処理後移動できず");
        /// <summary>
        /// Set by TransferDocument.DoBizXProc when the send folders contradict the client's exit
        /// code.
        /// </summary>
        public static readonly AgentErrorEnum A110 = new AgentErrorEnum("A110", "BizX送信処理　戻り値不正");

        //受信の返り値は200番台
        public static readonly AgentErrorEnum A201 = new AgentErrorEnum("A201", "デ－タ種別　指定なし");
        public static readonly AgentErrorEnum A202 = new AgentErrorEnum("A202", "相手企業ＩＤ　指定なし");
        public static readonly AgentErrorEnum A203 = new AgentErrorEnum("A203", "受信フォルダ名　指定なし");
        public static readonly AgentErrorEnum A204 = new AgentErrorEnum("A204", "サ－バＩＤ　設定失敗");
        public static readonly AgentErrorEnum A205 = new AgentErrorEnum("A205", "デ－タ変換識別　設定失敗");
        public static readonly AgentErrorEnum A206 = new AgentErrorEnum("A206", "受信ファイル　なし");
        public static readonly AgentErrorEnum A207 = new AgentErrorEnum("A207", "出力ファイル名　設定失敗");
        public static readonly AgentErrorEnum A208 = new AgentErrorEnum("A208", "受信ファイル　変換処理後移動できず");
        /// <summary>
        /// Set by TransferDocument.DoBizXProc when the change in the in folder's file count
        /// contradicts the client's exit code.
        /// </summary>
        public static readonly AgentErrorEnum A210 = new AgentErrorEnum("A210", "BizX受信処理　戻り値不正");

    }
}
