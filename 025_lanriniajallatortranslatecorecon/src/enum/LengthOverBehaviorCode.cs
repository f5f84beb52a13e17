/*
 * Choices for over-length values: truncate and continue (10), or fail (99).
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum LengthOverBehaviorCode
    {
        最大文字数以上の文字を切り捨てて処理を続行 = 10,
        エラーログを出力し異常終了 = 99
    }
}
