/*
 * String extensions that test whether text parses as a date-time against fixed sets of custom
 * formats. The static constructor fills the three pattern arrays once. The one-argument IsDateTime
 * uses only the date-time patterns, while the other overloads wrap a single format or take any
 * array. Every overload ends in one DateTime.TryParseExact call, and only the true or false result
 * is kept.
 */
using System;

namespace lanrinia.jallator.translate.core.csv2csv.extensions
{
    public static class DateTimeExtensions
    {

        public static String[] DateTimeFormatPattern { get; private set; }
        public static String[] DateFormatPattern { get; private set; }
        public static String[] TimeFormatPattern { get; private set; }

        static DateTimeExtensions()
        {
            // Single-letter fields such as M, d, H and m accept one or two digits, so both padded
            // and unpadded values match. The quoted 'T' must appear literally between date and
            // time.
            DateTimeFormatPattern = new String[]
            {   
                "yyyy/M/d H:m:s",
                "yyyy/M/d H:m",
                "yyyy-M-d H:m:s",
                "yyyy-M-d'T'H:m:s",
                "yyyy-M-d H:m",
                "yyyy-M-d'T'H:m",
                "平成yy年M月d日 H:m"
            };

            // Not used by the one-argument IsDateTime; callers pass this array explicitly for
            // date-only checks.
            DateFormatPattern = new String[] 
            { 
                "yyyy/M/d",
                "yyyy/M",
                "y/M/d",
                "M/d",
                "yyyy-M-d",
                "yyyy-M",
                "y-M-d",
                "M-d",
                "yyyy年M月d日",
                "yyyy年M月",
                "M月d日",
                "平成yy年M月d日"
             };

            TimeFormatPattern = new String[]
            { 
                "H:m:s",
                "H:m"
            };
        }

        /// <summary>
        /// 日付フォーマットかどうか
        /// </summary>
        /// <param name="s"></param>
        /// <returns></returns>
        public static Boolean IsDateTime(this String s)
        {
            return IsDateTime(s, DateTimeFormatPattern);
        }

        /// <summary>
        /// 日付フォーマットかどうか
        /// </summary>
        /// <param name="s"></param>
        /// <param name="format"></param>
        /// <returns></returns>
        public static Boolean IsDateTime(this String s, String format)
        {
            return IsDateTime(s, new String[] { format });
        }

        /// <summary>
        /// 日付フォーマットかどうか
        /// </summary>
        /// <param name="s"></param>
        /// <param name="formats"></param>
        /// <returns></returns>
        public static Boolean IsDateTime(this String s, String[] formats)
        {
            DateTime d;
            // A null provider means the current culture, whose separators take the place of the /
            // and : placeholders. DateTimeStyles.None rejects leading or trailing spaces. The
            // parsed value is discarded.
            return DateTime.TryParseExact(s, formats, null, System.Globalization.DateTimeStyles.None, out d);
        }



 
    }
}
