/*
 * Converts consignment order messages in both directions between BMS XML and a configured CSV
 * layout, passing through an intermediate row table. XML-to-CSV prepares and deserializes the XML,
 * flattens it into rows, then maps those rows to the output layout. CSV-to-XML reads and maps the
 * CSV, builds the document object, and writes it through a work file and a schema post-processor.
 * Both refuse a missing input or an existing output, and turn schema failures into the matching
 * XML or CSV schema code; other exceptions pass up to the caller.
 */
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 相談注文書メッセ－ジを表わします。
	/// </summary>
	public class ConsignmentOrder : BaseBmsMessage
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
			// Existing output is never overwritten: this check fails before any work, using the
			// XML error set's not-stored code.
			if (File.Exists(outputFilePath) == true)
			{
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.XmlExceptionType.FileNotStored);
			}

			// Preparation runs on the input file with the schema definition named in the config's
			// schema location, and it must finish before deserialization reads the same file.
			try
			{
				// Xmlの前処理を実行します。
				SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
				// XmlファイルからGSから生成されたクラスオブジェクトにデシリアライズ
				StandardBusinessDocument inputobj = (StandardBusinessDocument)CommonProcs.xmlToObject(inputFilePath, typeof(StandardBusinessDocument));
				// 変換1
				// 相談注文書GCをCSV形式に変換
				string[][] midcsv = ConListOfOrderGcToCsv.CreateCSV(inputobj);
				// 中間ファイルを作成
				if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag == true)
				{
					// 中間ファイルのファイル名を生成し、ファイルパスにファイル名を付けて指定
					String midFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
					// The name is the input file name plus a timestamp down to ten-millionths of a
					// second, e.g. order.xml becomes order.xml_<yyyyMMdd_HHmmss_fffffff>.tmp,
					// placed in a proc folder beside the running assembly.
					String midFileName = String.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
					// These rows are still in the source layout, so they are saved with the
					// from-CSV table, while the final output below uses the to-CSV table.
					Save(Path.Combine(midFilePath, midFileName), midcsv, loader.GetFromCsvFormatDefinitionConfigTable());
				}
				// 変換2
				// 相談注文書CSVを出力CSV形式に変換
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
				// The input is parsed with the to-CSV table, the same table the XML direction
				// writes its output with, so that table describes the external CSV both ways.
				string[][] inputObj = reader.Item;
				// 変換1
				// 入力CSVを中間ファイルCSV形式に変換
				string[][] result = Csv2CsvTranslator.Translate(loader, inputObj);
				// 中間ファイルを作成
				if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag == true)
				{
					// 中間ファイルのファイル名を生成し、ファイルパスにファイル名を付けて指定
					String midFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
					// Only the date is used here, so two inputs with the same file name on one day
					// get the same intermediate name.
					String midFileName = String.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd"));
					Save(Path.Combine(midFilePath, midFileName), result, loader.GetToCsvFormatDefinitionConfigTable());
				}
                // 変換2
				// 中間ファイルCSVを相談注文書XMLに変換
				XmlSerializerNamespaces namespaces = SchemaUtility.GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
				// WorkFile Save
				String xmlTempPath = CommonProcs.GetWorkFilePath();
				// The serializer writes to a work file, not the output path. The output path is
				// written only by the post-processor call that follows.
				CommonProcs.objectToXml((object)ConListOfOrderCsvToGc.CreateGC(result), typeof(StandardBusinessDocument), xmlTempPath, namespaces);

				// 変換3
				// ファイル後処理を実行します。
				SchemaUtility.ExecPostprocessor(xmlTempPath, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
			}
			catch (SchemaFormatException e)
			{
				// 解析エラーはCsvファイルインポートエラーに該当
				CommonProcs.putLog(e.Message);
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.CsvExceptionType.SchemaError);
			}
		}
	}
}
