/*
 * Version codes; XmlLoader accepts only 100, 110 and 120.
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum BmsFormatVersionCode
    {
        Version1_0 = 100,
        Version1_1 = 110,
        Version1_2 = 120,
    }
}
