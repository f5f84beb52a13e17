/*
 * Checks every row of a CSV data array against the column records of one CSV format table and
 * fails the whole batch if any cell breaks a rule. For each row and each configured column it
 * tests whether a required value is present. For non-empty cells it also tests the word type,
 * maximum length, minimum length and decimal digits, gathering all messages in errorList. When the
 * list is not empty, the messages are written to the log as one block and a TranslatorException is
 * thrown; otherwise the call simply returns. InputValidate and OutputValidate run the same checks
 * and differ only in which table the caller passes.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace lanrinia.jallator.translate.core.csv2csv
{
    /// <summary>
    /// CSV入力値チェック
    /// </summary>
    public class CsvValidation
    {
        private lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable config;
        private string[][] values;

        /// <summary>
        /// エラーリスト
        /// </summary>
        private System.Collections.Generic.List<string> errorList;

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="config"></param>
        /// <param name="values"></param>
        private CsvValidation(
            lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable config,
            string[][] values
            )
        {
            this.config = config;
            this.values = values;
        }

        /// <summary>
        /// データ変換チェック
        /// </summary>
        /// <param name="config"></param>
        /// <param name="values"></param>
        public static void InputValidate(
            lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable config,
            string[][] values
            )
        {
            // Each call builds a fresh instance, so the configuration and the error list are never
            // shared between runs.
            CsvValidation validate = new CsvValidation(config, values);
            validate.CommonValidate();
        }

        /// <summary>
        /// データ変換チェック
        /// </summary>
        /// <param name="config"></param>
        /// <param name="values"></param>
        public static void OutputValidate(
            lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable config,
            string[][] values
            )
        {
            CsvValidation validate = new CsvValidation(config, values);
            validate.CommonValidate();
        }

        /// <summary>
        /// 共通チェック
        /// </summary>
        private void CommonValidate()
        {
            // Reset at the start of each run, so messages never carry over.
            errorList = new List<string>();

            // Zero-based counter used only in message headers, so the first data row is reported
            // as 行: 0.
            int row = 0;
            foreach (string[] value in this.values)
            {
                // Only columns that have a record are checked, and cells beyond them are ignored.
                // configRecord.Id is used as the column index, so an Id at or beyond the row's
                // length throws IndexOutOfRangeException instead of adding a message.
                foreach (lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord configRecord in this.config.CsvFormDefConfRec)
                {
                    string v = value[configRecord.Id];
                    string header = string.Format("【行: {0}】【列: {1}】", row, configRecord.Id);

                    // An empty required cell is reported here, and the checks below are skipped
                    // for it because they run only on non-empty values.
                    if (IsNull(v, configRecord))
                    {
                        errorList.Add(header + "値を入力してください。");
                    }

                    if (!string.IsNullOrEmpty(v))
                    {
                        IsType(v, configRecord, header);

                        // v is passed by ref: under the truncate behaviour it is shortened, and
                        // the minimum-length and decimal checks then see the truncated text. Only
                        // this local changes; the cell in the array is not written.
                        if (!IsMaxLength(ref v, configRecord, header))
                        {
                            errorList.Add(header + string.Format("{0}文字以下で入力してください。", configRecord.MaxLength));
                        }

                        if (!IsMinLength(v, configRecord))
                        {
                            errorList.Add(header + string.Format("{0}文字以上で入力してください。", configRecord.MinLength));
                        }

                        if (!IsDecimalLength(v, configRecord))
                        {
                            errorList.Add(header + string.Format("少数は{0}文字以下で入力してください。", configRecord.DecimalLength));
                        }
                    }

                }
                row++;
            }

            //エラーログ出力
            if (errorList.Count > 0)
            {
                // All messages are joined into one log entry, one per line, so a single run
                // reports every bad cell rather than only the first.
                System.Text.StringBuilder sb = new System.Text.StringBuilder();
                foreach (string e in errorList)
                {
                    sb.Append(e);
                    sb.Append(System.Environment.NewLine);
                }
                lanrinia.jallator.translate.common.department.v1_0.utility.CommonProcs.putLog(sb.ToString());
                // The exception carries only the type code; the per-cell details are in the log
                // entry written just above.
                throw new lanrinia.jallator.translate.common.exception.TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.ConfigExceptionType.ValueOrConfigError);
            }
        }

        /// <summary>
        /// Null入力チェック
        /// </summary>
        /// <param name="value">CSVデータ</param>
        /// <param name="configRecord">CSVファイル定義</param>
        /// <returns></returns>
        private bool IsNull(string value, lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord configRecord)
        {
            // Whitespace counts as a value here: only null or empty triggers the required error.
            if (string.IsNullOrEmpty(value) && configRecord.RequiredFlag)
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// データタイプチェック
        /// </summary>
        /// <param name="value">CSVデータ</param>
        /// <param name="configRecord">CSVファイル定義</param>
        /// <param name="header">エラーメッセージの見出し</param>
        private void IsType(string value, lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord configRecord, string header)
        {
            // The rule comes from GetWordType on the column's type code, and only non-empty values
            // reach this method.
            var wordType = configRecord.WordTypeCode.GetWordType();
            if (!wordType.IsValidate(value))
            {
                errorList.Add(header + wordType.Message);
            }
        }

        /// <summary>
        /// 入力文字数チェック
        /// </summary>
        /// <param name="value">CSVデータ</param>
        /// <param name="configRecord">CSVファイル定義</param>
        /// <param name="header">エラーメッセージの見出し</param>
        /// <returns></returns>
        private bool IsMaxLength(ref string value, lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord configRecord, string header)
        {
            // A negative MaxLength disables the check. Example with MaxLength 5 and "abcdefg": the
            // error behaviour returns false, and the truncate behaviour sets value to "abcde" and
            // returns true. Any other behaviour code returns true and leaves the value as it was.
            if (configRecord.MaxLength > -1)
            {
                if (value.Length > configRecord.MaxLength)
                {
                    //エラー
                    if (configRecord.LengthOverBehaviorCode == lanrinia.jallator.translate.core.config.@enum.LengthOverBehaviorCode.エラーログを出力し異常終了)
                    {
                        return false;
                    }
                    //切り捨て
                    if (configRecord.LengthOverBehaviorCode == lanrinia.jallator.translate.core.config.@enum.LengthOverBehaviorCode.最大文字数以上の文字を切り捨てて処理を続行)
                    {
                        value = value.Substring(0, configRecord.MaxLength);
                    }
                }
            }
            return true;
        }

        /// <summary>
        /// 入力文字数チェック
        /// </summary>
        /// <param name="value">CSVデータ</param>
        /// <param name="configRecord">CSVファイル定義</param>
        /// <returns></returns>
        private bool IsMinLength(string value, lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord configRecord)
        {
            // A negative MinLength disables the check. Length counts UTF-16 chars, so a surrogate
            // pair counts as two.
            if (configRecord.MinLength > -1)
            {
                if (value.Length < configRecord.MinLength)
                {
                    return false;
                }
            }
            return true;
        }

        /// <summary>
        /// 小数入力桁数チェック
        /// </summary>
        /// <param name="value">CSVデータ</param>
        /// <param name="configRecord">CSVファイル定義</param>
        /// <returns></returns>
        private bool IsDecimalLength(string value, lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord configRecord)
        {
            // Only values typed 数値_小数点あり with a non-negative DecimalLength are checked.
            if ((configRecord.DecimalLength > -1) && (configRecord.WordTypeCode == lanrinia.jallator.translate.core.config.@enum.WordTypeCode.数値_小数点あり))
            {
                string[] point = value.Split(new string[] { "." }, StringSplitOptions.None);
                // A value with no dot, or with more than one, is not examined further here and
                // passes this check.
                if (point.Length == 2)
                {
                    // 整数部文字数チェック（入力文字数 - 小数以下文字数 - 小数点）
                    if ((configRecord.MaxLength > -1) && (point[0].Length > (configRecord.MaxLength - (configRecord.DecimalLength + 1))))
                    {
                        return false;
                    }
                    // 小数以下文字数チェック
                    if (point[1].Length > configRecord.DecimalLength)
                    {
                        return false;
                    }
                }
            }
            return true;
        }
    }
}
