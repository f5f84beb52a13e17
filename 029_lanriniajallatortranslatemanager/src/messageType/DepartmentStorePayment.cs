/*
 * Converts a department store payment BMS message between XML and CSV. XML to CSV runs the schema
 * preparation step on the input, deserializes it into a StandardBusinessDocument, and flattens it
 * into rows with DpsListOfPaymentGcToCsv. It can save those rows as an intermediate file, then
 * maps them to the target layout with Csv2CsvTranslator and writes them with Save. CSV to XML
 * reads and translates the rows, can save them, builds the document with DpsListOfPaymentCsvToGc,
 * serializes it to a work file, then post-processes that file into the output.
 */
#region

using System.IO;
using System.Xml.Serialization;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_payment;
using lanrinia.jallator.translate.common.department.v1_0.@enum;

#endregion

namespace lanrinia.jallator.translate.manager.messageType
{
    public class DepartmentStorePayment : BaseBmsMessage
    {
        #region (abstraction)(override) DoXmlToCsv

        /// <summary>
        /// Checks both paths before touching the loader, so a missing input or an existing output
        /// fails without any schema or file work.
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
                // An existing output file is never overwritten; the caller must remove it or
                // choose another path.
                throw new TranslatorException(XmlExceptionType.FileNotStored);
            }
            // Only SchemaFormatException is caught, so errors from reading, translating or writing
            // reach the caller as they were thrown.
            try
            {
                // 入力ファイルスキーマ定義情報作成
                SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
                //---------------------------------------------
                // Process
                //---------------------------------------------
                // XML
                StandardBusinessDocument document = (StandardBusinessDocument)CommonProcs.xmlToObject(inputFilePath, typeof(StandardBusinessDocument));
                // These rows are in the source layout described by the From table, which is why
                // the intermediate file below is saved with that table.
                string[][] xml2CsvItems = DpsListOfPaymentGcToCsv.CreateCSV(document);

                // 中間ファイルの作成
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    string path = Path.Combine(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location), "proc");
                    // The name is the input file name, an underscore, the local time to seven
                    // fractional second digits, and .tmp. For example, input pay.xml gives
                    // pay.xml_ followed by the timestamp and .tmp, so repeated runs on one input
                    // rarely collide.
                    string outputPath = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), System.DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
                    Save(Path.Combine(path, outputPath), xml2CsvItems, loader.GetFromCsvFormatDefinitionConfigTable());
                }

                // CSV→CSV
                Save(outputFilePath, Csv2CsvTranslator.Translate(loader, xml2CsvItems), loader.GetToCsvFormatDefinitionConfigTable());
            }
            catch (SchemaFormatException ex)
            {
                // The message is logged here because the new TranslatorException carries only the
                // error type, not the original exception.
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
                // CsvExceptionType rather than XmlExceptionType is used in this direction, so the
                // caller can tell which conversion failed.
                throw new TranslatorException(CsvExceptionType.FileNotFound);
            }
            // 出力ファイル未作成確認
            if (File.Exists(outputFilePath))
            {
                throw new TranslatorException(CsvExceptionType.FileNotStored);
            }
            try
            {
                //---------------------------------------------
                // Process
                //---------------------------------------------
                //CSV取得
                CsvReader csvReader = new CsvReader(inputFilePath, loader.GetToCsvFormatDefinitionConfigTable());
                // The input is read with the To table, the same layout that the XML-to-CSV
                // direction writes, so a file produced there can be fed back here.
                string[][] csvItems = csvReader.Item;
                // CSV→CSV
                string[][] csv2CsvItems = Csv2CsvTranslator.Translate(loader, csvItems);
                // 中間ファイルの作成
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    string path = Path.Combine(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location), "proc");
                    string outputPath = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), System.DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
                    // In this direction the intermediate file holds rows after translation, unlike
                    // XML to CSV, where it holds rows before translation.
                    Save(Path.Combine(path, outputPath), csv2CsvItems, loader.GetToCsvFormatDefinitionConfigTable());
                }
                // XML作成
                XmlSerializerNamespaces ns = SchemaUtility.GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
                // The XML is first written to this work file; outputFilePath is handed only to
                // ExecPostprocessor, which produces the final output from it.
                string path1 = CommonProcs.GetWorkFilePath();
                CommonProcs.objectToXml(DpsListOfPaymentCsvToGc.CreateGC(csv2CsvItems), typeof(StandardBusinessDocument), path1, ns);
                // 後処理
                SchemaUtility.ExecPostprocessor(path1, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
            }
            catch (SchemaFormatException ex)
            {
                CommonProcs.putLog(ex.Message);
                // Schema failures in this direction are reported as CsvExceptionType.SchemaError
                // after the message is logged.
                throw new TranslatorException(CsvExceptionType.SchemaError);
            }
        }

        #endregion
    }
}
