using System;
using System.Text;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.core.csv2csv.@enum;

namespace lanrinia.jallator.translate.core.csv2csv
{
    public static class TemporaryMethods
    {

        /// <summary>
        /// Maps a configuration code to its WordType singleton. A code not listed here, including
        /// any new one, falls back to WordType.Default instead of throwing.
        /// </summary>
        public static WordType GetWordType(WordTypeCode wordTypeCode)
        {
            WordType wordType;
            switch (wordTypeCode)
            {
                case WordTypeCode.Full:
                    wordType = WordType.Full;
                    break;
                case WordTypeCode.Half:
                    wordType = WordType.Half;
                    break;
                case WordTypeCode.AlpabetNumeralSymbolKana:
                    wordType = WordType.AlpabetNumeralSymbolKana;
                    break;
                case WordTypeCode.AlpabetNumeralKana:
                    wordType = WordType.AlpabetNumeralKana;
                    break;
                case WordTypeCode.AlpabetSymbolKana:
                    wordType = WordType.AlpabetSymbolKana;
                    break;
                case WordTypeCode.NumeralSymbolKana:
                    wordType = WordType.NumeralSymbolKana;
                    break;
                case WordTypeCode.AlpabetKana:
                    wordType = WordType.AlpabetKana;
                    break;
                case WordTypeCode.NumeralKana:
                    wordType = WordType.NumeralKana;
                    break;
                case WordTypeCode.SymbolKana:
                    wordType = WordType.SymbolKana;
                    break;
                case WordTypeCode.Kana:
                    wordType = WordType.Kana;
                    break;
                case WordTypeCode.AlpabetNumeralSymbol:
                    wordType = WordType.AlpabetNumeralSymbol;
                    break;
                case WordTypeCode.AlpabetNumeral:
                    wordType = WordType.AlpabetNumeral;
                    break;
                case WordTypeCode.AlpabetSymbol:
                    wordType = WordType.AlpabetSymbol;
                    break;
                case WordTypeCode.NumeralSymbol:
                    wordType = WordType.NumeralSymbol;
                    break;
                case WordTypeCode.Alpabet:
                    wordType = WordType.Alpabet;
                    break;
                case WordTypeCode.Numeral:
                    wordType = WordType.Numeral;
                    break;
                case WordTypeCode.Symbol:
                    wordType = WordType.Symbol;
                    break;
                case WordTypeCode.NumeralNoDecimal:
                    wordType = WordType.NumeralNoDecimal;
                    break;
                case WordTypeCode.NumeralDecimal:
                    wordType = WordType.NumeralDecimal;
                    break;
                case WordTypeCode.DateTime:
                    wordType = WordType.DateTime;
                    break;
                case WordTypeCode.Date:
                    wordType = WordType.Date;
                    break;
                case WordTypeCode.Time:
                    wordType = WordType.Time;
                    break;
                default:
                    wordType = WordType.Default;
                    break;
            }

            return wordType;
        }

        /// <summary>
        /// EncodingCode values not listed here fall back to EncodingType.Default, the system ANSI
        /// code page, so output bytes then depend on the machine.
        /// </summary>
        public static System.Text.Encoding GetEncoding(EncodingCode code)
        {
            System.Text.Encoding enc;
            switch (code)
            {
                case EncodingCode.Shift_JIS:
                    enc = EncodingType.Shift_JIS.enc;
                    break;
                case EncodingCode.UTF_8:
                    enc = EncodingType.UTF_8.enc;
                    break;
                case EncodingCode.EUC_JP:
                    enc = EncodingType.EUC_JP.enc;
                    break;
                default:
                    enc = EncodingType.Default.enc;
                    break;
            }

            return enc;
        }
    }
}
