namespace lanrinia.jallator.translate.core.config.@enum
{
    /// <summary>
    /// Each value selects the line terminator to use.
    /// </summary>
    public enum LinefeedCharCode
    {
        /// <summary>
        /// CRLF
        /// </summary>
        CRLF = 0,
        /// <summary>
        /// CR
        /// </summary>
        CR = 1,
        /// <summary>
        /// LF
        /// </summary>
        LF = 2
    }
}
