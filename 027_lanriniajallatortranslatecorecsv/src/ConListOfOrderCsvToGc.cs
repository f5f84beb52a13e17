/*
 * Builds one StandardBusinessDocument for a consignment order out of CSV rows, each a string array
 * that needs at least 343 columns because index 342 is the highest one read. The header and
 * message envelope come from the first row only, through createHeader, which also resets the
 * thread-static result_. CreateGC then walks the rows in order and nests them three levels deep:
 * ListOfOrderType, then OrderType, then OrderLineItemType. It compares concatenated key strings
 * from consecutive rows to decide when a new list or order starts, and every row adds one line
 * item. Each child array grows by one element at a time through the Redim overloads.
 */
namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0{
    using System;
    using System.Text;
    using lanrinia.jallator.translate.common.department.v1_0;

	/// <summary>
	/// StandardBusinessDocumentクラスのインスタンスを一電文分返す。<br />
	/// 当クラスはCSV→Gcを扱う。<br />
	/// 
	/// 大分類をMMMメッセージと呼ぶ。（MM + 管理用通番の3桁）<br />
	/// Standard_Business_Documentをルートとし、<br />
	/// MMM001、MMM002、MMM003って感じ。<br />
	/// <br /><br />
	/// 中分類をMMメッセージと呼ぶ。（メッセージ識別番号 + 中分類内通番の4桁）
	/// MMM001_CON1001_001、MMM001_CON1001_002、MMM001_CON2002_001って感じ。
	/// <br /><br />
	/// 小分類をCMメッセージと呼ぶ。（メッセージ識別番号 + 識別番号の4桁）
	/// MMM001_CON1001_0000、MMM001_CON1001_0001、MMM001_CON1001_0002って感じ。
	/// </summary>
	public class ConListOfOrderCsvToGc
	{
		/// <summary>
		/// Kept per thread; createHeader replaces it at the start of each CreateGC, so conversions
		/// on different threads each build their own document.
		/// </summary>
		[ThreadStatic]
		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocument result_;

		/// <summary>
		/// Returns the same object that result_ holds, so a later CreateGC on the same thread
		/// replaces result_ but does not touch documents already returned. The Type that
		/// createHeader read from column 8 is overwritten with the fixed value Consignment_Order.
		/// An empty csvData throws IndexOutOfRangeException at the first access. Header columns
		/// 0–31 of rows after the first are never read.
		/// </summary>
		public static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocument CreateGC(string[][] csvData)
		{
			// 1行分取得
			string[] curLine = csvData[0];

			// ヘッダクラス / ルートの設定
			createHeader(curLine);

			// message / documentIdentification / type
			result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Consignment_Order";

			// MM： ListOfOrderType
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType tmpListOfOrder = createListOfOrderType(curLine);
			
			// 挿入
			result_.message.listOfOrder = Redim(result_.message.listOfOrder, tmpListOfOrder);

			// CM： OrderType
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType tmpOrderType = createOrderType(curLine);

			// 挿入
			tmpListOfOrder.order = Redim(tmpListOfOrder.order, tmpOrderType);

			// CM： OrderLineItemType
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType tmpOrderLineItem = createLineItemType(curLine);

			// 挿入
			tmpOrderType.lineItem = Redim(tmpOrderType.lineItem, tmpOrderLineItem);

			// 比較用。														
			string key_List = getKey_List(csvData[0]);
			// The keys of row 0 seed the comparison. For example, rows with (list, order) keys
			// L1/O1, L1/O1, L1/O2, L2/O3 give two lists: the first holds O1 with two line items
			// and O2 with one, and the second holds O3 with one line item.
			string key_Order = getKey_Order(csvData[0]);
			string key_lineItem = getKey_lineItem(csvData[0]);

			// データ数が1行分なら、これで終わり。
			if (1 == csvData.Length)
			{
				// A single row yields exactly one list, one order and one line item, all built
				// before this check.
				return result_;
			}

			// LM：SDH
			for (int i = 1; i < csvData.Length; i++)
			{
				// 1行分取得
				curLine = csvData[i];

				// 比較用
				string curLine_List = getKey_List(curLine);
				// getKey_Order begins with getKey_List, so whenever the list key changes the order
				// key changes too. A newly created list therefore always receives a new order in
				// the same pass and is never left with an empty order array. Grouping only merges
				// neighbouring rows: a key that comes back after a different key starts a new
				// group instead of joining the earlier one.
				string curLine_Order = getKey_Order(curLine);
				string curKey_lineItem = getKey_lineItem(curLine);

				// List
				// 新ルート
				if (!key_List.Equals(curLine_List))
				{
					// 新規ルート
					key_List = curLine_List;

					// NEW
					tmpListOfOrder = createListOfOrderType(curLine);

					// 挿入
					result_.message.listOfOrder = Redim(result_.message.listOfOrder, tmpListOfOrder);
				}


				// Order
				// 新ルート
				if (!key_Order.Equals(curLine_Order))
				{
					// 新規ルート
					key_Order = curLine_Order;

					// NEW
					tmpOrderType = createOrderType(curLine);

					// 挿入
					tmpListOfOrder.order = Redim(tmpListOfOrder.order, tmpOrderType);
				}

				// 行数追加
				tmpOrderLineItem = createLineItemType(curLine);

				// 挿入
				tmpOrderType.lineItem = Redim(tmpOrderType.lineItem, tmpOrderLineItem);
			}

			// Each row adds exactly one OrderLineItemType, so the total number of line items
			// across all orders equals csvData.Length. Each list or order takes its values from
			// the first row of its run; differing values in later rows of the same run are not
			// checked.
			return result_;
		}

		/// <summary>
		/// メッセージ識別番号ConListOfOrderに必要な情報を連結して返す。
		/// BMS標準の受発注に必要な情報を抜粋した。
		/// </summary>
		private static string getKey_List(string[] csvData)
		{
			// 卸先と受注者の情報がListメッセージの一意キー。

			StringBuilder sb = new StringBuilder();
			// Appends the buyer columns 52, 56 and 53 and the seller columns 44, 46 and 45 with no
			// separator. These are the same columns that createListOfOrderType copies into buyer
			// and seller, so every row merged into one list has identical values there, as
			// concatenated text.
			sb
				// 発注者、受注者
				.Append(csvData[52]) // 卸先（GLN）
				.Append(csvData[56]) // 卸先（コード）
				.Append(csvData[53]) // 卸先（名称）
				.Append(csvData[44]) // 受注者（GLN）
				.Append(csvData[46]) // 受注者（コード）
				.Append(csvData[45]) // 受注者（名称）
				;

			return sb.ToString();
		}

		/// <summary>
		/// MMメッセージ識別番号ConListOfOrderに必要な情報を連結して返す。
		/// BMS標準の受発注に必要な情報を抜粋した。
		/// </summary>
		private static string getKey_Order(string[] csvData)
		{
			// Starts from the list key, then appends the columns that createOrderType maps onto an
			// order, plus column 341. Two rows therefore fall into the same order only when the
			// list key and every one of these columns match as concatenated text.
			StringBuilder sb = new StringBuilder();
			sb
				.Append(getKey_List(csvData))

				// 発注情報ID
				.Append(csvData[130]) // 注文取引番号
				.Append(csvData[129]) // 集約対象注文番号
				.Append(csvData[132]) // 入庫取引番号
				.Append(csvData[123]) // 出荷取引番号

				// 取引条件情報
				.Append(csvData[75]) // 卸単価分類コード
				.Append(csvData[145]) // 前月カテゴリー番号
				.Append(csvData[79]) // 取引分類番号
				.Append(csvData[80]) // 取引分類略称

				.Append(csvData[285]) // 注文日
				.Append(csvData[287]) // 納品希望日
				.Append(csvData[292]) // 陳列希望日


				// 売り手センター情報
				.Append(csvData[109]) // 注文区分コード
				.Append(csvData[315]) // 注文備考

				// 売り手店舗情報
				.Append(csvData[47]) // 売り手店舗GLN
				.Append(csvData[50]) // 売り手店舗（コード）

				// バイヤー情報
				.Append(csvData[111]) // バイヤー区分コード
				.Append(csvData[72]) // バイヤー店舗コード
				.Append(csvData[73]) // バイヤー店舗名
				.Append(csvData[74]) // バイヤーフロア名

				// 物流備考
				.Append(csvData[95]) // 仕分パターン
				.Append(csvData[92]) // ASN指示区分コード
				.Append(csvData[96]) // 出荷輸送区分コード

				// 値札制御情報
				.Append(csvData[106]) // 添付区分コード
				.Append(csvData[107]) // 値札添付方法コード

				// 出荷先店舗情報
				.Append(csvData[68]) // 出荷先店舗（GLN）
				.Append(csvData[69]) // 出荷先店舗（名称）

				// 受取先店舗情報
				.Append(csvData[70]) // 受取先店舗（GLN）
				.Append(csvData[71]) // 受取先店舗（名称）

				// 出荷先情報
				.Append(csvData[51]) // 出荷先（GLN）
				.Append(csvData[335]) // 出荷先（コード）

				// 購入者連絡先情報
				.Append(csvData[311]) // 担当者コード
				.Append(csvData[312]) // 担当者名
				.Append(csvData[313]) // 電話番号
				.Append(csvData[314]) // 承認者コード

				// TOTAL
				.Append(csvData[251]) // TAX分類コード
				.Append(csvData[253]) // TAX率
				.Append(csvData[85]) // 検品制御区分コード

				.Append(csvData[236]) // 売価金額
				.Append(csvData[228]) // 経費金額
				.Append(csvData[241]) // 消費税金額

				.Append(csvData[257]) // 総数量

				.Append(csvData[341])

				;


			return sb.ToString();
		}


		/// <summary>
		/// MMMメッセージ識別番号ConListOfOrderに必要な情報を連結して返す。
		/// BMS標準の受発注に必要な情報を抜粋した。
		/// </summary>
		private static string getKey_lineItem(string[] csvData)
		{
			// Extends the order key with the columns that createLineItemType reads, plus column
			// 342. CreateGC computes this key for each row, but it does not decide whether a line
			// item is created, because every row gets one.
			StringBuilder sb = new StringBuilder();
			sb
				.Append(getKey_Order(csvData))

				// 取引アイテム番号
				.Append(csvData[117])	// 行カウント

				// 発注情報ID
				.Append(csvData[137])	// 注文行番号
				.Append(csvData[122])	// 入庫行番号
				.Append(csvData[133])	// 出荷行番号

				// 取引バイヤー情報
				.Append(csvData[149])	// バイヤー品コード
				.Append(csvData[178])	// バイヤー品サブコード
				.Append(csvData[148])	// 取引条件コード

				// 取引商品コード情報
				.Append(csvData[140])	// 商品コード
				.Append(csvData[142])	// 卸商品コード
				.Append(csvData[143])	// 卸商品サブコード

				.Append(csvData[154])	// ブランド名
				.Append(csvData[157])	// ブランド名

				// 同一商品規格情報 カラー
				.Append(csvData[161])	// カラー標準コード
				.Append(csvData[160])	// カラーメーカーコード
				.Append(csvData[162])	// カラー名称
				.Append(csvData[163])	// カラー名称（カタカナ）

				// 同一商品規格情報 サイズ
				.Append(csvData[165])	// サイズ標準コード
				.Append(csvData[164])	// サイズメーカーコード
				.Append(csvData[166])	// サイズ名称
				.Append(csvData[167])	// サイズ名称（カタカナ）


				// 値札制御情報
				.Append(csvData[105])	// 値札様式コード

				// バイヤー価格情報
				.Append(csvData[212])	// 外税方式単価
				.Append(csvData[206])	// 内税方式販売価格

				// 変更価格情報
				.Append(csvData[213])	// 外税方式単価
				.Append(csvData[207])	// 内税方式販売価格


				// 優遇価格情報
				.Append(csvData[187])	// 外税方式単価
				.Append(csvData[183])	// 内税方式販売価格


				// 発注数量情報
				.Append(csvData[259])	// 数量
				.Append(csvData[255])	// 入り数
				.Append(csvData[256])	// 補充単位数


				// 検品制御情報
				.Append(csvData[87]) // 検品制御チェック区分コード

				.Append(csvData[342])

				;


			return sb.ToString();
		}


		#region Redim

		/// <summary>
		/// Returns a new array one element longer: for src of length 2, dest has length 3 with
		/// newObj at index 2. src must not be null, which is why createHeader and the create
		/// methods start every array at length zero. The caller must store the returned array
		/// because src itself is not grown. Each append copies all earlier elements.
		/// </summary>
		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType[]
			Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType newObj)
		{
			// 新しい大きさの配列を作成
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType[] dest = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType[src.Length + 1];

			// コピー先へ値をコピーする
			System.Array.Copy(src, dest, src.Length);

			// 継ぎ足し
			dest[src.Length] = newObj;

			return dest;
		}

		/// <summary>
		/// Same growth step for an order's parent array. CreateGC assigns the result back to the
		/// ListOfOrderType that is current at that moment.
		/// </summary>
		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType[]
			Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType newObj)
		{
			// 新しい大きさの配列を作成
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType[] dest = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType[src.Length + 1];

			// コピー先へ値をコピーする
			System.Array.Copy(src, dest, src.Length);

			// 継ぎ足し
			dest[src.Length] = newObj;

			return dest;
		}


		/// <summary>
		/// Same growth step for line items. They are always appended to the OrderType most recently
		/// created in CreateGC.
		/// </summary>
		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType[]
			Redim(lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType newObj)
		{
			// 新しい大きさの配列を作成
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType[] dest = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType[src.Length + 1];

			// コピー先へ値をコピーする
			System.Array.Copy(src, dest, src.Length);

			// 継ぎ足し
			dest[src.Length] = newObj;

			return dest;
		}
		#endregion


		// -------------------------------- 個別生成

		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType createListOfOrderType(string[] curLine)
		{
			// Built from the first row of a run that shares one list key.
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType result = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType();

			// 内容バージョン
			result.contentVersion = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.VersionType();
			// Version and extension columns 40–43 are copied as text. They are not part of the
			// list key, so later rows of the same list may carry other values without effect.
			result.contentVersion.version = curLine[40];

			// 文書構造バージョン
			result.documentStructureVersion = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.VersionType();
			result.documentStructureVersion.version = curLine[41];

			// 拡張情報
			result.extensionInformation = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ExtensionInformationType();
			result.extensionInformation.@namespace = curLine[42];
			result.extensionInformation.version = curLine[43];

			// 卸先
			result.buyer = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PartyIdentificationWithJdsaType();
			// The buyer is taken from columns 56, 52 and 53, the same columns getKey_List uses for
			// its first three parts.
			result.buyer.code = curLine[56];
			result.buyer.gln = curLine[52];
			result.buyer.name = curLine[53];

			// The seller is taken from columns 46, 44 and 45, matching the last three parts of
			// getKey_List.
			result.seller = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PartyIdentificationType();
			result.seller.code = curLine[46];
			result.seller.gln = curLine[44];
			result.seller.name = curLine[45];

			// order
			result.order = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType[0];

			// The order array starts empty so that the first Redim has a non-null source.
			return result;
		}

		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType createOrderType(string[] curLine)
		{
			// Built from the first row of each run with a new order key. Most of its fields come
			// from columns that also make up getKey_Order.
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType result = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderType();


			// ---- トランザクション情報
			result.tradeSummary = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderTradeSummaryType();

			// The trade numbers are kept as text, exactly as they appear in the CSV.
			result.tradeSummary.orderTradeNumber = curLine[130];
			result.tradeSummary.aggregationOrderNumber = curLine[129];
			result.tradeSummary.purchaseTradeNumber = curLine[132];
			result.tradeSummary.shippingTradeNumber = curLine[123];


			// * 売り手取引情報
			result.tradeSummary.tradeTermInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeTermInformationType();
			// Column 75 is mapped to sellingLocationCode and column 145 to buyerCategoryNumber.
			result.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
			result.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
			result.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
			result.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];


			// 注文日
			if (!string.IsNullOrEmpty(curLine[285]))
				result.tradeSummary.orderDate = DateTime.Parse(curLine[285]);

			// 納品希望日
			if (!string.IsNullOrEmpty(curLine[287]))
			{
				// A non-empty value that DateTime.Parse cannot read throws FormatException and
				// stops the whole conversion. The paired Specified flag is set only when a date
				// was parsed, and cleared when the column is empty.
				result.tradeSummary.deliveryRequestDate = DateTime.Parse(curLine[287]);
				result.tradeSummary.deliveryRequestDateSpecified = true;
			}
			else
				result.tradeSummary.deliveryRequestDateSpecified = false;

			// 陳列希望日
			if (!string.IsNullOrEmpty(curLine[292]))
			{
				// Handled the same way as the delivery date: empty means not specified, and
				// non-empty text must parse as a DateTime.
				result.tradeSummary.displayDate = DateTime.Parse(curLine[292]);
				result.tradeSummary.displayDateSpecified = true;
			}
			else
				result.tradeSummary.displayDateSpecified = false;



			// * 売り手センター情報
			result.tradeSummary.orderPatternCode = curLine[109];
			// Column 109 fills orderPatternCode and column 315 fills orderNote, both as plain
			// text.
			result.tradeSummary.orderNote = curLine[315];



			// * 売り手店舗情報
			result.sellerLocation = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OfficeIdentificationType();
			// The seller location is given by GLN and code only, from columns 47 and 50.
			result.sellerLocation.gln = curLine[47];
			result.sellerLocation.code = curLine[50];



			// * バイヤー情報
			result.displaySpace = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ShowcaseLocationIdentificationType();
			// Columns 111 and 72–74 describe the selling location and its floor.
			result.displaySpace.sellingLocationTypeCode = curLine[111];
			result.displaySpace.locationCode = curLine[72];
			result.displaySpace.locationName = curLine[73];
			result.displaySpace.floorName = curLine[74];


			// * 物流備考
			result.logistics = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.LogisticalInformationType();
			// Column 95 goes to asnAgentCode, column 92 to asnDictateCode and column 96 to
			// packagingTypeCode.
			result.logistics.asnAgentCode = curLine[95];
			result.logistics.asnDictateCode = curLine[92];
			result.logistics.packagingTypeCode = curLine[96];

			// * 値札制御情報
			result.priceTagInstructions = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PriceTagInstructionType();
			// The price tag use and method codes come from columns 106 and 107.
			result.priceTagInstructions.priceTagUseCode = curLine[106];
			result.priceTagInstructions.priceTagMethodCode = curLine[107];


			// * 出荷先オフィス情報
			result.shipTo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StoreIdentificationType();
			// Both shipTo and receiver are StoreIdentificationType objects, filled with a GLN and
			// a name.
			result.shipTo.gln = curLine[68];
			result.shipTo.name = curLine[69];



			// * 受取先店舗情報
			result.receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StoreIdentificationType();
			// The receiver comes from columns 70 and 71, next to the shipTo columns 68 and 69.
			result.receiver.gln = curLine[70];
			result.receiver.name = curLine[71];



			// * 荷積地オフィス情報
			result.shipFrom = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OfficeIdentificationType();
			// shipFrom takes its GLN from column 51 and its code from column 335.
			result.shipFrom.gln = curLine[51];
			result.shipFrom.code = curLine[335];



			// * 購入者連絡先情報
			result.buyerContactInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ContactPersonInformationType();
			// Contact code, name, phone number and approver code are copied from columns 311–314.
			result.buyerContactInfo.code = curLine[311];
			result.buyerContactInfo.name = curLine[312];
			result.buyerContactInfo.dialNumber = curLine[313];
			result.buyerContactInfo.approverCode = curLine[314];


			// * 税情報
			result.taxInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TaxInformationType();
			// The tax type code is kept as text, while the rate is parsed.
			result.taxInfo.taxTypeCode = curLine[251];
			if (!string.IsNullOrEmpty(curLine[253]))
			{
				// decimal.Parse runs only on non-empty text. An empty column leaves taxRate at its
				// default, and text that is not a number throws FormatException.
				result.taxInfo.taxRate = decimal.Parse(curLine[253]);
			}

			// * その他
			result.inspection = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.InspectionProvisoType();
			// Column 85 fills inspection.provisoCode.
			result.inspection.provisoCode = curLine[85];

			// * 合計金額情報
			result.totalAmount = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeTotalAmountWithTaxType();
			// The amount totals stay strings, so no numeric check is made on columns 236, 228 and
			// 241.
			result.totalAmount.sellingPriceTotal = curLine[236];
			result.totalAmount.netPriceTotal = curLine[228];
			result.totalAmount.taxTotal = curLine[241];

			// * 合計数量情報
			result.totalQuantity = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeTotalQuantityType();
			if (!string.IsNullOrEmpty(curLine[257]))
			{
				// The total quantity is parsed only when column 257 is non-empty; otherwise it
				// keeps its default.
				result.totalQuantity.itemTotal = decimal.Parse(curLine[257]);
			}



			// extension is set to a new, empty ExtensionType and nothing is read into it.
			result.@extension = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ExtensionType();

			// Starts empty so that CreateGC can append line items with Redim.
			result.lineItem = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType[0];

			return result;
		}

		private static lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType createLineItemType(string[] curLine)
		{
			// Called once for every CSV row, with no key comparison.
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType result = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderLineItemType();

			// 取引アイテム番号
			result.number = curLine[117];


			// トランザクション情報
			result.tradeSummary = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderTradeSummaryDetailType();
			// The order, purchase and shipping line numbers stay text, taken from columns 137, 122
			// and 133.
			result.tradeSummary.orderLineNumber = curLine[137];
			result.tradeSummary.purchaseLineNumber = curLine[122];
			result.tradeSummary.shippingLineNumber = curLine[133];

			// 取引バイヤー情報
			result.tradeSummary.tradeBuyerInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeBuyerInformationType();
			// Columns 149, 178 and 148 give the buyer item code, the sub code and the trade term
			// code.
			result.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
			result.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
			result.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];



			// 取引商品コード情報
			result.tradeItemID = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeItemIdentificationType();
			// Item code and supplier codes come from columns 140, 142 and 143.
			result.tradeItemID.tradeItemCode = curLine[140];
			result.tradeItemID.supplierItemCode = curLine[142];
			result.tradeItemID.supplierItemSubCode = curLine[143];

			// brandName is read from column 154 and brandName_sbcs from column 157.
			result.tradeItemID.brandName = curLine[154];
			result.tradeItemID.brandName_sbcs = curLine[157];



			// 同一商品規格情報 カラー
			result.color = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeItemColorDescriptionWithStandardType();
			// The colour standard code is column 161 and the maker code is column 160, in the
			// reverse of their column order.
			result.color.standardCode = curLine[161];
			result.color.makerCode = curLine[160];
			result.color.description = curLine[162];
			result.color.description_sbcs = curLine[163];

			// 同一商品規格情報 サイズ
			result.size = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.TradeItemSizeDescriptionWithStandardType();
			// Size follows the same pattern as colour, using columns 164–167.
			result.size.standardCode = curLine[165];
			result.size.makerCode = curLine[164];
			result.size.description = curLine[166];
			result.size.description_sbcs = curLine[167];


			// 値札制御情報
			result.priceTagInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PriceTagInformationType();
			// Only the price tag form code, from column 105, is read for a line item.
			result.priceTagInfo.priceTagFormCode = curLine[105];

			// バイヤー価格情報
			result.buyerPrice = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PriceInformationType();
			// buyerPrice and markdownPrice keep both prices as strings, unlike netPrice, which
			// parses them.
			result.buyerPrice.taxExclusivePrice = curLine[212];
			result.buyerPrice.taxInclusivePrice = curLine[206];

			// 変更価格情報
			result.markdownPrice = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PriceInformationType();
			// The markdown prices come from columns 213 and 207.
			result.markdownPrice.taxExclusivePrice = curLine[213];
			result.markdownPrice.taxInclusivePrice = curLine[207];

			// 優遇価格情報
			result.netPrice = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.NetAmountInformationType();
			// netPrice prices are decimals with Specified flags. Empty text clears the flag, and
			// non-numeric text throws FormatException.
			if (!string.IsNullOrEmpty(curLine[187]))
			{
				result.netPrice.taxExclusivePrice = decimal.Parse(curLine[187]);
				result.netPrice.taxExclusivePriceSpecified = true;
			}
			// なかったら..
			else
				result.netPrice.taxExclusivePriceSpecified = false;

			// The tax-inclusive price is handled the same way from column 183, independently of
			// the tax-exclusive price.
			if (!string.IsNullOrEmpty(curLine[183]))
			{
				result.netPrice.taxInclusivePrice = decimal.Parse(curLine[183]);
				result.netPrice.taxInclusivePriceSpecified = true;
			}
			// なかったら..
			else
				result.netPrice.taxInclusivePriceSpecified = false;


			// 発注数量情報
			result.orderQuantity = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderQuantityInformationType();
			// The quantity is parsed only when column 259 is present; otherwise it is left at its
			// default.
			if (!string.IsNullOrEmpty(curLine[259]))
			{
				result.orderQuantity.quantity = decimal.Parse(curLine[259]);
			}

			result.orderQuantity.orderUnitInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderUnitInformationType();
			// Column 255 goes to unitMultiple and column 256 to insertionQuantity, both as text.
			result.orderQuantity.orderUnitInfo.unitMultiple = curLine[255];
			result.orderQuantity.orderUnitInfo.insertionQuantity = curLine[256];


			// 検品制御情報
			result.inspection = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.OrderInspectionStatusType();
			// Column 87 fills the line item's scanClassificationCode.
			result.inspection.scanClassificationCode = curLine[87];



			// Every line item gets an empty ExtensionType.
			result.@extension = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ExtensionType();

			return result;
		}







		/// <summary>
		/// ヘッダを作成する。
		/// </summary>
		public static void createHeader(string[] curLine)
		{

			// -------------------- StandardBusinessDocument
			result_ = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocument();

			// ヘッダ
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocumentHeader sbdh = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.StandardBusinessDocumentHeader();

			// Replaces result_ on every call, so it must run before anything else in CreateGC
			// touches result_. It reads only columns 0–31 of the given row.
			sbdh.HeaderVersion = curLine[0];


			// StandardBusinessDocumentHeader / Sender / Authority（送信者）
			sbdh.Sender = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Partner[1];
			sbdh.Sender[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Partner();
			sbdh.Sender[0].Identifier = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PartnerIdentification();
			// Authority comes from column 2 and Value from column 1. The receiver below uses
			// columns 4 and 3 in the same order.
			sbdh.Sender[0].Identifier.Authority = curLine[2];
			sbdh.Sender[0].Identifier.Value = curLine[1];

			// StandardBusinessDocumentHeader / Receiver / Authority（受信者）
			sbdh.Receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Partner[1];
			sbdh.Receiver[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Partner();
			sbdh.Receiver[0].Identifier = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.PartnerIdentification();
			sbdh.Receiver[0].Identifier.Authority = curLine[4];
			sbdh.Receiver[0].Identifier.Value = curLine[3];


			// ドキュメント識別情報
			sbdh.DocumentIdentification = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.DocumentIdentification();
			// The document identification is copied from columns 5–8. CreateGC later overwrites
			// Type.
			sbdh.DocumentIdentification.Standard = curLine[5];
			sbdh.DocumentIdentification.TypeVersion = curLine[6];
			sbdh.DocumentIdentification.InstanceIdentifier = curLine[7];
			sbdh.DocumentIdentification.Type = curLine[8];

			// Only the exact, case-sensitive text true or false sets MultipleType; any other value
			// leaves it at its default.
			if (curLine[9].Equals("true"))
				sbdh.DocumentIdentification.MultipleType = true;
			else if (curLine[9].Equals("false"))
				sbdh.DocumentIdentification.MultipleType = false;

			// Parsed without an emptiness check, so an empty or unreadable column 10 makes
			// DateTime.Parse throw FormatException.
			sbdh.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);



			// ビジネス処理
			sbdh.BusinessScope = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Scope[3];
			// さわらない
			sbdh.BusinessScope[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Scope();
			// Three Scope slots are always created. A slot stays an empty Scope when its gating
			// column is empty. Slots 0 and 1 take fixed Type and InstanceIdentifier strings and
			// read only Identifier from columns 14 and 17.
			if (!string.IsNullOrEmpty(curLine[14]))
			{
				sbdh.BusinessScope[0].Type = "Communication";
				sbdh.BusinessScope[0].InstanceIdentifier = "Test";
				sbdh.BusinessScope[0].Identifier = curLine[14];
			}

			sbdh.BusinessScope[1] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Scope();
			// Same as slot 0, but with the fixed InstanceIdentifier FinalReceiver and the
			// identifier from column 17.
			if (!string.IsNullOrEmpty(curLine[17]))
			{
				sbdh.BusinessScope[1].Type = "Communication";
				sbdh.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
				sbdh.BusinessScope[1].Identifier = curLine[17];
			}

			sbdh.BusinessScope[2] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.Scope();
			// Slot 2 reads all three values from columns 18–20, but only column 20 decides whether
			// any of them are set.
			if (!string.IsNullOrEmpty(curLine[20]))
			{
				sbdh.BusinessScope[2].Type = curLine[18];
				sbdh.BusinessScope[2].InstanceIdentifier = curLine[19];
				sbdh.BusinessScope[2].Identifier = curLine[20];
			}


			// 追加情報
			lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.MessageType tmpMT = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.MessageType();

			tmpMT.entityIdentification = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.EntityIdentificationType();
			// uniqueCreatorIdentification is copied from column 21.
			tmpMT.entityIdentification.uniqueCreatorIdentification = curLine[21];

			tmpMT.messageInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.MessageInformationType();
			// The station addresses come from columns 22–24; the document count in column 25 is
			// kept as text.
			tmpMT.messageInfo.senderStationAddress = curLine[22];
			tmpMT.messageInfo.ultimateReceiverStationAddress = curLine[23];
			tmpMT.messageInfo.immediateReceiverStationAddress = curLine[24];
			tmpMT.messageInfo.numberOfTradingDocuments = curLine[25];
			// Exactly three key/value pairs are built from columns 26–31, taken two at a time.
			// They are filled even when the columns are empty.
			tmpMT.messageInfo.systemInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.SystemInfoType[3];
			tmpMT.messageInfo.systemInfo[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.SystemInfoType();
			tmpMT.messageInfo.systemInfo[0].key = curLine[26];
			tmpMT.messageInfo.systemInfo[0].value = curLine[27];
			tmpMT.messageInfo.systemInfo[1] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.SystemInfoType();
			tmpMT.messageInfo.systemInfo[1].key = curLine[28];
			tmpMT.messageInfo.systemInfo[1].value = curLine[29];
			tmpMT.messageInfo.systemInfo[2] = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.SystemInfoType();
			tmpMT.messageInfo.systemInfo[2].key = curLine[30];
			tmpMT.messageInfo.systemInfo[2].value = curLine[31];



			// データ郡を作る
			result_.StandardBusinessDocumentHeader = sbdh;
			// An empty, non-null array lets CreateGC's first Redim append the first list.
			tmpMT.listOfOrder = new lanrinia.jallator.translate.common.department.v1_0.gc.consignment_order.ListOfOrderType[0];									// msg要素
			// Once header and message are both attached, CreateGC can fill
			// result_.message.listOfOrder.
			result_.message = tmpMT;																				// ルートの作成と、MMMの設定。
		}
	}
}
