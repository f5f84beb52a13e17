/*
 * Runs one CSV-to-CSV translation over a jagged array of rows. It first checks the input against
 * the source CSV table definition, then converts it through CsvConversion. It then checks the
 * result against the destination table and reorders it through CsvSort. The static Translate
 * method fixes that order, and since the constructor is private, the instance steps are reached
 * only through it. values is replaced first by the converted array and then by the sorted one.
 * Either validation throws when any row fails, which stops the run before the later steps.
 */
using System;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.config;

namespace lanrinia.jallator.translate.core.csv2csv
{
    /// <summary>
    /// Csv2Csv変換実処理
    /// </summary>
    public class Csv2CsvTranslator
    {
        /// <summary>
        ///  設定情報
        /// </summary>
        private readonly lanrinia.jallator.translate.core.csv2csv.ConfigLoader loader;

        /// <summary>
        ///  データ
        /// </summary>
        private string[][] values;

        /// <summary>
        /// コンストラクタ
        /// 入力チェック(Null)
        /// </summary>
        /// <param name="loader"></param>
        /// <param name="values"></param>
        private Csv2CsvTranslator(lanrinia.jallator.translate.core.csv2csv.ConfigLoader loader, string[][] values)
        {
            // Both arguments are rejected up front, so the later steps never meet a null loader or
            // null array.
            if (loader == null)
            {
                throw new ArgumentNullException("loader");
            }
            if (values == null)
            {
                throw new ArgumentNullException("values");
            }
            this.loader = loader;
            this.values = values;
        }

        /// <summary>
        /// 変換処理（入力チェック・変換・出力チェック・ソート）
        /// </summary>
        /// <param name="loader"></param>
        /// <param name="values"></param>
        /// <returns></returns>
        public static string[][] Translate(lanrinia.jallator.translate.core.csv2csv.ConfigLoader loader, string[][] values)
        {
            // One instance per call, so the values field is never shared between translations.
            Csv2CsvTranslator csv2csv = new Csv2CsvTranslator(loader, values);

            // 入力値チェック
            csv2csv.InputValidate();

            // 変換処理
            csv2csv.Convert();

            // 出力値チェック
            csv2csv.OutputValidate();

            // 表示プライオリティ順位
            csv2csv.Sort();

            // Returns the array produced by Sort, which may be a different instance from the one
            // passed in.
            return csv2csv.Values;
        }

        /// <summary>
        /// csvデータ
        /// </summary>
        public string[][] Values
        {
            get { return values; }
        }

        /// <summary>
        /// データ変換チェック
        /// </summary>
        public void InputValidate()
        {
            CsvValidation.InputValidate(loader.GetFromCsvFormatDefinitionConfigTable(), this.values);
        }

        /// <summary>
        /// 変換処理
        /// </summary>
        public void Convert()
        {
            // Conversion may return a new array, so the field is reassigned and OutputValidate and
            // Sort see the converted rows, not the input.
            this.values = CsvConversion.Convert(this.loader, this.values);
        }

        /// <summary>
        /// データ変換チェック
        /// </summary>
        public void OutputValidate()
        {
            // Checked against the destination table, so the column ids used here refer to
            // positions in the converted rows.
            CsvValidation.OutputValidate(this.loader.GetToCsvFormatDefinitionConfigTable(), this.values);
        }

        /// <summary>
        /// ソート処理
        /// </summary>
        public void Sort()
        {
            this.values = CsvSort.Sort(this.loader, this.values);
        }
    }
}
