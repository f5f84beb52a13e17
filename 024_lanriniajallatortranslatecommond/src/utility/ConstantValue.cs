namespace lanrinia.jallator.translate.common.department.v1_0.utility
{
    /// <summary>
    /// Translator共通の定数とパス情報。
    /// </summary>
    public static class ConstantValue
    {
        /// <summary>
        /// 設定ファイルの基準パス（Translatorホーム）を取得または、設定します。
        /// </summary>
        public static string ConfigPath { get; set; }

        /// <summary>
        /// スキーマファイルの基準パス（Translatorホーム）を取得または、設定します。
        /// </summary>
        public static string SchemaPath { get; set; }

        /// <summary>
        /// ログフォルダ名
        /// </summary>
        public const string LogFolder = "log";

        /// <summary>
        /// 作業用フォルダ名
        /// </summary>
        public const string WorkFolder = "work";
    }
}
