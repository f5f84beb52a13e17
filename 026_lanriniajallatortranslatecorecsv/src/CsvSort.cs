/*
 * Sorts CSV records by a key built from the fields that the configuration gives a sort priority.
 * The static Sort wraps the loader and records in an instance. The instance Sort builds each
 * record's key through CreateKey and collects the records in a SortedList, so the output follows
 * key order. On the first duplicate key, the configured overlap behavior decides whether to throw,
 * return the input unchanged or return it reversed.
 */
using System;
using System.Collections.Generic;
using System.Text;

using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.config.@enum;

namespace lanrinia.jallator.translate.core.csv2csv {
    /// <summary>
    /// ソート用カスタムクラス
    /// </summary>
    public class CsvSort {
        /// <summary>
        /// ローダ
        /// </summary>
        private ConfigLoader loader;

        /// <summary>
        /// 各項目を配置した配列
        /// </summary>
        private string[][] values;

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="loader">ローダ</param>
        /// <param name="values">各項目を配置した配列</param>
        private CsvSort(ConfigLoader loader, string[][] values) {
            this.loader = loader;
            this.values = values;
        }

        /// <summary>
        /// メイン処理
        /// </summary>
        /// <param name="loader">ローダ</param>
        /// <param name="values">各項目を配置した配列</param>
        /// <returns>ソート済み配列</returns>
        public static string[][] Sort(ConfigLoader loader, string[][] values) {
            CsvSort sort = new CsvSort(loader, values);
            return sort.Sort();
        }

        /// <returns>ソート済み配列</returns>
        private string[][] Sort() {
            SortedList<string, string[]> formated = new SortedList<string, string[]>();
            SortKeyOverlapBehaviorCode sortKeyBehavCode = loader.GetTranslateFormatDefinitionTable().SortKeyOverBehavCode;
            string key;
            foreach (string[] @record in values) {
                key = CreateKey(@record);
                if (formated.ContainsKey(key)) {
                    if (sortKeyBehavCode == SortKeyOverlapBehaviorCode.エラーログを出力し異常終了) {
                        throw new Exception("ソートキーの重複は認められていません。");
                    }
                    // A null list marks that a duplicate was found; the loop stops at the first
                    // one, so later records are never keyed.
                    formated = null;
                    break;
                }
                formated.Add(key, @record);
            }
            List<string[]> result = new List<string[]>();
            if (formated == null) {
                // 処理順にソートして処理を続行 returns the input array itself, in its original order, not a
                // copy.
                if (sortKeyBehavCode == SortKeyOverlapBehaviorCode.処理順にソートして処理を続行) {
                    return values;
                }
                // Any other overlap code yields the input records in reverse order, e.g. A,B,C
                // becomes C,B,A.
                for (int i = values.Length; i > 0; i--) {
                    result.Add(values[i - 1]);
                }
            } else {
                // A SortedList gives its values in ascending key order.
                foreach (string[] @record in formated.Values) {
                    result.Add(@record);
                }
            }
            return result.ToArray();
        }

        /// <summary>
        /// ソートキーを作成
        /// </summary>
        /// <param name="record">各項目を配置した配列</param>
        /// <returns>作成結果</returns>
        private string CreateKey(string[] @record) {
            SortedList<int, string> sortedKeyList = new SortedList<int, string>();
            // Index i ties together the format definition record, the to-CSV config record and the
            // record's field, so all three arrays must line up.
            for (int i = 0; i < loader.GetTranslateFormatDefinitionRecords().Length; i++) {
                TranslateFormatDefinitionRecord translateRecord = loader.GetTranslateFormatDefinitionRecords()[i];
                // A priority of -1 leaves the field out of the key.
                if (translateRecord.SortPriority != -1) {
                    CsvFormatDefinitionConfigRecord tempRecord = loader.GetToCsvFormatDefinitionConfigRecords()[i];
                    string tempValue = @record[i];
                    if (tempRecord.MaxLength != -1) {
                        // Zero-padding to MaxLength makes equal-length text compare digit by
                        // digit, e.g. "7" with MaxLength 3 becomes "007" and sorts before "012";
                        // longer values are not cut.
                        tempValue = tempValue.PadLeft(tempRecord.MaxLength, '0');
                    }
                    // SortedList.Add throws if two fields share a priority; values are joined in
                    // ascending priority order.
                    sortedKeyList.Add(translateRecord.SortPriority, tempValue);
                }
            }
            StringBuilder builder = new StringBuilder();
            foreach (string value in sortedKeyList.Values) {
                builder.Append(value);
            }
            return builder.ToString();
        }

    }

}
