/*
 * Converts a department store inventory report between XML and CSV, in both directions. The gc
 * namespace alias pins StandardBusinessDocument to the inventory-report object model. XML to CSV
 * deserializes that document and flattens it into rows with
 * DpsListOfInventoryReportTransferGcToCsv. It can save the rows untranslated, then writes them in
 * the to-CSV format after Csv2CsvTranslator has run. CSV to XML reverses the path through the same
 * translator and DpsListOfInventoryReportTransferCsvToGc. It serializes to a work file that the
 * schema post-processor turns into the final output. Every step draws its format definitions,
 * schema location and intermediate-save setting from the ConfigLoader passed in.
 */
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using departmentstore_inventoryreporttransfer = lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.exception;

namespace lanrinia.jallator.translate.manager.messageType
{
    /// <summary>
    /// デパート　在庫報告メッセージ　クラス
    /// </summary>
    internal class DepartmentStoreInventoryReportTransfer : BaseBmsMessage
    {
        /// <summary>
        /// xml to csv変換
        /// </summary>
        /// <param name="loader">configローダー</param>
        /// <param name="inputFilePath">inputFilePath(フルパス)</param>
        /// <param name="outputFilePath">outputFilePath(フルパス)</param>
        public override void DoXmlToCsv(ConfigLoader loader, string inputFilePath, string outputFilePath)
        {
            // The input must exist, or the conversion stops with FileNotFound before the schema is
            // touched.
            if (!File.Exists(inputFilePath))
            {
                throw new TranslatorException(
                                                    XmlExceptionType.FileNotFound);
            }

            // A pre-existing output is treated as an error (FileNotStored) rather than replaced.
            if (File.Exists(outputFilePath))
            {
                throw new TranslatorException(
                                                    XmlExceptionType.FileNotStored);
            }
            
            // The try block remaps only SchemaFormatException. File, config and conversion errors
            // propagate as thrown.
            try
            {
                // Schema preparation on the input file comes before deserialization, driven by the
                // BmsShcemaLocation setting.
                SchemaUtility.ExecPreparation(inputFilePath,
                        SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable()
                                                               .BmsShcemaLocation));

                // The cast relies on xmlToObject returning an instance of the type passed to it.
                departmentstore_inventoryreporttransfer.StandardBusinessDocument objXml =
                    (departmentstore_inventoryreporttransfer.StandardBusinessDocument)CommonProcs.xmlToObject
                    (inputFilePath, typeof(departmentstore_inventoryreporttransfer.StandardBusinessDocument));

                //----------------------------------------------------------------
                string[][] result = DpsListOfInventoryReportTransferGcToCsv.
                                        CreateCSV(objXml as departmentstore_inventoryreporttransfer.StandardBusinessDocument);
                //----------------------------------------------------------------
                // I/O START 形式変換前csv データを保存/変換後csv データを保存
                //----------------------------------------------------------------

                // 形式変換前csv データを保存
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    // The intermediate folder is "proc" under the directory of the executing
                    // assembly.
                    string saveInputToCsvDirPah = Path.Combine(
                                             Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");

                    // The name keeps the original file name and appends "_", a
                    // yyyyMMdd_HHmmss_fffffff timestamp and ".tmp". For "inv.xml" it begins
                    // "inv.xml_".
                    string fileName = Path.GetFileName(inputFilePath) +
                                     "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff") + ".tmp";

                    // These rows are untranslated, hence the from-CSV format definition here. The
                    // real output below uses the to-CSV one.
                    Save(Path.Combine(saveInputToCsvDirPah, fileName), result,
                        loader.GetFromCsvFormatDefinitionConfigTable());

                }

                // 変換後csv データを出力する
                //----------------------------------------------------------------
                // I/O START
                Save(outputFilePath, Csv2CsvTranslator.Translate(loader, result),
                    loader.GetToCsvFormatDefinitionConfigTable());
                //----------------------------------------------------------------
                // I/O END
            }
            catch (SchemaFormatException e)
            {
                // The message is logged because the TranslatorException thrown next carries only
                // the SchemaError code, not the original text.
                CommonProcs.putLog(e.Message);
                throw new TranslatorException(
                                                    XmlExceptionType.SchemaError);
            }
        }

        /// <summary>
        /// csv to xml変換
        /// </summary>
        /// <param name="loader">configローダー</param>
        /// <param name="inputFilePath">inputFilePath(フルパス)</param>
        /// <param name="outputFilePath">outputFilePath(フルパス)</param>
        public override void DoCsvToXml(ConfigLoader loader, string inputFilePath, string outputFilePath)
        {
            // Existence checks mirror DoXmlToCsv, but they report through CsvExceptionType.
            if (!File.Exists(inputFilePath))
            {
                throw new TranslatorException(
                                                    CsvExceptionType.FileNotFound);
            }

            if (File.Exists(outputFilePath))
            {
                throw new TranslatorException(
                                                    CsvExceptionType.FileNotStored);
            }
            try
            {
                // Reading with the to-CSV format definition matches the layout that DoXmlToCsv
                // produces, so its output can be fed back in.
                CsvReader cr = new CsvReader(inputFilePath,
                                        loader.GetToCsvFormatDefinitionConfigTable());

                string[][] result = cr.Item;

                // Translation happens before any document is built, so both the saved copy and the
                // XML reflect the translated rows.
                string[][] translateCsv = Csv2CsvTranslator.Translate(loader, result);

                // 形式変換後csv データを保存
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    string saveInputToCsvDirPah = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");

                    string fileName = Path.GetFileName(inputFilePath) +
                                     "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff") + ".tmp";

                    // The copy saved here is post-translation and uses the to-CSV format, unlike
                    // the pre-translation copy in DoXmlToCsv.
                    Save(Path.Combine(saveInputToCsvDirPah, fileName), translateCsv,
                        loader.GetToCsvFormatDefinitionConfigTable());
                }
                
                // The XML namespaces come from the message type resolved from BmsMsgTypeCode.
                XmlSerializerNamespaces xsn = SchemaUtility.
                                                GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());

                // Serialization targets a work path, not outputFilePath directly.
                string saveDirPath = CommonProcs.GetWorkFilePath();

                CommonProcs.objectToXml(DpsListOfInventoryReportTransferCsvToGc.CreateGC(translateCsv),
                    typeof(departmentstore_inventoryreporttransfer.StandardBusinessDocument), saveDirPath, xsn);

                // The output file is produced here from the work file, using the schema definition
                // named by BmsShcemaLocation.
                SchemaUtility.ExecPostprocessor(saveDirPath, outputFilePath,
                                                SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));


            }
            catch (SchemaFormatException e)
            {
                // Logging precedes the rethrow so the schema error detail is not lost.
                CommonProcs.putLog(e.Message);
                throw new TranslatorException(
                                                    CsvExceptionType.SchemaError);
            }
        }
    }
}
