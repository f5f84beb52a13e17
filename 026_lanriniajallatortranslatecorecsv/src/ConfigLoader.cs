/*
 * Resolves, for one translation chosen by translateId, the parts of a TranslatorConfig that the
 * CSV-to-CSV steps need. These parts are the format-definition table and its records, the code
 * translation definition, and the source and destination CSV format tables and their records. The
 * getters chain into each other: the table is taken from TraFormDefTable at position translateId.
 * Its From and To definition file paths then pick a CsvFormatDefinitionConfig by exact
 * ConfigFilePath match, and its From and To table ids pick a table inside that config. Nothing is
 * cached, so each call walks the config again and sees any change made to it in the meantime.
 */
using System;

namespace lanrinia.jallator.translate.core.csv2csv
{
    public class ConfigLoader
    {
        private lanrinia.jallator.translate.core.config.TranslatorConfig translatorConfig;
        /// <summary>
        /// Used as a position into TraFormDefTable, not compared against an Id field as the CSV
        /// table lookups below are.
        /// </summary>
        private int translateId;

        public ConfigLoader(lanrinia.jallator.translate.core.config.TranslatorConfig translatorConfig, int translateId)
        {
            this.translatorConfig = translatorConfig;
            this.translateId = translateId;
        }

        public lanrinia.jallator.translate.core.config.TranslatorConfig TranslatorConfig
        {
            get { return translatorConfig; }
        }

        /// <summary>
        /// 変換フォーマット全定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.TranslateFormatDefinition GetTranslateFormatDefinition()
        {
            return translatorConfig.TraFormDef;
        }

        /// <summary>
        /// 変換フォーマットテーブル定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.TranslateFormatDefinitionTable GetTranslateFormatDefinitionTable()
        {
            // The table is taken by position, so an out-of-range translateId fails here in the
            // indexer rather than with the NullReferenceException that the lookups below throw.
            return GetTranslateFormatDefinition().TraFormDefTable[translateId];
        }

        /// <summary>
        /// 変換フォーマットテーブルレコード情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.TranslateFormatDefinitionRecord[] GetTranslateFormatDefinitionRecords()
        {
            return GetTranslateFormatDefinitionTable().TraFormDefRec;
        }

        /// <summary>
        /// コード変換全定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CodeTranslateDefinition GetCodeTranslateDefinition()
        {
            return translatorConfig.CodeTraDef;
        }

        /// <summary>
        /// 変換元CSVフォーマット全定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfig GetFromCsvFormatDefinitionConfig()
        {
            // Linear search in which the first config whose ConfigFilePath equals the table's
            // FromFormatDefinitionFilePath wins, so duplicate paths resolve to the earliest entry.
            // The paths are compared as strings exactly, with no normalisation. The format table
            // is looked up again on every pass.
            foreach (lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfig config in translatorConfig.CsvFormDefConf)
            {
                if (config.ConfigFilePath.Equals(GetTranslateFormatDefinitionTable().FromFormatDefinitionFilePath))
                {
                    return config;
                }
            }

            // A missing match is reported as a NullReferenceException with a message, so callers
            // never receive null from this method.
            throw new NullReferenceException("変換元CSVフォーマット定義が定義されていません。");
        }

        /// <summary>
        /// 変換先CSVフォーマット全定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfig GetToCsvFormatDefinitionConfig()
        {
            // Same search as the source lookup, keyed on ToFormatDefinitionFilePath; when both
            // paths are equal, source and destination resolve to the same config.
            foreach (lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfig config in translatorConfig.CsvFormDefConf)
            {
                if (config.ConfigFilePath.Equals(GetTranslateFormatDefinitionTable().ToFormatDefinitionFilePath))
                {
                    return config;
                }
            }

            throw new NullReferenceException("変換先CSVフォーマット定義が定義されていません。");
        }

        /// <summary>
        /// 変換元CSVフォーマットテーブル定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable GetFromCsvFormatDefinitionConfigTable()
        {
            // Tables are matched on Id == FromTableId inside the config found above, so a missing
            // config throws before any table is examined.
            foreach (lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable config in GetFromCsvFormatDefinitionConfig().CsvFormDefConfTable)
            {
                if (config.Id == GetTranslateFormatDefinitionTable().FromTableId)
                {
                    return config;
                }
            }

            // Thrown when the config exists but holds no table with FromTableId.
            throw new NullReferenceException("変換元CSVフォーマット定義テーブルが定義されていません。");
        }

        /// <summary>
        /// 変換先CSVフォーマットテーブル定義情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable GetToCsvFormatDefinitionConfigTable()
        {
            // Same match as the source side, using ToTableId against the tables of the destination
            // config.
            foreach (lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigTable config in GetToCsvFormatDefinitionConfig().CsvFormDefConfTable)
            {
                if (config.Id == GetTranslateFormatDefinitionTable().ToTableId)
                {
                    return config;
                }
            }

            throw new NullReferenceException("変換先CSVフォーマット定義テーブルが定義されていません。");
        }

        /// <summary>
        /// 変換元CSVフォーマットレコード情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord[] GetFromCsvFormatDefinitionConfigRecords()
        {
            // Any failure in the table or config lookup propagates from here unchanged.
            return GetFromCsvFormatDefinitionConfigTable().CsvFormDefConfRec;
        }

        /// <summary>
        /// 変換先CSVフォーマットレコード情報を取得
        /// </summary>
        /// <returns></returns>
        public lanrinia.jallator.translate.core.config.CsvFormatDefinitionConfigRecord[] GetToCsvFormatDefinitionConfigRecords()
        {
            // Any failure in the destination table or config lookup propagates from here
            // unchanged.
            return GetToCsvFormatDefinitionConfigTable().CsvFormDefConfRec;
        }
    }
}
