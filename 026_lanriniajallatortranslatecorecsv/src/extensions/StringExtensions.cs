/*
 * Checks whether a string consists only of given classes of single-byte or double-byte characters,
 * and pads strings to a byte width. Width is measured by Shift_JIS byte count: a character is
 * half-width when it encodes to one byte and full-width when it encodes to two. Most symbol checks
 * use three steps: IsHalf first rejects any multi-byte character, a broad range from space to the
 * half-width semi-voiced mark follows, and a final search rejects the classes that are not wanted.
 * The remaining checks are single anchored regular expressions.
 */
using System;
using System.Text;
using System.Text.RegularExpressions;

namespace lanrinia.jallator.translate.core.csv2csv.extensions
{
    /// <summary>
    /// 文字列拡張メソッド群を実装したクラスです。
    /// </summary>
    public static class StringExtensions
    {
        /// <summary>
        /// 指定された文字列が　全角(全て)　かどうか判定して返します。
        /// </summary>
        /// <param name="value">半角・全角が混じっている可能性がある文字列</param>
        /// <returns>全角(全て)なら true を返却します。それ以外は false を返却します。</returns>
        public static bool IsFull(this string value)
        {
            // Relies on Shift_JIS counting every full-width character as 2 bytes, e.g. "あい" gives
            // 4 bytes for 2 characters. An empty string is not full-width.
            return value.Length > 0 && StringExtensions.GetByteCount(value) == value.Length * 2;
        }

        /// <summary>
        /// 指定された文字列が　半角(全て)　かどうか判定して返します。
        /// </summary>
        public static bool IsHalf(this string value)
        {
            // "abｱ" counts as half-width because each character takes one Shift_JIS byte; "aあ"
            // takes 3 bytes for 2 characters, so it is neither half-width nor full-width.
            return value.Length > 0 && value.Length == StringExtensions.GetByteCount(value);
        }

        /// <summary>
        /// 指定された文字列が　半角英　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlphabet(this string value)
        {
            // The + quantifier makes an empty string fail.
            return Regex.IsMatch(value, "^[A-Za-z]+$");
        }

        /// <summary>
        /// 指定された文字列が　半角数　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfNumber(this string value)
        {
            return Regex.IsMatch(value, "^[0-9]+$");
        }

        /// <summary>
        /// 指定された文字列が　半角記号　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfSymbol(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            // The range from space to ﾟ (U+0020 to U+FF9F) also covers kanji and full-width
            // characters, so the IsHalf test above is what limits the string to single-byte
            // characters.
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            // A string that passed both tests still fails if any digit, letter or half-width kana
            // letter appears, so "#-" is accepted and "a#" is not. The voiced marks ﾞ and ﾟ lie
            // outside ｦ-ﾝ and still count as symbols.
            return !Regex.IsMatch(value, "[0-9A-Za-zｦ-ﾝ]");

        }

        /// <summary>
        /// 指定された文字列が　半角カナ(全て)　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfKana(this string value)
        {
            // The range ｦ-ﾟ includes the voiced marks ﾞ and ﾟ, so a string made only of those
            // marks also matches.
            return Regex.IsMatch(value, "^[ｦ-ﾟ]+$");
        }

