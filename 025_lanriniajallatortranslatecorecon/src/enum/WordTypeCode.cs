/*
 * Character classes for ParameterDefinition.WordTypeCode; XmlLoader validates only 指定なし and 数字,
 * and the others pass unchecked.
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum WordTypeCode
    {
        指定なし = 0,
        全角 = 10,
        半角 = 11,
        半角英数字記号カナ = 12,
        半角英数字カナ = 13,
        半角英字記号カナ = 14,
        半角数字記号カナ = 15,
        半角英字カナ = 16,
        半角数字カナ = 17,
        半角記号カナ = 18,
        半角カナ = 19,
        英数字記号 = 20,
        英数字 = 21,
        英字記号 = 22,
        数字記号 = 23,
        英字 = 24,
        数字 = 25,
        記号 = 26,
        数値_小数点なし = 30,
        数値_小数点あり = 31,
        日時 = 40,
        日付 = 41,
        時刻 = 42,
    }
}
