namespace lanrinia.jallator.translate.core.csv2csv.script {
    /// <summary>
    /// スクリプト実行中のエラー情報
    /// </summary>
    public enum ErrorCodeType {
        /// <summary>
        /// 正常
        /// </summary>
        NoError = 0,
        /// <summary>
        /// アプリケーションからのスローされた例外
        /// </summary>
        RealExceptionError = 1,
        /// <summary>
        /// 引数指定エラー
        /// </summary>
        ArgumentError = 2,
        /// <summary>
        /// ソースコード作成エラー
        /// </summary>
        CreateSourceError = 3,
        /// <summary>
        /// コンパイルエラー
        /// </summary>
        CompileError = 4,
        /// <summary>
        /// ランタイムエラー
        /// </summary>
        RuntimeError = 5,
        /// <summary>
        /// 実行可能アセンブリが作成されなかった
        /// </summary>
        NoExecutableAssemblyError = 6,
        /// <summary>
        /// クラス名の指定がおかしい
        /// </summary>
        NoSuchClassNameError = 7,
        /// <summary>
        /// 必要なメソッド、プロパティ等が定義されていない
        /// </summary>
        NoSuchClassFunctionError = 8,
    }
}
