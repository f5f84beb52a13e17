/*
 * Reads a text file line by line into Item, a jagged array holding one string array per physical
 * line. The simple constructors split each line on every comma, with no quote handling. The
 * config-driven constructors pass each line to RecordFormat. RecordFormat splits the line with
 * CreateDataList using the configured delimiter and quote mark. For formats that are not
 * flexible-length, it then hands the fields to CreateFixedLength to select and unpad them.
 */
using System.IO;
using System.Collections.Generic;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.core.csv2csv;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// CSVを読み込むクラスです。
    /// </summary>
    public class CsvReader
    {
        /// <summary>
        /// CSVの情報が格納されるプロパティです。
        /// </summary>
        public string[][] Item { get; private set; }

        /// <summary>
        /// コンストラクタです。指定されたCSVを読み込みます。
        /// </summary>
        /// <param name="path">読み込むCSVへのフルパス</param>
        public CsvReader(string path) : this(path, System.Text.Encoding.Default)
        {

        }

        /// <summary>
        /// コンストラクタです。エンコーディングとパスを指定して、CSVを読み込みます。
        /// </summary>
        /// <param name="path">読み込むCSVへのフルパス</param>
        /// <param name="encoding">CSVのエンコーディング</param>
        public CsvReader(string path, System.Text.Encoding encoding)
        {
            // Path checks run before the file is opened, so a bad path raises JallaTorException
            // rather than an IO exception.
            if (string.IsNullOrEmpty(path))
            {
                const string message = "読み込むCSVの完全なファイルパスを指定して下さい。";
                throw new JallaTorException(message);
            }
            if (!System.IO.File.Exists(path))
            {
                const string message = "指定されたファイルが存在しません。パス: ";
                throw new JallaTorException(message + path);
            }

            using (var sr = new StreamReader(path, encoding))
            {
                var StrList = new List<string[]>();
                // Peek returns -1 at end of stream, so the loop runs until the file is exhausted.
                // ReadLine drops the line terminator, so an empty line becomes a one-element array
                // holding an empty string.
                while (sr.Peek() >= 0)
                {
                    // Commas inside quotes are split like any other comma here; only the
                    // config-driven constructors honour quote marks.
                    StrList.Add(sr.ReadLine().Split(','));
                }
                // Item is assigned only after every line has been read, so an exception while
                // reading leaves no half-filled Item.
                Item = StrList.ToArray();
            }
        }

        /// <summary>
        /// コンストラクタです。指定されたCSVを読み込みます。
        /// </summary>
        /// <param name="path">読み込むCSVへのフルパス</param>
        /// <param name="config">CSVのフォーマットを定義したファイルから読み込んだCSVフォーマット定義テーブルの情報を指定</param>
        public CsvReader(string path, CsvFormatDefinitionConfigTable config) : this(path, config, TemporaryMethods.GetEncoding(config.EncodingCode))
        {

        }

        /// <summary>
        /// コンストラクタです。指定されたCSVを読み込みます。
        /// </summary>
        /// <param name="path">読み込むCSVへのフルパス</param>
        /// <param name="config">CSVのフォーマットを定義したファイルから読み込んだCSVフォーマット定義テーブルの情報を指定</param>
        /// <param name="encoding">CSVのエンコーディング</param>
        public CsvReader(string path, CsvFormatDefinitionConfigTable config, System.Text.Encoding encoding)
        {
            if (string.IsNullOrEmpty(path))
            {
                const string message = "読み込むCSVの完全なファイルパスを指定して下さい。";
                throw new JallaTorException(message);
            }
            if (!System.IO.File.Exists(path))
            {
                const string message = "指定されたファイルが存在しません。パス: ";
                throw new JallaTorException(message + path);
            }

            using (var sr = new StreamReader(path, encoding))
            {
                var StrList = new List<string[]>();
                while (sr.Peek() >= 0)
                {
                    StrList.Add(RecordFormat(config, sr.ReadLine()));
                }
                Item = StrList.ToArray();
            }
        }

        /// <summary>
        /// Returns one line's fields: raw split fields for flexible-length formats, otherwise the
        /// fields selected and trimmed by the definition rows.
        /// </summary>
        private string[] RecordFormat(CsvFormatDefinitionConfigTable config, string record)
        {
            var value = new List<string>();

            // 可変長項目はデータを編集しない
            if (config.FlexibleLengthFlag)
            {
                value = CreateDataList(config, record);
            }
            // 固定長項目は独自の編集
            else
            {
                value = CreateFixedLength(config, CreateDataList(config, record));
            }

            return value.ToArray();
        }

        /// <summary>
        /// Splits on the first character of Delimiter and keeps text inside the first character of
        /// QuoteMark as one field. With ',' and '"', the record "a,b",c opens quotes at index 0
        /// (oldPos 1) and closes them at index 4. It then cuts a,b at the comma at index 5 and
        /// takes c at the last index. An empty record returns an empty list.
        /// </summary>
        private static List<string> CreateDataList(CsvFormatDefinitionConfigTable config, string record)
        {
            var oldPos = 0;     // 前回終了した場所
            var inQuotes = false;
            var values = new List<string>();

            // 引用符のない場合は計算しない
            if (config.QuoteMark.Equals(string.Empty))
            {
                // With no quote mark, the whole Delimiter string is the separator and empty fields
                // are kept.
                return new List<string>(record.Split(new[] { config.Delimiter }, System.StringSplitOptions.None));
            }

            for (var i = 0; i < record.Length; i++)
            {
                var c = record[i];
                // 引用符で始まった場合は入れ子に入る。
                if (c == config.QuoteMark[0])
                {
                    if (!inQuotes)
                    {
                        // 入れ子に入る
                        inQuotes = true;
                        oldPos = i + 1;
                    }
                    else if (i + 1 < record.Length)
                    {
                        // 次の文字が引用符の場合は、飛び越して何もしない。
                        if (record[i + 1] == config.QuoteMark[0])
                        {
                            // Skipping the second quote of a doubled pair keeps the field open;
                            // the pair is collapsed to one quote when the field is cut.
                            i++;
                        }
                        else
                        {
                            // 入れ子が始まっており、文末の引用符の場合は入れ子から出る。（ここではまだ文字列取得をしない。）
                            inQuotes = false;
                        }
                    }
                }
                // 文字列区切り文字を見つけた時に文字列を取得(入れ子の中では処理しない)
                else if (c == config.Delimiter[0] && !inQuotes)
                {
                    var s = new string(config.QuoteMark[0], 1);
                    // When the field began right after an opening quote, end stops one short so
                    // the closing quote before the delimiter is left out.
                    var end = (oldPos > 0 && record[oldPos - 1] == config.QuoteMark[0]) ? i - 1 : i;
                    var readingField = record.Substring(oldPos, end - oldPos);
                    if(readingField.IndexOf(s) > -1){
                        readingField = readingField.Replace(s + s, s);
                    }
                    values.Add(readingField);
                    oldPos = i + 1;
                }

                // 読み込み終了
                if (i == record.Length - 1)
                {
                    // This check is separate from the delimiter branch, so a record ending in a
                    // delimiter also adds a trailing empty field: oldPos equals the record length
                    // and the substring is empty.
                    var s = new string(config.QuoteMark[0], 1);
                    // A quoted field ends at i rather than i + 1 so the final closing quote is
                    // dropped; for a,"b" the field spans index 3 only and yields b.
                    var end = (oldPos > 0 && record[oldPos - 1] == config.QuoteMark[0]) ? i : i + 1;
                    values.Add(record.Substring(oldPos, end - oldPos).Replace(s + s, s));
                }
            }
            return values;
        }

        private static List<string> CreateFixedLength(CsvFormatDefinitionConfigTable config, List<string> values)
        {
            var data = new List<string>();
            var i = 0;

            // 固定長で定義された項目数分ループ
            foreach (var itemValue in config.CsvFormDefConfRec)
            {
                // Id is a zero-based index into the parsed fields, so output follows the order of
                // the definition rows and can reorder or drop fields. An Id at or beyond the
                // parsed field count throws ArgumentOutOfRangeException.
                var value = values[itemValue.Id];
                // パディングタイプ別処理
                switch (itemValue.PaddingTypeCode)
                {
                    // パディング無し
                    case PaddingTypeCode.埋めない:
                        break;
                    // 先頭からパディング文字列削除
                    case PaddingTypeCode.左側を埋める:
                        // Only the first character of PaddingChar is stripped; with pad '0',
                        // "0042" becomes "42" and "0000" becomes an empty string.
                        value = value.TrimStart(itemValue.PaddingChar[0]);
                        break;
                    // 末尾からパディング文字列削除
                    case PaddingTypeCode.右側を埋める:
                        value = value.TrimEnd(itemValue.PaddingChar[0]);
                        break;
                    default:
                        break;
                }
                data.Add(value);
                i++;
            }
            return data;
        }
    }
}
