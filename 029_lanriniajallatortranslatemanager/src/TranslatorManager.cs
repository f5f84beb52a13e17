/*
 * Runs one message conversion per call. It loads the communication settings file, picks the
 * message class for the configured message type, and calls that class's XML-to-CSV or CSV-to-XML
 * method according to the configured format type. The constructor fills the shared config and
 * schema paths before any conversion runs. Every outcome, success or failure, is reported through
 * a result object owned by the instance rather than through a thrown exception.
 */
using System;
using System.IO;
using lanrinia.jallator.translate.common.department.v1_0.utility;
using lanrinia.jallator.translate.common.exception;
using lanrinia.jallator.translate.core.config;
using lanrinia.jallator.translate.core.config.@enum;
using lanrinia.jallator.translate.core.csv2csv;
using lanrinia.jallator.translate.manager.messageType;

namespace lanrinia.jallator.translate.manager
{
	/// <summary>
	/// メッセ－ジ変換環境間の通信を管理を提供します。
	/// </summary>
	public class TranslatorManager
	{
		#region プロパティ

		/// <summary>
		/// 通信管理設定ファイルパスを取得または、設定します。
		/// </summary>
		public string ConfigFilePath { get; private set; }

		#endregion

		#region フィールド

		/// <summary>
		/// Translator結果を保持します。
		/// </summary>
		private TranslatorResultInfo result_ = new TranslatorResultInfo();

		#endregion

		#region コンストラクタ

		/// <summary>
		/// TranslatorManagerクラスの新しいインスタンスを初期化します。
		/// </summary>
		/// <param name="configFilePath">通信管理設定ファイルパス</param>
		public TranslatorManager(string configFilePath)
		{
			this.ConfigFilePath = configFilePath;

			// パス情報等初期化
			if (string.IsNullOrEmpty(ConstantValue.ConfigPath))
			{
				// ConstantValue paths are process-wide and set only while empty, so the first
				// manager created decides them. Both become the config file's directory plus three
				// parent steps, and Path.Combine does not resolve them: a file in a\b\c\d gives
				// a\b\c\d\../../.., which the file system reads as a.
				ConstantValue.ConfigPath = Path.Combine(Path.GetDirectoryName(configFilePath), @"../../..");
			}
			// Checked on its own, so a schema path set beforehand is kept even when the config
			// path is filled here.
			if (string.IsNullOrEmpty(ConstantValue.SchemaPath))
			{
				ConstantValue.SchemaPath = Path.Combine(Path.GetDirectoryName(configFilePath), @"../../..");
			}
		}

		#endregion

		#region 公開メソッド

		/// <summary>
		/// 指定された指定情報よりメッセージ変換を行います。
		/// </summary>
		/// <param name="translateId">変換設定ファイルID</param>
		/// <param name="inputFilePath">入力ファイルパス</param>
		/// <param name="outputFilePath">出力ファイルパス</param>
		/// <returns>TranslatorResultInfo</returns>
		public TranslatorResultInfo Translate(int translateId, string inputFilePath, string outputFilePath)
		{
			// Every failure below, including the plain exceptions for unsupported types, is caught
			// and turned into a return code, so callers must inspect ReturnCode.
			try
			{
				// 入出力ディレクトリ生成
				if (!string.IsNullOrEmpty(Path.GetDirectoryName(inputFilePath)) && !Directory.Exists(Path.GetDirectoryName(inputFilePath)))
				{
					// Only the folder is created. The input file itself must already exist or the
					// message class rejects it as not found. A bare file name has an empty
					// directory part and skips this step.
					Directory.CreateDirectory(Path.GetDirectoryName(inputFilePath));
				}
				if (!string.IsNullOrEmpty(Path.GetDirectoryName(outputFilePath)) && !Directory.Exists(Path.GetDirectoryName(outputFilePath)))
				{
					// The output file itself must not exist yet, because the message classes
					// refuse to overwrite it, so only its folder is prepared here.
					Directory.CreateDirectory(Path.GetDirectoryName(outputFilePath));
				}
				// 通信管理設定ファイルをロードし、変換設定ファイルIDより変換設定ファイルと
				// メッセ－ジ種別を取得
				ConfigLoader loader = new ConfigLoader(TranslatorConfig.Load(this.ConfigFilePath), translateId);
				// 変換処理：メッセ－ジ種別毎の結合機能を起動して結合を行ないます。
				BaseBmsMessage bmsMessage = GetBmsMessage(loader.GetTranslateFormatDefinitionTable().BmsMsgTypeCode);
				// Translator結果を設定
				switch (loader.GetTranslateFormatDefinitionTable().TypeCode)
				{
					// Xml2Csv
					case TranslateFormatDefinitionTypeCode.Xml2Csv:
						// The settings file is read again on each call. The message class is
						// chosen before this switch, so an unsupported message type is reported
						// ahead of an unsupported format type.
						bmsMessage.DoXmlToCsv(loader, inputFilePath, outputFilePath);
						break;
					// Csv2Xml
					case TranslateFormatDefinitionTypeCode.Csv2Xml:
						bmsMessage.DoCsvToXml(loader, inputFilePath, outputFilePath);
						break;
					// 未対応
					default:
						// A plain Exception lands in the general catch, so the caller gets only
						// the other-error code and this text reaches only the log.
						throw new Exception("TranslatorConfigError：現在この変換フォーマット定義タイプコードには対応していません。");
				}

				// Translator結果を設定
				result_.ReturnCode = 0;
				result_.ErrorMessage = string.Empty;

				return result_;
			}
			catch (TranslatorException ex)
			{
				// TranslatorException carries its own numeric code in Value, and that code becomes
				// the return code.
				CommonProcs.putLog(ex.Message);

				// 変換時エラーを返却
				result_.ReturnCode = ex.Value;
				result_.ErrorMessage = ex.Message;

				return result_;
			}
			catch (Exception ex)
			{
				CommonProcs.putLog(ex.Message);

				// その他エラーを返却
				result_.ReturnCode = lanrinia.jallator.translate.common.department.v1_0.@enum.OtherExceptionType.OtherError.Value;
				// Any other failure, such as an unsupported type or an I/O error, returns the
				// fixed other-error value with its name as the message.
				result_.ErrorMessage = lanrinia.jallator.translate.common.department.v1_0.@enum.OtherExceptionType.OtherError.ToString();

				return result_;
			}
		}

