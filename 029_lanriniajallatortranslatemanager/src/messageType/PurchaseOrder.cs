/*
 * Converts one business message type between XML and CSV in either direction, using the
 * PurListOfOrder converter pair and the gc StandardBusinessDocument type. Each method requires an
 * existing input and an absent output. It then chains schema validation, mapping and a
 * Csv2CsvTranslator pass, all configured by one ConfigLoader. When the loader's flag asks for it,
 * a timestamped intermediate CSV is saved under a proc folder beside the executing assembly.
 * Schema failures are logged and rethrown as TranslatorException.
 */
using System;
using System.IO;
using System.Reflection;
using System.Runtime.InteropServices;

using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using lanrinia.jallator.translate.core.config;

using gc = lanrinia.jallator.translate.common.department.v1_0.gc.purchase_order;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>納品注文を処理するクラスです。</summary>
	public class PurchaseOrder : BaseBmsMessage
	{
		/*
		 * メソッドの実装.
		 */
		/// <summary>XML ファイルを CSV ファイルへ変換する処理を実行します。</summary>
		/// <param name='loader'>変換ツールの定義情報を扱うインスタンス。</param>
		/// <param name='inputFilePath'>入力元のファイルパス。</param>
		/// <param name='outputFilePath'>変換後の出力ファイルパス。</param>
		public override void DoXmlToCsv(ConfigLoader loader, string inputFilePath, string outputFilePath)
		{
			// The input is checked before the output, so a missing input is reported as
			// FileNotFound even when the output also exists.
			if ( !File.Exists(inputFilePath) ) {
				throw new TranslatorException(XmlExceptionType.FileNotFound);
			}
			// An existing output is refused rather than overwritten; both checks sit outside the
			// try, so these exceptions are not converted below.
			if ( File.Exists(outputFilePath) ) {
				throw new TranslatorException(XmlExceptionType.FileNotStored);
			}

			// Only SchemaFormatException is handled here; failures from mapping, translation or
			// saving leave the method unchanged.
			try {
				// 汎用スキーマによる入力ファイルのスキーマ評価を行います。
				// ( XML形式であるか等、入力ファイルのチェックを行います。)
				SchemaUtility.ExecPreparation(inputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));

				// GCオブジェクトの要素へ、XML ファイルの情報を格納します。
				gc.StandardBusinessDocument sbd = (gc.StandardBusinessDocument)CommonProcs.xmlToObject(inputFilePath, typeof(gc.StandardBusinessDocument));

				// GCオブジェクトの情報から、CSV の情報を作成します。
				string[][] csv = PurListOfOrderGcToCsv.CreateCSV(sbd);
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 連携形式の変換正常時に、中間ファイルの出力を行います。
					var intermediateFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location),"proc");
					// For example, order.xml becomes order.xml_ followed by 8 date digits, 6 time
					// digits and 7 sub-second digits, then .tmp, so repeated runs on one input get
					// separate names.
					var intermediate = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
					// Uses the From format table because this copy holds the mapped rows before
					// Csv2CsvTranslator changes them.
					Save(Path.Combine(intermediateFilePath, intermediate), csv, loader.GetFromCsvFormatDefinitionConfigTable());
				}
				// The final output is the translated CSV written with the To table, which is the
				// same table the CSV-to-XML direction reads input with.
				Save(outputFilePath, Csv2CsvTranslator.Translate(loader, csv), loader.GetToCsvFormatDefinitionConfigTable());
			} catch ( SchemaFormatException e ) {
				// The message is logged here because the new TranslatorException receives only the
				// error type, not e.
				CommonProcs.putLog(e.Message);
				// 文書インスタンス("XML")のスキーマエラー
				throw new TranslatorException(XmlExceptionType.SchemaError);
			}
		}

		/// <summary>CSV ファイルを XML ファイルへ変換する処理を実行します。</summary>
		/// <param name='loader'>変換ツールの定義情報を扱うインスタンス。</param>
		/// <param name='inputFilePath'>入力元のファイルパス。</param>
		/// <param name='outputFilePath'>変換後の出力ファイルパス。</param>
		public override void DoCsvToXml(ConfigLoader loader, string inputFilePath, string outputFilePath)
		{
			if ( !File.Exists(inputFilePath) ) {
				throw new TranslatorException(CsvExceptionType.FileNotFound);
			}
			if ( File.Exists(outputFilePath) ) {
				throw new TranslatorException(CsvExceptionType.FileNotStored);
			}
			try {
				// csvReader オブジェクトを作成します。
				var cr = new CsvReader(inputFilePath, loader.GetToCsvFormatDefinitionConfigTable());
				var csv = cr.Item;

				// 入力元の CSV ファイルから、中間のCSV の情報へ変換します。
				var csv2csv = Csv2CsvTranslator.Translate(loader, csv);

				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 連携形式の変換正常時に、中間ファイルの出力を行います。
					var intermediateFilePath = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location),"proc");
					var intermediate = string.Format("{0}_{1}.tmp", Path.GetFileName(inputFilePath), DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff"));
					// Unlike the XML direction, this copy holds the already translated rows and is
					// saved with the To table.
					Save(Path.Combine(intermediateFilePath, intermediate), csv2csv, loader.GetToCsvFormatDefinitionConfigTable());
				}

				// データ変換後のマークアップを決定するネームスペースを生成
				System.Xml.Serialization.XmlSerializerNamespaces ns = SchemaUtility.GetNamespaces(this.GetBmsMessageType(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode).ToString());
				// 作業ファイルは出力対象ファイルと同一の場合、上書き保存処理が実行されるため、一時ファイルを使用する
				var workFilePath = CommonProcs.GetWorkFilePath();
				// GCオブジェクトの情報を、作業ファイルへ XML として出力します。
				CommonProcs.objectToXml(PurListOfOrderCsvToGc.CreateGC(csv2csv), typeof(gc.StandardBusinessDocument), workFilePath, ns);
				// スキーマバリデートを実行
				SchemaUtility.ExecPostprocessor(workFilePath, outputFilePath, SchemaUtility.GetSchemaDefinition(loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation));
			} catch ( SchemaFormatException e ) {
				CommonProcs.putLog(e.Message);
				// 文書インスタンス("XML")のスキーマエラー
				throw new TranslatorException(CsvExceptionType.SchemaError);
			}
		}
	}
}
