/*
 * Handling of duplicate sort keys; XmlLoader accepts only 10, 11 and 99.
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum SortKeyOverlapBehaviorCode
    {
        処理順にソートして処理を続行 = 10,
        処理順とは逆にソートして処理を続行 = 11,
        エラーログを出力し異常終了 = 99
    }
}
