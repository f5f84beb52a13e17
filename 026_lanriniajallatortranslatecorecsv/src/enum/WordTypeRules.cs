/*
 * Defines one WordType subclass per kind of allowed text content, each overriding IsValidate to
 * accept or reject a single string value. Every subclass passes its int and message straight to
 * the WordType base constructor and adds no state of its own. Apart from Default, each check is a
 * one-line call to a string extension method from the imported extensions namespace, so the real
 * character and format rules live there. The three date and time types share one IsDateTime check
 * and differ only in the pattern constant they pass from DateTimeExtensions.
 */
using System;

namespace lanrinia.jallator.translate.core.csv2csv.@enum
{
    using lanrinia.jallator.translate.core.csv2csv.extensions;
    /// <summary>
    /// Default never reads its argument, so it accepts every input, including empty and null
    /// strings.
    /// </summary>
    internal class Default : WordType
    {
        /// <summary>
        /// The int and message are forwarded unchanged to WordType. This int named value is
        /// separate from the string value that IsValidate checks.
        /// </summary>
        public Default(int value, string message) : base(value, message)
        {
        }
        /// <summary>
        /// Always true, so a column of this type can never fail validation.
        /// </summary>
        public override bool IsValidate(string value)
        {
            //なんでも受け入れる
            return true;
        }
    }
    /// <summary>
    /// The verdict comes entirely from the IsFull extension. This class adds no extra check before
    /// or after the call.
    /// </summary>
    internal class Full : WordType
    {
        public Full(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //全角で、空文字以外
            return value.IsFull();
        }
    }
    /// <summary>
    /// Half mirrors Full and delegates to IsHalf.
    /// </summary>
    internal class Half : WordType
    {
        public Half(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で、空文字以外
            return value.IsHalf();

        }
    }
    /// <summary>
    /// Class names list the character groups a value may mix, and each class calls the extension
    /// that covers that same combination.
    /// </summary>
    internal class AlpabetNumeralSymbolKana : WordType
    {
        public AlpabetNumeralSymbolKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・数学記号・半角カナであること
            return value.IsHalfAlpabetNumeralSymbolKana();

        }
    }
    /// <summary>
    /// Compared with AlpabetNumeralSymbolKana, this combination leaves symbols out.
    /// </summary>
    internal class AlpabetNumeralKana : WordType
    {
        public AlpabetNumeralKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・数字・半角カナであること
            return value.IsHalfAlpabetNumeralKana();

        }
    }
    internal class AlpabetSymbolKana : WordType
    {
        public AlpabetSymbolKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・記号・半角カナであること
            return value.IsHalfAlpabetSymbolKana();

        }
    }
    /// <summary>
    /// This combination has no alphabet group, so the extension it calls decides whether letters
    /// are rejected.
    /// </summary>
    internal class NumeralSymbolKana : WordType
    {
        public NumeralSymbolKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つ数字・記号・半角カナであること
            return value.IsHalfNumeralSymbolKana();

        }
    }
    internal class AlpabetKana : WordType
    {
        public AlpabetKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・半角カナであること
            return value.IsHalfAlphabetKana();

        }
    }
    internal class NumeralKana : WordType
    {
        public NumeralKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つ数字・半角カナであること
            return value.IsHalfNumeralKana();

        }
    }
    internal class SymbolKana : WordType
    {
        public SymbolKana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つ記号・半角カナであること
            return value.IsHalfSymbolKana();

        }
    }
    /// <summary>
    /// Kana is the narrowest of the kana combinations and calls IsHalfKana alone.
    /// </summary>
    internal class Kana : WordType
    {
        public Kana(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角カナであること
            return value.IsHalfKana();

        }
    }
    /// <summary>
    /// This is the first group with no kana. From here down to Symbol, each class checks a smaller
    /// subset of alphabet, numeral and symbol.
    /// </summary>
    internal class AlpabetNumeralSymbol : WordType
    {
        public AlpabetNumeralSymbol(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・数学記号であること
            return value.IsHalfAlpabetNumeralSymbol();
        }
    }
    internal class AlpabetNumeral : WordType
    {
        public AlpabetNumeral(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・数字であること
            return value.IsHalfAlpabetNumeral();

        }
    }
    internal class AlpabetSymbol : WordType
    {
        public AlpabetSymbol(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベット・記号であること

            return value.IsHalfAlpabetSymbol();
        }
    }
    internal class NumeralSymbol : WordType
    {
        public NumeralSymbol(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つ数学記号であること
            return value.IsHalfNumeralSymbol();
        }
    }
    /// <summary>
    /// The single-group checks below (alphabet, numeral, symbol) accept only one group each.
    /// </summary>
    internal class Alpabet : WordType
    {
        public Alpabet(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つアルファベットであること
            return value.IsHalfAlphabet();
        }
    }
    internal class Numeral : WordType
    {
        public Numeral(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で且つ数字であること
            return value.IsHalfNumber();
        }
    }
    internal class Symbol : WordType
    {
        public Symbol(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //半角で記号であること
            return value.IsHalfSymbol();
        }
    }
    /// <summary>
    /// Amount and AmountDecimal both delegate to extensions. What counts as an amount, and whether
    /// a fractional part is allowed, is decided there.
    /// </summary>
    internal class Amount : WordType
    {
        public Amount(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //金額かどうか
            return value.IsHalfAmount();
        }
    }
    internal class AmountDecimal : WordType
    {
        public AmountDecimal(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //小数形式の金額かどうか
            return value.IsHalfAmountDecimal();
        }
    }
    /// <summary>
    /// Inside this namespace, a bare DateTime refers to this class, not System.DateTime, even
    /// though System is imported. Code here that needs the framework type must write
    /// System.DateTime.
    /// </summary>
    internal class DateTime : WordType
    {
        public DateTime(int value, string message) : base(value, message)
        {
        }
        /// <summary>
        /// The whole check is IsDateTime with DateTimeFormatPattern. Editing that constant changes
        /// what this type accepts without any change in this file.
        /// </summary>
        public override bool IsValidate(string value)
        {
            //日付時刻かどうか
            return value.IsDateTime(DateTimeExtensions.DateTimeFormatPattern);
        }
    }
    /// <summary>
    /// Date uses the same IsDateTime check as DateTime but with DateFormatPattern.
    /// </summary>
    internal class Date : WordType
    {
        public Date(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //日付かどうか
            return value.IsDateTime(DateTimeExtensions.DateFormatPattern);
        }
    }
    /// <summary>
    /// Time uses the same check with TimeFormatPattern.
    /// </summary>
    internal class Time : WordType
    {
        public Time(int value, string message) : base(value, message)
        {
        }
        public override bool IsValidate(string value)
        {
            //時刻かどうか
            return value.IsDateTime(DateTimeExtensions.TimeFormatPattern);
        }
    }
}
