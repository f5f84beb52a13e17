/*
 * Holds shared constants: file and folder suffixes that are appended to home or base directories,
 * the prefixes for result codes, and the meanings of the client's exit codes.
 */
namespace lanrinia.jallator.agent.batch
{
    public class ConstantValue
    {
        public const string ApplDataConfigFile = "\\conf\\appl_data_config.xml"; //アプリケーション情報
        public const string ClientBasicConfigFile = "\\conf\\client_basic_config.xml"; //ＢＩＺＸ権限

        public const string TranslatorConfigFile = "\\department\\v1_0\\config\\TranslatorConfig.xml"; //Translator用

        /// <summary>
        /// Folder suffixes start with a backslash and are concatenated directly, so base C:\edi
        /// plus \in gives C:\edi\in, and a base path that ends in a separator gets a doubled one.
        /// </summary>
        public const string SendFolder = "\\out"; //外向けのフォルダ
        public const string SendOkFolder = "\\outok"; //外向けのフォルダ
        public const string SendErrFolder = "\\outerror"; //外向けのフォルダ
        public const string ReceiveFolder = "\\in"; //内向けのフォルダ
        public const string ReceiveErrFolder = "\\inerror"; //内向けのエラーフォルダ
        public const string MoveFolder = "\\bkup"; //移動するバックアップ用のフォルダ
        public const string TranslatorLog = "\\log"; //Translator用のログフォルダ
        public const string TranslatorProc = "\\proc"; //Translator用の処理中フォルダ
        public const string TranslatorWork = "\\work"; //Translator用の作業用フォルダ

        public const string SendBat = "\\bin\\bizxcli_api_send.bat";
        public const string ReceiveBat = "\\bin\\bizxcli_api_receive.bat";
        public const string CleanerBat = "\\bin\\bizxcli_cleaner.bat";

        public const string Enc = "Shift_JIS"; //ファイル作成用の文字コード

        /// <summary>
        /// These are the result-code prefixes: A for agent codes, B for a client exit code and T
        /// for a translator code, each followed by at least three digits, as in B000.
        /// </summary>
        public const string AgentInitial = "A";
        public const string BizXInitial = "B";
        public const string TranslatorInitial = "T";
        public const string SendKind = "Send";
        public const string ReceiveKind = "Receive";

        /// <summary>
        /// Client exit code 1 means success. DoBizXProc renders exit code 0 as B000, which the
        /// request methods treat as nothing sent or received.
        /// </summary>
        public const int BizXCodeOK = 1;
        public const string BizXCodeNothing = "B000";
        public const int CleaningDate = -10; //クリーナによる現在日のx日前の指定

    }
}
