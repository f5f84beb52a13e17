/*
 * Format kinds read as BmsFormTypeCode; XmlLoader accepts only 0, 1 and 2.
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum BmsFormatTypeCode
    {
        標準フォーマット = 0,
        生鮮フォーマット = 1,
        百貨店フォーマット = 2,
    }
}
