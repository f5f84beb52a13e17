/*
 * Rewrites every input row into a new row whose columns come from mapping definitions read from
 * the ConfigLoader. Each definition's target column Id and expression go to a TranslateScript
 * together with the code translation table. For each row, the script method at the definition's
 * index runs on the row's values after nulls have been turned into empty strings. The row width
 * depends on the loader's format table type, and columns with no definition stay empty. The static
 * Convert builds an instance, runs the instance Convert and returns the replaced Values.
 */
using System;
using System.Collections.Generic;
using System.Text;

using lanrinia.jallator.translate.core;
using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.core.csv2csv.config;
using lanrinia.jallator.translate.core.csv2csv.@enum;
using lanrinia.jallator.translate.core.csv2csv.script;

namespace lanrinia.jallator.translate.core.csv2csv
{
    /// <summary>
    /// このクラスは、[CSV⇒CSV]変換クラスです。
    /// </summary>
    public class CsvConversion
    {
        /// <summary>
        /// Supplies the format definitions, the format table type and the code translation table
        /// used during conversion.
        /// </summary>
        private ConfigLoader loader;
        /// <summary>
        /// Holds the input rows until Convert runs, and the converted rows afterwards.
        /// </summary>
        private string[][] values;

        private CsvConversion(ConfigLoader loader, string[][] values)
        {
            this.loader = loader;
            this.values = values;
        }

        /// <summary>
        /// [CSV⇒CSV]変換を実行します。
        /// </summary>
        /// <param name="values">変換対象となる文字配列</param>
        /// <returns>変換後文字配列</returns>
        public static string[][] Convert(ConfigLoader loader, string[][] values)
        {
            CsvConversion csvConversion = new CsvConversion(loader, values);
            csvConversion.Convert();

            return csvConversion.Values;
        }

        /// <summary>
        /// [CSV⇒CSV]変換を実行した結果を取得します。
        /// </summary>
        public string[][] Values { get { return values; } }

        /// <summary>
        /// [CSV⇒CSV]変換を実行します。
        /// </summary>
        public void Convert()
        {
            List<string[]> vsList = new List<string[]>();
			
			List<MappingDefinition> mapDef = GetMapDefs();
			TranslateScript script = new TranslateScript( mapDef.ToArray(), false,
                loader.TranslatorConfig.CodeTraDef.CodeTraDefTable );

            foreach (string[] value in this.values)
            {
                // Null
                List<string> filledValues = GetNullToEmpty(value);
                // Column
                string[] fixValues = new string[GetColumnCount(mapDef)];
				// j walks the definitions in list order while i walks the columns, so definitions
				// must be in ascending, unique Id order. With Ids [0, 2], column 1 stays empty;
				// with Ids [2, 0], only column 2 is filled, because Id 0 is never met again.
				int j = 0;
				for (int i = 0; i < fixValues.Length; i++)
				{
					if (j < mapDef.ToArray().Length && mapDef[j].Id == i) {
						fixValues[i] = script.RunMethod(j, filledValues.ToArray());
						j++;
					}
					else {
						fixValues[i] = string.Empty;
					}
				}

				// ADD
                vsList.Add(fixValues);
            }
            // CHANGE
            this.values = vsList.ToArray();
        }

		private List<MappingDefinition> GetMapDefs()
        {
			List<MappingDefinition> mapDef = new List<MappingDefinition>();
			foreach (TranslateFormatDefinitionRecord record in loader.GetTranslateFormatDefinitionRecords())
			{
				MappingDefinition def = new MappingDefinition ();
				def.Id = record.ToId;
				def.Expression = record.Expression;
				mapDef.Add(def);
			}
			return mapDef;
        }

		private int GetColumnCount(List<MappingDefinition> mapDef)
		{
			// For the Csv2Xml layout the width is fixed at 431 columns whatever the number of
			// definitions. For any other layout the width equals the definition count, so Ids past
			// that count never get a value.
			if (loader.GetTranslateFormatDefinitionTable().TypeCode == TranslateFormatDefinitionTypeCode.Csv2Xml) {
				// 431(325+52+54)
				return 431;
			}
			return mapDef.Count;
		}

        /// <summary>
        /// Nullを空白に変換します。
        /// </summary>
        /// <param name="values">変換対象となる文字配列</param>
        /// <returns>変換後文字配列</returns>
        private List<string> GetNullToEmpty(string[] values)
        {
            List<string> stringArray = new List<string>();
            foreach (string s in values)
            {
                // Both null and empty cells become string.Empty, so the script never receives a
                // null cell.
                if (string.IsNullOrEmpty(s))
                {
                    stringArray.Add(string.Empty);
                }
                else
                {
                    stringArray.Add(s);
                }
            }
            return stringArray;
        }
    }
}
