/*
 * Translates the sales-data receipt message between BMS XML and the DPS internal CSV form. Going
 * from XML, the input is prepared with the configured schema definition, deserialized to
 * StandardBusinessDocument, flattened by CreateCSV and remapped by Csv2CsvTranslator. Going from
 * CSV, the rows are read, remapped, rebuilt by CreateGC and serialized to a work file that
 * ExecPostprocessor turns into the output. In both directions a SchemaFormatException is logged
 * and replaced by a TranslatorException of the SchemaError type.
 */
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using CommonSchema = lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_salesdatareportreceipt;
using Xml2Csv = lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using Csv2Xml = lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 売上データ確認おのBMS変換マネージャ
	/// </summary>
	public class DepartmentStoreSalesDataReportReceipt : BaseBmsMessage
	{
		
		/// <summary>
		/// BMSメッセージからDPS内部共通形式に変換するマネージャ
		/// </summary>
		/// <param name="loader">コンフィグローダ</param>
		/// <param name="inputFilePath">変換処理のインプットファイルパス</param>
		/// <param name="outputFilePath">変換処理のアウトプットファイルパス</param>
		/// <value>なし</value>
		public override void DoXmlToCsv( ConfigLoader loader, string inputFilePath, string outputFilePath ) {

			// Raised outside the try block, so it is not logged by the handler below.
			if ( !File.Exists( inputFilePath ) ) { // ファイルがない？
				// ファイルなしの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotFound );
			}
			// The output must not exist yet; a leftover file from an earlier run makes this
			// conversion fail.
			if ( File.Exists( outputFilePath ) ) { // ファイルがある？
				// ファイルありの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotStored );
			}
			
			try {
				
				SchemaUtility.ExecPreparation(
					inputFilePath, 
					SchemaUtility.GetSchemaDefinition( loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation ) // スキーマ設定ファイルパス
				);
				
				// The cast matches the type passed in, the receipt schema's
				// StandardBusinessDocument, so both must change together.
				var udc = (CommonSchema::StandardBusinessDocument)CommonProcs.xmlToObject( inputFilePath, typeof( CommonSchema::StandardBusinessDocument ) );
				string[][] beds = Xml2Csv::DpsListOfSalesDataReportReceiptGcToCsv.CreateCSV( udc );
				
				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					// The output directory is a proc folder beside the running assembly. The name
					// is the input's file name, an underscore, a timestamp to seven
					// fractional-second digits and .tmp.
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					// The rows are saved with the FromCsv table here because Translate has not yet
					// run on them.
					Save( Path.Combine( beginFilePath, beginFileName ), beds, loader.GetFromCsvFormatDefinitionConfigTable() );
				}
				
				// DPS内部共通形式に変換後のファイルを生成
				Save( outputFilePath, Csv2CsvTranslator.Translate( loader, beds ), loader.GetToCsvFormatDefinitionConfigTable() );
				
			} catch ( SchemaFormatException e ) {
				// Only e.Message survives; the original exception is not attached to the one
				// thrown.
				CommonProcs.putLog( e.Message );
				throw new TranslatorException( XmlExceptionType.SchemaError );
			}
		}
		
		/// <summary>
		/// DPS内部共通形式からBMSメッセージに変換するマネージャ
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
				
				// The ToCsv table is used for reading, matching the format DoXmlToCsv writes.
				var reader = new Csv2Xml::CsvReader( inputFilePath, loader.GetToCsvFormatDefinitionConfigTable() );
				string[][] beds = reader.Item;
				// The translated rows go both to the optional intermediate file and to CreateGC.
				string[][] csvArray = Csv2CsvTranslator.Translate( loader, beds );

				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					Save( Path.Combine( beginFilePath, beginFileName ), csvArray, loader.GetToCsvFormatDefinitionConfigTable() );
				}
				
				// スキーマヘッダ情報取得
				XmlSerializerNamespaces xns = SchemaUtility.GetNamespaces( GetBmsMessageType( loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode ).ToString() );
				
				// 作業用ファイルパスの取得
				string outputTempFilePath = CommonProcs.GetWorkFilePath();
				
				// XML変換処理
				CommonProcs.objectToXml(
					Csv2Xml::DpsListOfSalesDataReportReceiptCsvToGc.CreateGC( csvArray ), typeof( CommonSchema::StandardBusinessDocument ),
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
				CommonProcs.putLog( e.Message );
				// Any SchemaFormatException from reading, serializing or postprocessing ends here
				// as CsvExceptionType.SchemaError.
				throw new TranslatorException( CsvExceptionType.SchemaError );
			}
		}
		
	}
}
