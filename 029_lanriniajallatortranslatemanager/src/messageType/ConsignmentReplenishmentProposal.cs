/*
 * Converts consignment replenishment proposal messages between BMS XML and a configured CSV
 * layout. The XML direction prepares the input against its schema, deserializes it, flattens it
 * into rows, and maps them to the output CSV. The CSV direction parses and maps the rows, builds
 * the document object, serializes it to a work file, and lets the schema post-processor produce
 * the output. Both methods refuse a missing input or an existing output, and report schema
 * failures as the schema code of their direction.
 */
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_replenishmentproposal;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 相談発注依頼メッセ－ジを表わします。
	/// </summary>
	public class ConsignmentReplenishmentProposal : BaseBmsMessage
	{
		/// <summary>
		/// Xml2Csv変換を行ないます。
		/// </summary>
		/// <param name="inputFilePath">入力ファイルパス</param>
		/// <param name="outputFilePath">出力ファイルパス</param>
		public override void DoXmlToCsv(ConfigLoader loader, String inputFilePath, string outputFilePath)
		{
			// 入力項目チェック
			if (File.Exists(inputFilePath) == false)
			{
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.XmlExceptionType.FileNotFound);
			}
			// Refusing an existing output file keeps earlier results intact; the caller has to
			// remove or rename it before converting again.
			if (File.Exists(outputFilePath) == true)
			{
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.XmlExceptionType.FileNotStored);
			}

			// Only SchemaFormatException is translated into a code here. Any other failure inside
			// this block propagates unchanged to the caller.
			try
			{
				// Xmlの前処理を実行します。
				SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
				// XmlファイルからGSから生成されたクラスオブジェクトにデシリアライズ
				StandardBusinessDocument inputobj = (StandardBusinessDocument)CommonProcs.xmlToObject(inputFilePath, typeof(StandardBusinessDocument));
				// 変換1
				// 相談発注依頼GCをCSV形式に変換
				string[][] midcsv = ConListOfReplenishmentProposalGcToCsv.CreateCSV(inputobj);
				// 中間ファイルを作成
				if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag == true)
				{
					// 中間ファイルのファイル名を生成し、ファイルパスにファイル名を付けて指定
					String midFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
					// Combines the input file name with a timestamp at ten-millionth-second
					// precision, so repeated runs on the same input get distinct names in the proc
					// folder beside the assembly.
					String midFileName = String.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
					// Saved before the final mapping with the from-CSV table, since the rows still
					// follow the source layout. The step is skipped when the config's
					// intermediate-save flag is off.
					Save(Path.Combine(midFilePath, midFileName), midcsv, loader.GetFromCsvFormatDefinitionConfigTable());
				}
				// 変換2
				// 相談注文依頼CSVを出力CSV形式に変換
				Save(outputFilePath, Csv2CsvTranslator.Translate(loader, midcsv), loader.GetToCsvFormatDefinitionConfigTable());
			}
			catch (SchemaFormatException e)
			{
				// 解析エラーはCsvファイルインポートエラーに該当
				CommonProcs.putLog(e.Message);
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.XmlExceptionType.SchemaError);
			}
		}

		/// <summary>
		/// Csv2Xml変換を行ないます。
		/// </summary>
		/// <param name="inputFilePath">入力ファイルパス</param>
		/// <param name="outputFilePath">出力ファイルパス</param>
		public override void DoCsvToXml(ConfigLoader loader, String inputFilePath, string outputFilePath)
		{
			// 入力項目チェック
			if (File.Exists(inputFilePath) == false)
			{
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.CsvExceptionType.FileNotFound);
			}
			if (File.Exists(outputFilePath) == true)
			{
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.CsvExceptionType.FileNotStored);
			}

			try
			{
				// 変換前処理を行ないます。
				CsvReader reader = new CsvReader(inputFilePath, loader.GetToCsvFormatDefinitionConfigTable());
				// Rows come from the reader already split per the to-CSV table, and they are then
				// mapped to the intermediate layout.
				string[][] inputObj = reader.Item;
				// 変換1
				// 入力CSVを中間ファイルCSV形式に変換
                string[][] result = Csv2CsvTranslator.Translate(loader, inputObj);
				// 中間ファイルを作成
				if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag == true)
				{
                    // 中間ファイルのファイル名を生成し、ファイルパスにファイル名を付けて指定
										String midFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
										// Both directions of this message use the full timestamp,
										// so intermediate files for the same input do not share a
										// name.
										String midFileName = String.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
                    // Here the mapped rows are saved with the to-CSV table, the same table used to
                    // read the input.
                    Save(Path.Combine(midFilePath, midFileName), result, loader.GetToCsvFormatDefinitionConfigTable());
				}
                // 変換2
				// 中間ファイルCSVを相談発注依頼メッセ－ジXMLに変換
				XmlSerializerNamespaces namespaces = SchemaUtility.GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
				// WorkFile Save
				String xmlTempPath = CommonProcs.GetWorkFilePath();
				// The namespaces come from the message type code configured in the loader, so the
				// serialized document's prefixes follow the configuration, not this class.
				CommonProcs.objectToXml((object)ConListOfReplenishmentProposalCsvToGc.CreateGC(result), typeof(StandardBusinessDocument), xmlTempPath, namespaces);

				// 変換3
				// ファイル後処理を実行します。
				SchemaUtility.ExecPostprocessor(xmlTempPath, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
			}
			catch (SchemaFormatException e)
			{
				// 解析エラーはCsvファイルインポートエラーに該当
				CommonProcs.putLog(e.Message);
				// Same mapping as the XML direction, but it uses the CSV error set's schema code,
				// so callers can tell which direction failed.
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.CsvExceptionType.SchemaError);
			}
		}
	}
}
