/*
 * Defines a closed set of four encodings, each pairing a System.Text.Encoding with an integer
 * code. The private constructor stops other instances from being made, and ToString yields the
 * integer code, for example "200" for UTF_8.
 */
using System.Text;

namespace lanrinia.jallator.translate.core.csv2csv.@enum
{
    /// <summary>
    /// このクラスは、文字コードを表す列挙型クラスです。
    /// EncodingType is enum type class which means character code.
    /// @AsOf 2007/08/22
    /// </summary>
    public sealed class EncodingType
    {
        public readonly static EncodingType Default = new EncodingType(Encoding.Default, 0);
        public readonly static EncodingType Shift_JIS = new EncodingType(Encoding.GetEncoding("shift_jis"), 100);
        public readonly static EncodingType UTF_8 = new EncodingType(Encoding.UTF8, 200);
        public readonly static EncodingType EUC_JP = new EncodingType(Encoding.GetEncoding("EUC-JP"), 300);
        /// <summary>
        /// Each static field holds one instance shared by every caller.
        /// </summary>
        public readonly Encoding enc;
        public readonly int value;
        private EncodingType(Encoding enc, int value)
        {
            this.enc = enc;
            this.value = value;
        }
        public override string ToString()
        {
            return this.value.ToString();
        }
    }
}
