/*
 * Converts a consignment shipment notification between XML and CSV, in both directions. XML to CSV
 * deserializes the input into a StandardBusinessDocument and flattens it into rows. It can save
 * those rows as an intermediate copy, then runs the CSV-to-CSV translation and writes the result
 * in the to-CSV format. CSV to XML reads rows in that same to-CSV format and translates them. It
 * then builds the document, serializes it to a work file and passes that file to the schema
 * post-processor, which produces the final output. Both directions take their settings from the
 * ConfigLoader and refuse to start when the input is missing or the output already exists.
 */
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_shipmentnotification;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.exception;

namespace lanrinia.jallator.translate.manager.messageType
{
    /// <summary>
    /// xml と csv 変換　委託 出荷通知メッセージ　クラス
    /// </summary>
    public class ConsignmentShipmentNotification : BaseBmsMessage
    {
        #region implements BaseBmsMessage

        /// <summary>
        /// xml to csv変換
        /// </summary>
        /// <param name="loader">configローダー</param>
        /// <param name="inputFilePath">inputFilePath(フルパス)</param>
        /// <param name="outputFilePath">outputFilePath(フルパス)</param>
        public override void DoXmlToCsv(ConfigLoader loader, string inputFilePath, string outputFilePath)
        {
            // A missing input is reported as FileNotFound before any schema or config work is
            // done.
            if (!File.Exists(inputFilePath))
            {
                throw new TranslatorException(
                                                    XmlExceptionType.FileNotFound);
            }

            // An existing output file is never overwritten. The call fails with FileNotStored
            // instead.
            if (File.Exists(outputFilePath))
            {
                throw new TranslatorException(
                                                    XmlExceptionType.FileNotStored);
            }

            // Only SchemaFormatException is caught and remapped. Any other exception leaves the
            // method unchanged.
            try
            {
                // The schema preparation step runs on the raw input before deserialization. It
                // uses the schema definition named by BmsShcemaLocation in the translate format
                // table.
                SchemaUtility.ExecPreparation(inputFilePath,
                        SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable()
                                                               .BmsShcemaLocation));

                // The whole input file is deserialized into the consignment shipment gc object
                // graph, which CreateCSV then flattens into rows.
                StandardBusinessDocument objXml =
                    (StandardBusinessDocument)CommonProcs.xmlToObject
                    (inputFilePath, typeof(StandardBusinessDocument));

                //----------------------------------------------------------------
                string[][] result = ConListOfShipmentNotificationGcToCsv.
                                        CreateCSV(objXml as StandardBusinessDocument);
                //----------------------------------------------------------------
                // I/O START 形式変換前csv データを保存/変換後csv データを保存
                //----------------------------------------------------------------

                // 形式変換前csv データを保存
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    // Intermediate copies go to a "proc" folder next to the running assembly, not
                    // beside the input or the output.
                    string saveInputToCsvDirPah = Path.Combine(
                                             Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");

                    // For input "a.xml" the name is "a.xml_", then the current time in
                    // yyyyMMdd_HHmmss_fffffff form, then ".tmp". The seven fractional-second
                    // digits make name clashes between runs on the same input unlikely.
                    string fileName = Path.GetFileName(inputFilePath) +
                                     "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff") + ".tmp";

                    // The copy holds the rows before translation, so it is written with the
                    // from-CSV format definition, unlike the final output.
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
                // The schema error text is logged here because the rethrown TranslatorException
                // carries only the SchemaError type.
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
            // CSV-side failures are reported with CsvExceptionType codes rather than the
            // XmlExceptionType codes used by DoXmlToCsv.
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
                // The input is parsed with the to-CSV format definition, the same layout that
                // DoXmlToCsv writes its output in.
                CsvReader cr = new CsvReader(inputFilePath,
                                        loader.GetToCsvFormatDefinitionConfigTable());

                string[][] result = cr.Item;

                // The same Csv2CsvTranslator.Translate used by DoXmlToCsv runs on the read rows
                // before they are turned into a document.
                string[][] translateCsv = Csv2CsvTranslator.Translate(loader, result);

                // 形式変換後csv データを保存
                if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag)
                {
                    string saveInputToCsvDirPah = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");

                    string fileName = Path.GetFileName(inputFilePath) +
                                     "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff") + ".tmp";

                    // Unlike DoXmlToCsv, the copy here is taken after translation and written with
                    // the to-CSV format definition.
                    Save(Path.Combine(saveInputToCsvDirPah, fileName), translateCsv,
                        loader.GetToCsvFormatDefinitionConfigTable());
                }
                
                // Namespace prefixes for serialization are chosen from the message type resolved
                // from BmsMsgTypeCode.
                XmlSerializerNamespaces xsn = SchemaUtility.
                                                GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());

                // The document is serialized to a work file first; outputFilePath is written only
                // by the post-processor.
                string saveDirPath = CommonProcs.GetWorkFilePath();

                CommonProcs.objectToXml(ConListOfShipmentNotificationCsvToGc.CreateGC(translateCsv),
                    typeof(StandardBusinessDocument), saveDirPath, xsn);

                // The post-processor is given the work file, the output path and the schema
                // definition named by BmsShcemaLocation, the same one DoXmlToCsv prepares against.
                SchemaUtility.ExecPostprocessor(saveDirPath, outputFilePath,
                                                SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));

            }
            catch (SchemaFormatException e)
            {
                CommonProcs.putLog(e.Message);
                throw new TranslatorException(
                                                    CsvExceptionType.SchemaError);
            }
        }

        #endregion
    }
}
