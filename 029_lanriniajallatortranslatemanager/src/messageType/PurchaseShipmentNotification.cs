/*
 * Converts purchase shipment notification messages between BMS XML and a configured CSV layout,
 * with an optional saved intermediate table. XML-to-CSV prepares the XML against its schema,
 * deserializes it, flattens it into rows, then maps and saves those rows. CSV-to-XML parses and
 * maps the CSV, rebuilds the document object, and hands the serialized work file to the schema
 * post-processor that writes the output. Missing input, existing output and schema failures each
 * become a coded exception for the caller.
 */
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 仕入出荷通知メッセ－ジを表わします。
	/// </summary>
	public class PurchaseShipmentNotification : BaseBmsMessage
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
			// An output path that already exists is rejected with the not-stored code before any
			// reading starts.
			if (File.Exists(outputFilePath) == true)
			{
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.XmlExceptionType.FileNotStored);
			}

			// Schema errors raised by preparation, deserialization or either save all share the
			// single catch below.
			try
			{
				// Xmlの前処理を実行します。
				SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
				// XmlファイルからGSから生成されたクラスオブジェクトにデシリアライズ
				StandardBusinessDocument inputobj = (StandardBusinessDocument)CommonProcs.xmlToObject(inputFilePath, typeof(StandardBusinessDocument));
				// 変換1
				// 仕入出荷通知GCをCSV形式に変換
				string[][] midcsv = PurListOfShipmentNotificationGcToCsv.CreateCSV(inputobj);
				// 中間ファイルを作成
				if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag == true)
				{
					// 中間ファイルのファイル名を生成し、ファイルパスにファイル名を付けて指定
					String midFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
					// The intermediate name is the input file name with a timestamp down to the
					// ten-millionth of a second, written to proc beside the running assembly.
					String midFileName = String.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
					// Written only when the config's intermediate-save flag is set, using the
					// from-CSV table because these rows are not yet mapped.
					Save(Path.Combine(midFilePath, midFileName), midcsv, loader.GetFromCsvFormatDefinitionConfigTable());
				}
				// 変換2
				// 仕入出荷通知CSVを出力CSV形式に変換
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
				// Parsing uses the to-CSV table, which is also the layout this class writes in the
				// XML direction.
				string[][] inputObj = reader.Item;
				// 変換1
				// 入力CSVを中間ファイルCSV形式に変換
                string[][] result = Csv2CsvTranslator.Translate(loader, inputObj);
				// 中間ファイルを作成
				if (loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag == true)
				{
                    // 中間ファイルのファイル名を生成し、ファイルパスにファイル名を付けて指定
										String midFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "proc");
										// The full timestamp keeps intermediate names distinct for
										// repeated runs on the same input file.
										String midFileName = String.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
										// The mapped rows are stored with the to-CSV table, unlike
										// the XML direction, which stores its intermediate rows
										// with the from-CSV table.
										Save(Path.Combine(midFilePath, midFileName), result, loader.GetToCsvFormatDefinitionConfigTable());
				}
				// 変換2
				// 中間ファイルCSVを仕入出荷通知XMLに変換
				XmlSerializerNamespaces namespaces = SchemaUtility.GetNamespaces(GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
				// WorkFile Save
				String xmlTempPath = CommonProcs.GetWorkFilePath();
				// Serialization goes to a work file path from CommonProcs; the output path is
				// written only by the post-processor call that follows.
				CommonProcs.objectToXml((object)PurListOfShipmentNotificationCsvToGc.CreateGC(result), typeof(StandardBusinessDocument), xmlTempPath, namespaces);
				// 変換3
				// ファイル後処理を実行します。
				SchemaUtility.ExecPostprocessor(xmlTempPath, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
			}
			catch (SchemaFormatException e)
			{
				// 解析エラーはCsvファイルインポートエラーに該当
				CommonProcs.putLog(e.Message);
				// Uses the CSV error set's schema code, matching the CSV input direction of this
				// method.
				throw new TranslatorException(lanrinia.jallator.translate.common.department.v1_0.@enum.CsvExceptionType.SchemaError);
			}
		}
	}
}