        /// <summary>
        /// 指定された文字列が　半角英数字記号カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlpabetNumeralSymbolKana(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            // After the single-byte test, this accepts every single-byte character from space
            // upward, so control characters such as tab fail.
            return Regex.IsMatch(value, "^[ -ﾟ]+$");
        }

        /// <summary>
        /// 指定された文字列が　半角英数字カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlpabetNumeralKana(this string value)
        {
            return Regex.IsMatch(value, "^[0-9A-Za-zｦ-ﾟ]+$");
        }

        /// <summary>
        /// 指定された文字列が　半角英字記号カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlpabetSymbolKana(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            // Only digits are excluded, so letters, symbols and kana all pass.
            return !Regex.IsMatch(value, "[0-9]");

        }

        /// <summary>
        /// 指定された文字列が　半角数字記号カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfNumeralSymbolKana(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            return !Regex.IsMatch(value, "[A-Za-z]");

        }

        /// <summary>
        /// 指定された文字列が　半角英カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlphabetKana(this string value)
        {
            // The * quantifier lets an empty string match here, unlike the + checks above.
            return Regex.IsMatch(value, "^[A-Za-zｦ-ﾟ]*$");
        }

        /// <summary>
        /// 指定された文字列が　半角数字カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfNumeralKana(this string value)
        {
            return Regex.IsMatch(value, "^[0-9ｦ-ﾟ]*$");
        }

        /// <summary>
        /// 指定された文字列が　半角記号カナ　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfSymbolKana(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            return !Regex.IsMatch(value, "[0-9A-Za-z]");
        }

        /// <summary>
        /// 指定された文字列が　半角英数字記号　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlpabetNumeralSymbol(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            // Only half-width kana letters are excluded; the voiced marks ﾞ and ﾟ still pass as
            // symbols.
            return !Regex.IsMatch(value, "[ｦ-ﾝ]");
        }

        /// <summary>
        /// 指定された文字列が　半角英数　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlpabetNumeral(this string value)
        {
            return Regex.IsMatch(value, "^[0-9A-Za-z]*$");
        }

        /// <summary>
        /// 指定された文字列が　半角英字記号　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAlpabetSymbol(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            return !Regex.IsMatch(value, "[0-9ｦ-ﾝ]");
        }

        /// <summary>
        /// 指定された文字列が　半角数字記号　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfNumeralSymbol(this string value)
        {
            if (!StringExtensions.IsHalf(value))
            {
                return false;
            }
            if (!Regex.IsMatch(value, "^[ -ﾟ]+$"))
            {
                return false;
            }
            return !Regex.IsMatch(value, "[A-Za-zｦ-ﾝ]");
        }

        /// <summary>
        /// 指定された文字列が　半角数(整数)　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAmount(this string value)
        {
            // Both digit parts are optional, so "-12" and "007" match while "1.5" does not.
            return Regex.IsMatch(value, "^([+-]?[1-9]?[0-9]*)$");
        }

        /// <summary>
        /// 指定された文字列が　半角数(小数点可)　かどうか判定して返します。
        /// </summary>
        public static bool IsHalfAmountDecimal(this string value)
        {
            // "0", "-12", "3.14" and "-0.5" match; "01", "1." and ".5" do not, because a leading
            // zero is allowed only directly before the decimal point or on its own.
            return Regex.IsMatch(value, "^(0|[+-]?[1-9][0-9]*|[+-]?(0|[1-9][0-9]*)[.][0-9]+)$");
        }

        public static string PadLeftByteCount(string value, char paddingChar, int byteLength)
        {
            if (string.IsNullOrEmpty(value))
            {
                throw new ArgumentNullException("value", "値を Null にすることはできません。");
            }
            if (byteLength < 0)
            {
                throw new ArgumentException("値を 0 より小さくすることはできません。", "byteLength");
            }

            // padlen is a character count. "あ" is 2 bytes in 1 character, so a byteLength of 5
            // gives 1 + 3 = 4 characters, three of which are padding. This assumes the padding
            // character takes one byte.
            int padlen = value.Length + (byteLength - StringExtensions.GetByteCount(value));

            // A value already at or above byteLength is returned unchanged, never truncated.
            if (StringExtensions.GetByteCount(value) >= byteLength)
            {
                return value;
            }

            return value.PadLeft(padlen, paddingChar);
        }

        public static string PadRightByteCount(string value, char paddingChar, int byteLength)
        {
            if (string.IsNullOrEmpty(value))
            {
                throw new ArgumentNullException("value", "値を Null にすることはできません。");
            }
            if (byteLength < 0)
            {
                throw new ArgumentException("値を 0 より小さくすることはできません。", "byteLength");
            }

            // Uses the same width calculation as PadLeftByteCount, with the padding added on the
            // right instead.
            int padlen = value.Length + (byteLength - StringExtensions.GetByteCount(value));

            if (StringExtensions.GetByteCount(value) >= byteLength)
            {
                return value;
            }

            return value.PadRight(padlen, paddingChar);
        }

        private static int GetByteCount(this string value)
        {
            // Callers in this class reach this only with non-empty strings: IsFull and IsHalf test
            // Length first, and the pad methods reject empty values themselves.
            if (string.IsNullOrEmpty(value))
            {
                throw new ArgumentNullException("value", "値を Null にすることはできません。");
            }
            return Encoding.GetEncoding("Shift_JIS").GetByteCount(value);
        }
    }
}
