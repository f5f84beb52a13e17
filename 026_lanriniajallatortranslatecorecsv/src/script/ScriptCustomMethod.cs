/*
 * Supplies static helpers that a conversion script can call: constant separators, space padding,
 * trimming, code-table lookup, integer sums and differences of numeric strings, date reformatting
 * and zero padding. Encode reads the shared CodeTranslateDefinitionHolder instance, so
 * InitCodeTranslateDefinition must load the tables before the first lookup.
 */
using System;
using System.Globalization;
using lanrinia.jallator.translate.core.script;
using lanrinia.jallator.translate.core.config;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
    /// <summary>
    /// [CSV⇒CSV]変換時に使用する変換スクリプトオリジナルメソッドの宣言用クラスです。
    /// </summary>
    public class ScriptCustomMethod
    {
        public static string test
        {
            get
            {
                return "Succeeded to call test method.";
            }
        }

        public static string Blank
        {
            get
            {
                return string.Empty;
            }
        }

        public static string Hyphen
        {
            get
            {
                return "-";
            }
        }

        public static string Comma
        {
            get
            {
                return ",";
            }
        }

        public static string Dot
        {
            get
            {
                return ".";
            }
        }

        public static string Tab
        {
            get
            {
                return "\t";
            }
        }

        /// <summary>
        /// Returns count spaces, so White(3) gives three spaces; a negative count makes PadLeft
        /// throw ArgumentOutOfRangeException.
        /// </summary>
        public static string White(int count)
        {
            return "".PadLeft(count);
        }

        /// <summary>
        /// このメソッドは、変換元文字配列の不要文字列(左右の空白文字など)を除去する処理を行います。
        /// </summary>
        /// <param name="orig">前後の空白特殊文字を除去する文字列</param>
        /// <returns>変換後文字</returns>
        public static string Trim(string orig)
        {
            // A null input is passed through as null rather than becoming an empty string.
            if (orig == null)
            {
                return null;
            }

            return orig.Trim();
        }

        public static void InitCodeTranslateDefinition(CodeTranslateDefinitionTable[] codeTranslateDefinition)
        {
            // Loads the tables into the shared singleton instance that Encode reads.
            CodeTranslateDefinitionHolder.Instance.Init(codeTranslateDefinition);
        }

        public static string Encode(int TableID, string FromID)
        {
            return CodeTranslateDefinitionHolder.Instance.CodeTranslate(TableID, FromID);
        }

        /// <summary>
        /// このメソッドは、指定された整数を足します。
        /// </summary>
        /// <param name="args"></param>
        /// <returns></returns>
        public static int Plus(params string[] args)
        {
            // Each argument is parsed with int.Parse, so an empty or non-numeric string throws.
            // Plus("1","2","3") returns 6, and a call with no arguments returns 0.
            int result = 0;
            foreach (string arg in args) result += int.Parse(arg);
            return result;
        }

        /// <summary>
        /// このメソッドは、指定された整数を引きます。
        /// </summary>
        /// <param name="args"></param>
        /// <returns></returns>
        public static int Minus(params string[] args)
        {
            int result = 0;
            // The first argument is the starting value and every later argument is subtracted from
            // it: Minus("5","2") returns 3.
            for (int i = 0; i < args.Length; i++) result += i == 0 ? int.Parse(args[i]) : -int.Parse(args[i]);
            return result;
        }

        public static string DateParse(string s, string srcFormat, string dstFormat)
        {
            string d = string.Empty;
            // A null or empty input yields an empty string. Otherwise the string must match
            // srcFormat exactly and is parsed with the current culture, because the provider is
            // null.
            if (!string.IsNullOrEmpty(s))
            {
                d = DateTime.ParseExact(s, srcFormat, null, DateTimeStyles.None).ToString(dstFormat);
            }

            return d;

        }

        /// <summary>
		///	0付与　ゼロ付与メソッド
		/// </summary>
		/// <param name="src">オリジナル数値</param>
		/// <param name="format">0付与バイト数</param>
        /// <returns>整形後数値</returns>

        public static string Format(string src, int format)
        {
            // The output is zero-padded to the number of digits given by format, e.g.
            // "42" with 14 becomes "00000000000042".
            return String.Format("{0:" + new string('0', format) + "}", int.Parse(src));
        }
    }
}
