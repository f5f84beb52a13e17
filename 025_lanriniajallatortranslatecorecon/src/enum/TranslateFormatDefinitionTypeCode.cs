namespace lanrinia.jallator.translate.core.config.@enum
{
    /// <summary>
    /// The numbers are written to and read from the XML typeCode attribute, so changing them breaks
    /// existing settings files.
    /// </summary>
    public enum TranslateFormatDefinitionTypeCode
    {
        /// <summary>
        /// Xml2Csv
        /// </summary>
        Xml2Csv = 10,
        /// <summary>
        /// Csv2Xml
        /// </summary>
        Csv2Xml = 20,
        /// <summary>
        /// Xml2Xml
        /// </summary>
        Xml2Xml = 30,
        /// <summary>
        /// Csv2Csv
        /// </summary>
        Csv2Csv = 40
    }
}
