/*
 * Converts the inventory-and-forecast message between its BMS XML form and the DPS internal CSV
 * form, using settings from the ConfigLoader. DoXmlToCsv prepares the XML, deserializes it into
 * this schema's StandardBusinessDocument, flattens it to rows with CreateCSV and maps them with
 * Csv2CsvTranslator. DoCsvToXml goes the other way: it reads CSV rows, maps them, builds the
 * document with CreateGC, serializes it to a work file and postprocesses that file into the
 * output. Both methods refuse a missing input or an existing output.
 */
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using CommonSchema = lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryandforecastreport;
using Xml2Csv = lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using Csv2Xml = lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 在庫予定データのBMS変換マネージャ
	/// </summary>
	public class DepartmentStoreInventoryAndForecastReport : BaseBmsMessage
	{
		
		/// <summary>
		/// BMSメッセージからDPS内部共通形式に変換するマネージャ
		/// </summary>
		/// <param name="loader">コンフィグローダ</param>
		/// <param name="inputFilePath">変換処理のインプットファイルパス</param>
		/// <param name="outputFilePath">変換処理のアウトプットファイルパス</param>
		/// <value>なし</value>
		public override void DoXmlToCsv( ConfigLoader loader, string inputFilePath, string outputFilePath ) {

			// This check sits outside the try block, so its exception reaches the caller as is and
			// does not go through the schema handler below.
			if ( !File.Exists( inputFilePath ) ) { // ファイルがない？
				// ファイルなしの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotFound );
			}
			// An existing output is refused, so a run never overwrites an earlier result.
			if ( File.Exists( outputFilePath ) ) { // ファイルがある？
				// ファイルありの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotStored );
			}
			
			try {
				
				SchemaUtility.ExecPreparation(
					inputFilePath, 
					SchemaUtility.GetSchemaDefinition( loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation ) // スキーマ設定ファイルパス
				);
				
				// Deserialization runs after ExecPreparation has been given the same input path,
				// so these two calls keep this order.
				var udc = (CommonSchema::StandardBusinessDocument)CommonProcs.xmlToObject( inputFilePath, typeof( CommonSchema::StandardBusinessDocument ) );
				string[][] beds = Xml2Csv::DpsListOfInventoryAndForecastReportGcToCsv.CreateCSV( udc );
				
				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					// For an input named order.xml this gives order.xml_, then the date, the time
					// and seven fractional-second digits, then .tmp. Names differ unless two runs
					// fall in the same 100-nanosecond tick.
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					// These are the rows before translation, written with the FromCsv table. The
					// output file below gets the translated rows, written with the ToCsv table.
					Save( Path.Combine( beginFilePath, beginFileName ), beds, loader.GetFromCsvFormatDefinitionConfigTable() );
				}
				
				// DPS内部共通形式に変換後のファイルを生成
				Save( outputFilePath, Csv2CsvTranslator.Translate( loader, beds ), loader.GetToCsvFormatDefinitionConfigTable() );
				
			} catch ( SchemaFormatException e ) {
				// Only the message is logged. The new exception carries SchemaError, not the
				// original exception, and exceptions of any other type pass through uncaught.
				CommonProcs.putLog( e.Message );
				throw new TranslatorException( XmlExceptionType.SchemaError );
			}
		}
		
		/// <summary>
		/// DPS内部共通形式からBMSメッセージに変換する
		/// </summary>
		/// <param name="loader">コンフィグローダ</param>
		/// <param name="inputFilePath">変換処理のインプットファイルパス</param>
		/// <param name="outputFilePath">変換処理のアウトプットファイルパス</param>
		/// <value>なし</value>
		public override void DoCsvToXml( ConfigLoader loader, string inputFilePath, string outputFilePath ) {

			if ( !File.Exists( inputFilePath ) ) { // ファイルがない？
				// ファイルなしの場合はエラー
				throw new TranslatorException( CsvExceptionType.FileNotFound );
			}
			if ( File.Exists( outputFilePath ) ) { // ファイルがある？
				// ファイルありの場合はエラー
				throw new TranslatorException( CsvExceptionType.FileNotStored );
			}
			
			try {
				
				// Reading uses the ToCsv table, the same one DoXmlToCsv writes its output with, so
				// this direction starts from the DPS internal format.
				var reader = new Csv2Xml::CsvReader( inputFilePath, loader.GetToCsvFormatDefinitionConfigTable() );
				string[][] beds = reader.Item;
				string[][] csvArray = Csv2CsvTranslator.Translate( loader, beds );

				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					// Unlike DoXmlToCsv, the intermediate file here holds the rows after
					// Translate.
					Save( Path.Combine( beginFilePath, beginFileName ), csvArray, loader.GetToCsvFormatDefinitionConfigTable() );
				}
				
				// スキーマヘッダ情報取得
				XmlSerializerNamespaces xns = SchemaUtility.GetNamespaces( GetBmsMessageType( loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode ).ToString() );
				
				// 作業用ファイルパスの取得
				string outputTempFilePath = CommonProcs.GetWorkFilePath();
				
				// XML変換処理
				CommonProcs.objectToXml(
					Csv2Xml::DpsListOfInventoryAndForecastReportCsvToGc.CreateGC( csvArray ), typeof( CommonSchema::StandardBusinessDocument ),
					outputTempFilePath,
					xns
				);
				
				// スキーマ整形
				SchemaUtility.ExecPostprocessor(
					outputTempFilePath,
					outputFilePath,
					SchemaUtility.GetSchemaDefinition( loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation )
				);
				
			} catch ( SchemaFormatException e ) {
				// Whichever step in the try block raised it, the caller sees only
				// CsvExceptionType.SchemaError, and the detail is left in the log.
				CommonProcs.putLog( e.Message );
				throw new TranslatorException( CsvExceptionType.SchemaError );
			}
		}
		
	}
}
