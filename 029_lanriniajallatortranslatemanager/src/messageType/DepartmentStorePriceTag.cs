/*
 * Converts a department store price tag BMS message between XML and CSV, with the same flow as the
 * payment converter but with the price tag mappers. In the XML-to-CSV direction,
 * DpsListOfPriceTagGcToCsv flattens the deserialized StandardBusinessDocument into rows, which are
 * optionally saved, translated by Csv2CsvTranslator and written with Save. In the CSV-to-XML
 * direction, the rows read and translated from the CSV become a document through
 * DpsListOfPriceTagCsvToGc. That document is serialized to a work file with namespaces chosen from
 * the message type, then post-processed into the output file.
 */
#region

using System.IO;
using System.Xml.Serialization;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_pricetag;
using lanrinia.jallator.translate.common.department.v1_0.@enum;

#endregion

namespace lanrinia.jallator.translate.manager.messageType
{
    public class DepartmentStorePriceTag : BaseBmsMessage
    {
        #region (abstraction)(override) DoXmlToCsv

        /// <summary>
        /// Missing input or an existing output stops the method before the schema location or any
        /// other loader setting is read.
        /// </summary>
        public override void DoXmlToCsv(core.csv2csv.ConfigLoader loader, string inputFilePath, string outputFilePath)
        {
            // 入力ファイル確認
            if (!File.Exists(inputFilePath))
            {
                throw new TranslatorException(XmlExceptionType.FileNotFound);
            }
            // 出力ファイル未作成確認
            if (File.Exists(outputFilePath))
            {
                // Refusing an existing output keeps an earlier result from being replaced by a
                // partial one.
                throw new TranslatorException(XmlExceptionType.FileNotStored);
            }
            // Only schema errors are converted here; other exceptions propagate to the caller as
            // they were thrown.
            try
            {
                // 入力ファイルスキーマ定義情報作成
                SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
                //---------------------------------------------
                // Process
                //---------------------------------------------
                // XML
                StandardBusinessDocument document = (StandardBusinessDocument)CommonProcs.xmlToObject(inputFilePath, typeof(StandardBusinessDocument));
                // The rows come out in the From layout, so they must pass through
                // Csv2CsvTranslator before they match the To table used for the final file.
                string[][] xml2CsvItems = DpsListOfPriceTagGcToCsv.CreateCSV(document);

                // 中間ファイルの作成
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    string path = Path.Combine(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location), "proc");
                    // The intermediate name joins the input file name with a timestamp to seven
                    // fractional second digits and ends in .tmp. It is written to the proc folder
                    // beside the executing assembly.
                    string outputPath = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), System.DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
                    Save(Path.Combine(path, outputPath), xml2CsvItems, loader.GetFromCsvFormatDefinitionConfigTable());
                }

                // CSV→CSV
                Save(outputFilePath, Csv2CsvTranslator.Translate(loader, xml2CsvItems), loader.GetToCsvFormatDefinitionConfigTable());
            }
            catch (SchemaFormatException ex)
            {
                // The original message survives only in this log entry, since the rethrown
                // TranslatorException holds just the error type.
                CommonProcs.putLog(ex.Message);
                throw new TranslatorException(XmlExceptionType.SchemaError);
            }
        }

        #endregion

        #region (abstraction)(override) DoCsvToXml

        /// <summary>
        /// DOM作成処理
        /// </summary>
        /// <param name="loader">ファイルパース結果</param>
        /// <param name="inputFilePath">入力ファイルパス</param>
        /// <param name="outputFilePath">出力ファイルパス</param>
        public override void DoCsvToXml(core.csv2csv.ConfigLoader loader, string inputFilePath, string outputFilePath)
        {
            // 入力ファイル確認
            if (!File.Exists(inputFilePath))
            {
                throw new TranslatorException(CsvExceptionType.FileNotFound);
            }
            // 出力ファイル未作成確認
            if (File.Exists(outputFilePath))
            {
                // In this direction the same guard reports CsvExceptionType values instead of
                // XmlExceptionType values.
                throw new TranslatorException(CsvExceptionType.FileNotStored);
            }
            try
            {
                //---------------------------------------------
                // Process
                //---------------------------------------------
                //CSV取得
                CsvReader csvReader = new CsvReader(inputFilePath, loader.GetToCsvFormatDefinitionConfigTable());
                // The input CSV is parsed with the To table, matching what the XML-to-CSV
                // direction writes, before it is mapped back by the translator.
                string[][] csvItems = csvReader.Item;
                // CSV→CSV
                string[][] csv2CsvItems = Csv2CsvTranslator.Translate(loader, csvItems);
                // 中間ファイルの作成
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    string path = Path.Combine(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location), "proc");
                    string outputPath = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), System.DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
                    // Translated rows are saved here with the To table, so this intermediate file
                    // shows what the price tag mapper receives.
                    Save(Path.Combine(path, outputPath), csv2CsvItems, loader.GetToCsvFormatDefinitionConfigTable());
                }
                // XML作成
                XmlSerializerNamespaces ns = SchemaUtility.GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
                // Serialization targets this work file; the output path is written only by
                // ExecPostprocessor on the next step.
                string path1 = CommonProcs.GetWorkFilePath();
                CommonProcs.objectToXml(DpsListOfPriceTagCsvToGc.CreateGC(csv2CsvItems), typeof(StandardBusinessDocument), path1, ns);
                // 後処理
                SchemaUtility.ExecPostprocessor(path1, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
            }
            catch (SchemaFormatException ex)
            {
                CommonProcs.putLog(ex.Message);
                // A schema failure in this direction surfaces as CsvExceptionType.SchemaError.
                throw new TranslatorException(CsvExceptionType.SchemaError);
            }
        }

        #endregion
    }
}
