/*
 * Describes the character classes an input value may be restricted to, as a fixed set of shared
 * instances of subclasses. Each instance carries an integer code, a Japanese prompt naming the
 * characters to enter, and an IsValidate check that each subclass implements. ToString gives the
 * code, so the instances act like enum members with attached behaviour.
 */
using System;
using lanrinia.jallator.translate.core.csv2csv.extensions;

namespace lanrinia.jallator.translate.core.csv2csv.@enum
{
    /// <summary>
    /// This type restricts the words area.
    /// WordTypeは、文字の範囲を制限します。
    /// @AsOf 2007/08/22
    /// </summary>
    public abstract class WordType
    {
        /// <summary>
        /// The protected constructor lets only subclasses create instances; Default uses code 0 and
        /// an empty message.
        /// </summary>
        public readonly static WordType Default = new Default(0, string.Empty);
        public readonly static WordType Full = new Full(10, "全角で入力してください。");
        public readonly static WordType Half = new Half(11, "半角で入力してください。");
        public readonly static WordType AlpabetNumeralSymbolKana = new AlpabetNumeralSymbolKana(12, "半角英数字記号カナで入力してください。");
        public readonly static WordType AlpabetNumeralKana = new AlpabetNumeralKana(13, "半角英数字カナで入力してください。");
        public readonly static WordType AlpabetSymbolKana = new AlpabetSymbolKana(14, "半角英字記号カナで入力してください。");
        public readonly static WordType NumeralSymbolKana = new NumeralSymbolKana( 15, "半角数字記号カナで入力してください。");
        public readonly static WordType AlpabetKana = new AlpabetKana(16, "半角英字カナで入力してください。");
        public readonly static WordType NumeralKana = new NumeralKana(17, "半角数字カナで入力してください。");
        public readonly static WordType SymbolKana = new SymbolKana(18, "半角記号カナで入力してください。");
        public readonly static WordType Kana = new Kana(19, "半角カナで入力してください。");
        public readonly static WordType AlpabetNumeralSymbol = new AlpabetNumeralSymbol(20, "英数字記号で入力してください。");
        public readonly static WordType AlpabetNumeral = new AlpabetNumeral( 21, "英数字で入力してください。");
        public readonly static WordType AlpabetSymbol = new AlpabetSymbol( 22, "英字記号で入力してください。");
        public readonly static WordType NumeralSymbol = new NumeralSymbol(23, "数字記号で入力してください。");
        public readonly static WordType Alpabet = new Alpabet(24, "英字で入力してください。");
        public readonly static WordType Numeral = new Numeral(25, "数字で入力してください。");
        public readonly static WordType Symbol = new Symbol(26, "記号で入力してください。");
        public readonly static WordType NumeralNoDecimal = new Amount(30, "小数点を含まない数値で入力してください。");
        public readonly static WordType NumeralDecimal = new AmountDecimal(31, "数値で入力してください。");
        /// <summary>
        /// DateTime here resolves to the subclass in this namespace, not System.DateTime, and its
        /// constructor takes a code and a message.
        /// </summary>
        public readonly static WordType DateTime = new DateTime(40, "日時形式で入力してください。");
        public readonly static WordType Date = new Date(41, "日付形式で入力してください。");
        public readonly static WordType Time = new Time(42, "時刻形式で入力してください。");

        /// <summary>
        /// These fields are protected so subclasses can read the code and message; Value and
        /// Message expose them read-only.
        /// </summary>
        protected int value;
        protected string message;

        protected WordType(int value, string message)
        {
            this.value = value;
            this.message = message;
        }
        public int Value { get { return value; } }
        public string Message { get { return message; } }
        public override string ToString()
        {
            return value.ToString();
        }
        /// <summary>
        /// Each subclass defines which strings it accepts; the base class holds no validation
        /// logic.
        /// </summary>
        public abstract bool IsValidate(string value);
    }
}
