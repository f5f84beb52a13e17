/*
 * Defines the integer result codes that the pattern-file import and the proxy update return, and
 * maps each code to a Japanese message for logging. The tens digit names the file a code concerns:
 * 0 is success, -1 and -2 cover the pattern file path argument, then 1 the pattern file, 2
 * servers_config.xml, 3 document_type_config.xml, 4 appl_data_config.xml and 5
 * client_basic_config.xml, with -999 for a caught exception. Within each file group the units
 * digit gives the problem: 0 for not found, 1 for no write access, 2 for wrong content. Callers
 * return these codes and pass them to GetMessage when they write the outcome to the log.
 */
namespace lanrinia.jallator.agent.xml
{
    /// <summary>
    /// 取り込み結果コードを表すクラスです。
    /// </summary>
    public class ImportReturnCode
    {

        /// <summary>
        /// 成功
        /// </summary>
        public const int IMPORT_SUCCESS = 0;

        /// <summary>
        /// パラメータが未設定
        /// </summary>
        public const int PARAMETER_NULL = -1;

        /// <summary>
        /// パラメータが空
        /// </summary>
        public const int PARAMETER_EMPTY = -2;

        /// <summary>
        /// パターンファイルが見つからない
        /// </summary>
        public const int PATTERN_FILE_NOT_FOUND = -10;

        /// <summary>
        /// パターンファイルにアクセス権限がない
        /// </summary>
        public const int PATTERN_FILE_ACCESS_DENIED = -11;

        /// <summary>
        /// パターンファイルフォーマットが違う
        /// </summary>
        public const int PATTERN_FILE_INCORRECT = -12;

        /// <summary>
        /// servers_config.xmlが見つからない
        /// </summary>
        public const int SERVERS_CONFIG_NOT_FOUND = -20;

        /// <summary>
        /// servers_config.xmlにアクセス権限がない
        /// </summary>
        public const int SERVERS_CONFIG_ACCESS_DENIED = 21;

        /// <summary>
        /// servers_config.xmlフォーマットが違う
        /// </summary>
        public const int SERVERS_CONFIG_INCORRECT = -22;

        /// <summary>
        /// document_type_config.xmlが見つからない
        /// </summary>
        public const int DOCUMENT_TYPE_CONFIG_NOT_FOUND = -30;

        /// <summary>
        /// document_type_config.xmlにアクセス権限がない
        /// </summary>
        public const int DOCUMENT_TYPE_CONFIG_ACCESS_DENIED = -31;

        /// <summary>
        /// document_type_config.xmlフォーマットが違う
        /// </summary>
        public const int DOCUMENT_TYPE_CONFIG_INCORRECT = -32;

        /// <summary>
        /// appl_data_config.xmlが見つからない
        /// </summary>
        public const int APPL_DATA_CONFIG_NOT_FOUND = -40;

        /// <summary>
        /// appl_data_config.xmlにアクセス権限がない
        /// </summary>
        public const int APPL_DATA_CONFIG_ACCESS_DENIED = -41;

        /// <summary>
        /// appl_data_config.xmlフォーマットが違う
        /// </summary>
        public const int APPL_DATA_CONFIG_INCORRECT = -42;

        /// <summary>
        /// client_basic_config.xmlが見つからない
        /// </summary>
        public const int CLIENT_BASIC_CONFIG_NOT_FOUND = -50;

        /// <summary>
        /// client_basic_config.xmlにアクセス権限がない
        /// </summary>
        public const int CLIENT_BASIC_CONFIG_ACCESS_DENIED = -51;

        /// <summary>
        /// client_basic_config.xmlフォーマットが違う
        /// </summary>
        public const int CLIENT_BASIC_CONFIG_INCORRECT = -52;

        
        /// <summary>
        /// 例外発生
        /// </summary>
        public const int UNKNOWN_ERROR = -999;

        /// <summary>
        /// コードに対応するメッセージを戻します
        /// </summary>
        /// <param name="returnCode"></param>
        /// <returns></returns>
        public static string GetMessage(int returnCode)
        {
            // Each case label uses a constant, so every constant needs its own distinct value. If
            // a new constant repeated an existing value, the switch would no longer compile.
            switch (returnCode)
            {
                // Success text, which Import logs at INFO just before it returns 0.
                case ImportReturnCode.IMPORT_SUCCESS:
                    return "パターンファイルの取り込みに成功しました。";
                // The -1 and -2 messages match PatternFileImporter.CheckValidation, which treats a
                // null path and a path that is blank after trimming as separate cases.
                case ImportReturnCode.PARAMETER_NULL:
                    return "パターンファイルのパスがNULLです。";
                case ImportReturnCode.PARAMETER_EMPTY:
                    return "パターンファイルのパスが空です。";
                // The -10 and -12 codes come from CheckPatternFile: -10 when File.Exists is false,
                // -12 when the XML or its root structure does not match.
                case ImportReturnCode.PATTERN_FILE_NOT_FOUND:
                    return "パターンファイルが見つかりません。";
                case ImportReturnCode.PATTERN_FILE_ACCESS_DENIED:
                    return "パターンファイルのアクセス権がありません。";
                case ImportReturnCode.PATTERN_FILE_INCORRECT:
                    return "パターンファイルの内容が違います。";
                // For each config file the three messages follow the order in which the checks
                // run: file missing, then read-only (logged as no access rights), then wrong root
                // element.
                case ImportReturnCode.SERVERS_CONFIG_NOT_FOUND:
                    return "servers_config.xmlが見つかりません。";
                case ImportReturnCode.SERVERS_CONFIG_ACCESS_DENIED:
                    return "servers_config.xmlのアクセス権がありません。";
                case ImportReturnCode.SERVERS_CONFIG_INCORRECT:
                    return "servers_config.xmlの内容が違います。";
                case ImportReturnCode.DOCUMENT_TYPE_CONFIG_NOT_FOUND:
                    return "document_type_config.xmlが見つかりません。";
                case ImportReturnCode.DOCUMENT_TYPE_CONFIG_ACCESS_DENIED:
                    return "document_type_config.xmlのアクセス権がありません。";
                case ImportReturnCode.DOCUMENT_TYPE_CONFIG_INCORRECT:
                    return "document_type_config.xmlの内容が違います。";
                case ImportReturnCode.APPL_DATA_CONFIG_NOT_FOUND:
                    return "appl_data_config.xmlが見つかりません。";
                case ImportReturnCode.APPL_DATA_CONFIG_ACCESS_DENIED:
                    return "appl_data_config.xmlのアクセス権がありません。";
                case ImportReturnCode.APPL_DATA_CONFIG_INCORRECT:
                    return "appl_data_config.xmlの内容が違います。";
                // The client_basic_config.xml codes are produced by ProxySetter.CheckValidation,
                // not by the pattern import.
                case ImportReturnCode.CLIENT_BASIC_CONFIG_NOT_FOUND:
                    return "client_basic_config.xmlが見つかりません。";
                case ImportReturnCode.CLIENT_BASIC_CONFIG_ACCESS_DENIED:
                    return "client_basic_config.xmlのアクセス権がありません。";
                case ImportReturnCode.CLIENT_BASIC_CONFIG_INCORRECT:
                    return "client_basic_config.xmlの内容が違います。";
                // Any value without its own case falls through to this generic
                // unexpected-exception message. That covers UNKNOWN_ERROR (-999) and any number
                // not defined above.
                default:
                    return "予期せぬ例外が発生しました。";
            }
        }
    }
}
