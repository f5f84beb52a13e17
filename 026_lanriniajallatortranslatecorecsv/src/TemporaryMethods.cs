/*
 * Translates configuration codes into the csv2csv types used at run time. GetWordType, an
 * extension on WordTypeCode, returns one of the shared WordType instances for each character-class
 * code. GetEncoding returns the Encoding held by the matching EncodingType instance. Both are
 * plain switches that keep no state, and both fall back to a default entry for any code they do
 * not list.
 */
using System;
using System.Text;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.core.csv2csv.@enum;

namespace lanrinia.jallator.translate.core.csv2csv
{
    public static class TemporaryMethods
    {

        /// <summary>
        /// The returned objects are the static singletons of WordType, so the same code always
        /// yields the same instance and callers can compare results by reference.
        /// </summary>
        public static WordType GetWordType(this WordTypeCode wordTypeCode)
        {
            WordType wordType;
            switch (wordTypeCode)
            {
                case WordTypeCode.全角:
                    wordType = WordType.Full;
                    break;
                case WordTypeCode.半角:
                    wordType = WordType.Half;
                    break;
                case WordTypeCode.半角英数字記号カナ:
                    wordType = WordType.AlpabetNumeralSymbolKana;
                    break;
                case WordTypeCode.半角英数字カナ:
                    wordType = WordType.AlpabetNumeralKana;
                    break;
                case WordTypeCode.半角英字記号カナ:
                    wordType = WordType.AlpabetSymbolKana;
                    break;
                case WordTypeCode.半角数字記号カナ:
                    wordType = WordType.NumeralSymbolKana;
                    break;
                case WordTypeCode.半角英字カナ:
                    wordType = WordType.AlpabetKana;
                    break;
                case WordTypeCode.半角数字カナ:
                    wordType = WordType.NumeralKana;
                    break;
                case WordTypeCode.半角記号カナ:
                    wordType = WordType.SymbolKana;
                    break;
                case WordTypeCode.半角カナ:
                    wordType = WordType.Kana;
                    break;
                case WordTypeCode.英数字記号:
                    wordType = WordType.AlpabetNumeralSymbol;
                    break;
                case WordTypeCode.英数字:
                    wordType = WordType.AlpabetNumeral;
                    break;
                case WordTypeCode.英字記号:
                    wordType = WordType.AlpabetSymbol;
                    break;
                case WordTypeCode.数字記号:
                    wordType = WordType.NumeralSymbol;
                    break;
                case WordTypeCode.英字:
                    wordType = WordType.Alpabet;
                    break;
                case WordTypeCode.数字:
                    wordType = WordType.Numeral;
                    break;
                case WordTypeCode.記号:
                    wordType = WordType.Symbol;
                    break;
                case WordTypeCode.数値_小数点なし:
                    wordType = WordType.NumeralNoDecimal;
                    break;
                case WordTypeCode.数値_小数点あり:
                    wordType = WordType.NumeralDecimal;
                    break;
                case WordTypeCode.日時:
                    wordType = WordType.DateTime;
                    break;
                case WordTypeCode.日付:
                    wordType = WordType.Date;
                    break;
                case WordTypeCode.時刻:
                    wordType = WordType.Time;
                    break;
                // Any code not listed above, including integers cast to WordTypeCode that match no
                // member, maps to WordType.Default, whose message is empty.
                default:
                    wordType = WordType.Default;
                    break;
            }

            return wordType;
        }

        /// <summary>
        /// This is not an extension method, so it is called as TemporaryMethods.GetEncoding(code);
        /// the result is the Encoding stored in the EncodingType field, not a new instance.
        /// </summary>
        public static System.Text.Encoding GetEncoding(EncodingCode code)
        {
            System.Text.Encoding enc;
            switch (code)
            {
                // The Shift_JIS and EUC_JP encodings are looked up by name once, when EncodingType
                // is first initialised, and not on each call.
                case EncodingCode.Shift_JIS:
                    enc = EncodingType.Shift_JIS.enc;
                    break;
                case EncodingCode.UTF_8:
                    enc = EncodingType.UTF_8.enc;
                    break;
                case EncodingCode.EUC_JP:
                    enc = EncodingType.EUC_JP.enc;
                    break;
                // Codes other than Shift_JIS, UTF_8 and EUC_JP fall back to Encoding.Default
                // through EncodingType.Default.
                default:
                    enc = EncodingType.Default.enc;
                    break;
            }

            return enc;
        }
    }
}