		#endregion

		#region 非公開メソッド

		/// <summary>
		/// BMSメッセ－ジ種を取得します。
		/// </summary>
		/// <param name="typeCode">BMSメッセ－ジ種別コード</param>
		/// <returns>BMSメッセ－ジ</returns>
		private BaseBmsMessage GetBmsMessage(BmsMessageTypeCode typeCode)
		{
			BaseBmsMessage bms;

			// Creates a new converter per call from the configured message type code. A new
			// message type needs a case here as well as its own BaseBmsMessage subclass.
			switch (typeCode)
			{
				// 取扱商品情報系
				case BmsMessageTypeCode.DepartmentStoreCatalogueItem:
					bms = new DepartmentStoreCatalogueItem();
					break;
				// 発注系
				case BmsMessageTypeCode.PurchaseReplenishmentProposal:
					bms = new PurchaseReplenishmentProposal();
					break;

				case BmsMessageTypeCode.PurchaseOrder:
					bms = new PurchaseOrder();
					break;

				case BmsMessageTypeCode.PurchaseShipmentNotification:
					bms = new PurchaseShipmentNotification();
					break;
				
				case BmsMessageTypeCode.PurchaseReceivingNotification:
					bms = new PurchaseReceivingNotification();
					break;

				// 委託商品系
				case BmsMessageTypeCode.ConsignmentReplenishmentProposal:
					bms = new ConsignmentReplenishmentProposal();
					break;

				case BmsMessageTypeCode.ConsignmentOrder:
					bms = new ConsignmentOrder();
					break;

				case BmsMessageTypeCode.ConsignmentShipmentNotification:
					bms = new ConsignmentShipmentNotification();
					break;

				case BmsMessageTypeCode.ConsignmentReceivingNotification:
					bms = new ConsignmentReceivingNotification();
					break;

				// 情報連携系
				case BmsMessageTypeCode.DepartmentStorePurchaseRecord:
					bms = new DepartmentStorePurchaseRecord();
					break;

				case BmsMessageTypeCode.DepartmentStorePayment:
					bms = new DepartmentStorePayment();
					break;

				case BmsMessageTypeCode.DepartmentStoreSalesDataReportReceipt:
					bms = new DepartmentStoreSalesDataReportReceipt();
					break;

				case BmsMessageTypeCode.DepartmentStoreInventoryReport:
					bms = new DepartmentStoreInventoryReport();
					break;

				case BmsMessageTypeCode.DepartmentStorePriceTag:
					bms = new DepartmentStorePriceTag();
					break;

				case BmsMessageTypeCode.DepartmentStoreInventoryAndForecastReport:
					bms = new DepartmentStoreInventoryAndForecastReport();
					break;

				case BmsMessageTypeCode.DepartmentStoreSalesDataReportItem:
					bms = new DepartmentStoreSalesDataReportItem();
					break;

				case BmsMessageTypeCode.PurchaseReturnNotification:
					bms = new PurchaseReturnNotification();
					break;

				case BmsMessageTypeCode.ConsignmentReturnNotification:
					bms = new ConsignmentReturnNotification();
					break;

				case BmsMessageTypeCode.DepartmentStoreInventoryReportTransfer:
					bms = new DepartmentStoreInventoryReportTransfer();
					break;
				
				default:
					throw new Exception("TranslatorConfigError：現在このメッセ－ジには対応していません。");
			}
			return bms;
		}

		#endregion
	}
}
