/*
 * Converts the sales-data report item message between BMS XML and the DPS internal CSV form in
 * both directions. The XML-to-CSV path prepares the input against the schema definition,
 * deserializes it, turns it into rows with CreateCSV and maps those rows through
 * Csv2CsvTranslator. The CSV-to-XML path reads rows, maps them, builds a StandardBusinessDocument
 * with CreateGC and writes it to a work file, which ExecPostprocessor then turns into the output.
 * An optional intermediate file records the rows along the way.
 */
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.common.department.v1_0.@enum;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using CommonSchema = lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_salesdatareportitem;
using Xml2Csv = lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0;
using Csv2Xml = lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0;
using System;
using System.IO;
using System.Reflection;
using System.Xml.Serialization;

namespace lanrinia.jallator.translate.manager.messageType
{
	/// <summary>
	/// 売上データ報告要求のBMS変換マネージャ
	/// </summary>
	public class DepartmentStoreSalesDataReportItem : BaseBmsMessage
	{
		
		/// <summary>
		/// BMSメッセージからDPS内部共通形式に変換するマネージャ
		/// </summary>
		/// <param name="loader">コンフィグローダ</param>
		/// <param name="inputFilePath">変換処理のインプットファイルパス</param>
		/// <param name="outputFilePath">変換処理のアウトプットファイルパス</param>
		/// <value>なし</value>
		public override void DoXmlToCsv( ConfigLoader loader, string inputFilePath, string outputFilePath ) {

			// These file checks throw before any work starts and are not caught by this method.
			if ( !File.Exists( inputFilePath ) ) { // ファイルがない？
				// ファイルなしの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotFound );
			}
			// Refusing an existing output keeps earlier results from being overwritten.
			if ( File.Exists( outputFilePath ) ) { // ファイルがある？
				// ファイルありの場合はエラー
				throw new TranslatorException( XmlExceptionType.FileNotStored );
			}
			
			// Only SchemaFormatException is handled below; any other exception from these steps
			// reaches the caller unchanged.
			try {
				
				SchemaUtility.ExecPreparation(
					inputFilePath, 
					SchemaUtility.GetSchemaDefinition( loader.GetTranslateFormatDefinitionTable().BmsShcemaLocation ) // スキーマ設定ファイルパス
				);
				
				var udc = (CommonSchema::StandardBusinessDocument)CommonProcs.xmlToObject( inputFilePath, typeof( CommonSchema::StandardBusinessDocument ) );
				// Each inner array is one row. The untranslated rows feed both the optional
				// intermediate file and Translate.
				string[][] beds = Xml2Csv::DpsListOfSalesDataReportItemGcToCsv.CreateCSV( udc );
				
				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					// The name is the input's file name plus a timestamp down to seven
					// fractional-second digits, so a sales.xml input gives sales.xml_ followed by
					// that stamp and .tmp.
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					Save( Path.Combine( beginFilePath, beginFileName ), beds, loader.GetFromCsvFormatDefinitionConfigTable() );
				}
				
				// DPS内部共通形式に変換後のファイルを生成
				Save( outputFilePath, Csv2CsvTranslator.Translate( loader, beds ), loader.GetToCsvFormatDefinitionConfigTable() );
				
			} catch ( SchemaFormatException e ) {
				// The message text is logged because the rethrown TranslatorException holds only
				// the SchemaError type.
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
				
				// The CSV is read with the ToCsv table, the layout DoXmlToCsv produces.
				var reader = new Csv2Xml::CsvReader( inputFilePath, loader.GetToCsvFormatDefinitionConfigTable() );
				string[][] beds = reader.Item;
				string[][] csvArray = Csv2CsvTranslator.Translate( loader, beds );

				// 中間ファイル保存の指定がある場合
				if ( loader.GetTranslateFormatDefinitionTable().IntermediateFileSaveFlag ) {
					// 生成ソースを保存する
					string beginFilePath = System.IO.Path.Combine( System.IO.Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location ), "proc" );
					string beginFileName = string.Format( "{0}_{1}.tmp", Path.GetFileName( inputFilePath ), DateTime.Now.ToString( "yyyyMMdd_HHmmss_fffffff" ) );
					// Here the saved rows are already translated, whereas DoXmlToCsv saves them
					// before Translate.
					Save( Path.Combine( beginFilePath, beginFileName ), csvArray, loader.GetToCsvFormatDefinitionConfigTable() );
				}
				
				// スキーマヘッダ情報取得
				XmlSerializerNamespaces xns = SchemaUtility.GetNamespaces( GetBmsMessageType( loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode ).ToString() );
				
				// 作業用ファイルパスの取得
				string outputTempFilePath = CommonProcs.GetWorkFilePath();
				
				// XML変換処理
				CommonProcs.objectToXml(
					Csv2Xml::DpsListOfSalesDataReportItemCsvToGc.CreateGC( csvArray ), typeof( CommonSchema::StandardBusinessDocument ),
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
				// The caller gets CsvExceptionType.SchemaError here, not the XmlExceptionType used
				// in DoXmlToCsv.
				CommonProcs.putLog( e.Message );
				throw new TranslatorException( CsvExceptionType.SchemaError );
			}
		}
		
	}
}
