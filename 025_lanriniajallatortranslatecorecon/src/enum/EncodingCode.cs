namespace lanrinia.jallator.translate.core.config.@enum
{
    /// <summary>
    /// Values go up in steps of 100; only these three are defined.
    /// </summary>
    public enum EncodingCode
    {
        /// <summary>
        /// Shift_JIS
        /// </summary>
        Shift_JIS = 100,
        /// <summary>
        /// UTF-8
        /// </summary>
        UTF_8 = 200,
        /// <summary>
        /// EUC-JP
        /// </summary>
        EUC_JP = 300
    }
}
