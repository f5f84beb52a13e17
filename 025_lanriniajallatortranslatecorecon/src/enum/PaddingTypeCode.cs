/*
 * Padding choices: none (0), pad left (1), pad right (2).
 */
namespace lanrinia.jallator.translate.core.config.@enum
{
    public enum PaddingTypeCode
    {
        埋めない = 0,
        左側を埋める = 1,
        右側を埋める = 2
    }
}
