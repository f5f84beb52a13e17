/*
 * Turns the rows of a flat CSV return-notification export into one nested
 * StandardBusinessDocument. The header comes from the first row, and the rows build a three-level
 * tree of lists, notifications and line items. CreateGC walks the rows in order and compares each
 * row's composite keys with those of the row before it. It opens a new list or notification only
 * when the matching key changes, and it adds one line item per row. createHeader builds the header
 * and stores the document in the thread-static result_, which the tree is attached to; the Redim
 * overloads grow each array by one element per append.
 */
using System;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_returnnotification;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0 {
	/// <summary>
	/// StandardBusinessDocumentへの変換処理実装
	/// </summary>
	public class PurListOfReturnNotificationCsvToGc {
		/// <summary>
		/// GC返品伝票通知形式作成
		/// </summary>
		/// <param name="csvData">CSVデータ</param>
		/// <returns>GC返品伝票通知形式</returns>
		public static StandardBusinessDocument CreateGC(string[][] csvData) {
			// Row 0 supplies the header and the first list, notification and line item, so an
			// empty csvData throws IndexOutOfRangeException here. Every row is read at column
			// indexes up to 342, so each row needs at least 343 fields.
			string[] curLine = csvData[0];

			// --- SBDHeader関連 ---
			createHeader(curLine);
			// This must come after createHeader, which has just replaced result_ for this thread.
			// It overwrites the Type that createHeader copied from column 8 with a fixed value.
			result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Purchase_ReturnNotification";

			// --- ListOfPurReturnNotificationType ---
			ListOfPurReturnNotificationType curListData = createListOfPurReturnNotificationType(curLine);

			// createHeader left the list array empty, so this turns it into a one-element array
			// holding curListData.
			result_.message.listOfPurReturnNotification = Redim(result_.message.listOfPurReturnNotification, curListData);

			// --- PurReturnNotificationType ---
			PurReturnNotificationType curPurData = createPurReturnNotificationType(curLine);
			// Children are attached to the parents held in curListData and curPurData, and the
			// loop below keeps appending to those same parents until a key changes.
			curListData.purReturnNotification = Redim(curListData.purReturnNotification, curPurData);

			// --- PurReturnNotificationLineItemType ---
			PurReturnNotificationLineItemType curLineItemData = createLineItemType(curLine);
			curPurData.lineItem = Redim(curPurData.lineItem, curLineItemData);

			// The first row's keys seed the comparison, and each later row is compared only with
			// the row just before it, not with all earlier groups. Rows with list keys A, B, A in
			// that order therefore produce three lists, not two.
			string key_List_1 = getKey_List(csvData[0]);
			string key_Pur_1 = getKeyPurReturnNotification(csvData[0]);
			string key_Lin_1 = getKeyLineItem(csvData[0]);

			// For a single row the loop below would run zero times anyway, so this return only
			// leaves early.
			if (csvData.Length == 1) {
				// 明細行が１行しかなかった場合
				return result_;
			}

			for (int i = 1 ; i < csvData.Length ; i++) {
				curLine = csvData[i];
				string key_List = getKey_List(curLine);
				string key_Pur = getKeyPurReturnNotification(curLine);
				string key_Lin = getKeyLineItem(curLine);

				// A new list opens when any buyer or seller column differs from the previous row.
				// Columns 40 to 43 are not in the key, so rows that differ only there stay in one
				// list and keep the values of the row that opened it.
				if (!(key_List_1.Equals(key_List))) {
					key_List_1 = key_List;
					curListData = createListOfPurReturnNotificationType(curLine);
					result_.message.listOfPurReturnNotification = Redim(result_.message.listOfPurReturnNotification, curListData);
				}

				// This is checked after the list so that a new notification goes into curListData,
				// which may just have been replaced. Example: three rows with the same list key
				// and notification keys X, X, Y give one list with two notifications, holding two
				// line items and one.
				if (!(key_Pur_1.Equals(key_Pur))) {
					key_Pur_1 = key_Pur;
					curPurData = createPurReturnNotificationType(curLine);
					curListData.purReturnNotification = Redim(curListData.purReturnNotification, curPurData);
				}

				// Each row adds exactly one line item whatever its keys, so the total number of
				// line items equals the number of rows.
				curLineItemData = createLineItemType(curLine);
				curPurData.lineItem = Redim(curPurData.lineItem, curLineItemData);
			}
			// --- ここまで ---

			return result_;
		}

		/// <summary>
		/// リスト属性集約キー取得
		/// </summary>
		/// <param name="csvData">CSVデータ</param>
		/// <returns>リスト属性集約キー</returns>
		private static string getKey_List(string[] csvData) {
			// Joins, in a fixed order, the buyer and seller columns that
			// createListOfPurReturnNotificationType copies into the list object.
			return new StringBuilder()
				.Append(csvData[52])	// buyerGLN
				.Append(csvData[56])	// buyerCode
				.Append(csvData[53])	// buyerName
				.Append(csvData[44])	// sellerGLN
				.Append(csvData[46])	// sellerCode
				.Append(csvData[45])	// sellerName
				.ToString();
		}

		/// <summary>
		/// 返卸伝票通知属性集約キー取得
		/// </summary>
		/// <param name="csvData">CSVデータ</param>
		/// <returns>返卸伝票通知属性集約キー</returns>
		private static string getKeyPurReturnNotification(string[] csvData) {
			// Begins with the list key, then adds the notification's own columns. Column 341 is
			// compared here but is not copied by createPurReturnNotificationType, so it only
			// splits notifications.
			return new StringBuilder()
				.Append(getKey_List(csvData))
				.Append(csvData[58])	// ownershipLocationGLN
				.Append(csvData[124])	// returnTradeNumber
				.Append(csvData[75])	// sellingLocationCode
				.Append(csvData[145])	// buyerCategoryNumber
				.Append(csvData[79])	// buyingClassificationCode
				.Append(csvData[294])	// returnDate
				.Append(csvData[322])	// returnNote
				.Append(csvData[251])	// taxTypeCode
				.Append(csvData[253])	// taxRate
				.Append(csvData[47])	// sellerLocationGLN
				.Append(csvData[50])	// sellerLocationCode
				.Append(csvData[237])	// sellingPriceTotal
				.Append(csvData[229])	// netPriceTotal
				.Append(csvData[242])	// taxTotal
				.Append(csvData[341])	// documentInstanceIdentifier
				.ToString();
		}

		/// <summary>
		/// 返卸伝票通知明細属性集約キー取得
		/// </summary>
		/// <param name="csvData">CSVデータ</param>
		/// <returns>返卸伝票通知明細属性集約キー</returns>
		private static string getKeyLineItem(string[] csvData) {
			// Extends the notification key with the columns that createLineItemType reads, apart
			// from column 277.
			return new StringBuilder()
				.Append(getKeyPurReturnNotification(csvData))
				.Append(csvData[117])	// number
				.Append(csvData[134])	// returnLineNumber
				.Append(csvData[98])	// returnReasonCode
				.Append(csvData[149])	// buyerItemCode
				.Append(csvData[178])	// buyerItemSubCode
				.Append(csvData[148])	// tradeTermCode
				.Append(csvData[330])	// costRate
				.Append(csvData[100])	// properSaleCode
				.Append(csvData[140])	// tradeItemCode
				.Append(csvData[142])	// supplierItemCode
				.Append(csvData[143])	// supplierItemSubCode
				.Append(csvData[154])	// brandName
				.Append(csvData[157])	// brandName_sbcs
				.Append(csvData[160])	// color.makerCode
				.Append(csvData[162])	// description
				.Append(csvData[163])	// description_sbcs
				.Append(csvData[164])	// size.makerCode
				.Append(csvData[166])	// description
				.Append(csvData[167])	// description_sbcs
				.Append(csvData[212])	// taxExclusivePrice
				.Append(csvData[206])	// taxInclusivePrice
				.Append(csvData[187])	// taxExclusivePrice
				.Append(csvData[183])	// taxInclusivePrice
				.Append(csvData[342])	// instanceIdentifier
				.ToString();
		}

		/// <summary>
		/// ListOfPurReturnNotificationType[]の再作成を行います。
		/// </summary>
		/// <param name="src">元Object</param>
		/// <param name="newObj">作成Object</param>
		/// <returns>結果Object</returns>
		private static ListOfPurReturnNotificationType[] Redim(
				ListOfPurReturnNotificationType[] src
				, ListOfPurReturnNotificationType newObj) {
			// Allocates one slot more than src, copies the existing references and puts newObj
			// last. For a source of length 2 the result has length 3 with newObj at index 2. src
			// must not be null, which is why createHeader and the create methods start each child
			// array empty.
			ListOfPurReturnNotificationType[] dest = new ListOfPurReturnNotificationType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}

		/// <summary>
		/// PurReturnNotificationType[]の再作成を行います。
		/// </summary>
		/// <param name="src">元Object</param>
		/// <param name="newObj">作成Object</param>
		/// <returns>結果Object</returns>
		private static PurReturnNotificationType[] Redim(
				PurReturnNotificationType[] src
				, PurReturnNotificationType newObj) {
			// Each call returns a new array, so the caller must store the result back into the
			// parent field, as CreateGC does.
			PurReturnNotificationType[] dest = new PurReturnNotificationType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}

		/// <summary>
		/// PurReturnNotificationLineItemType[]の再作成を行います。
		/// </summary>
		/// <param name="src">元Object</param>
		/// <param name="newObj">作成Object</param>
		/// <returns>結果Object</returns>
		private static PurReturnNotificationLineItemType[] Redim(
				PurReturnNotificationLineItemType[] src
				, PurReturnNotificationLineItemType newObj) {
			// Each append copies the whole existing array, so a notification with n line items is
			// reallocated n times.
			PurReturnNotificationLineItemType[] dest = new PurReturnNotificationLineItemType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}

		/// <summary>
		/// ListOfPurReturnNotificationTypeの作成を行います。
		/// </summary>
		/// <param name="curLine">リストデータ</param>
		/// <returns>ListOfPurReturnNotificationType</returns>
		private static ListOfPurReturnNotificationType createListOfPurReturnNotificationType(string[] curLine) {
			// Fills only the list level: the versions and extension from columns 40 to 43, and the
			// buyer and seller from the same columns that getKey_List joins.
			ListOfPurReturnNotificationType result = new ListOfPurReturnNotificationType();

			result.contentVersion = new VersionType();
			result.contentVersion.version = curLine[40];

			result.documentStructureVersion = new VersionType();
			result.documentStructureVersion.version = curLine[41];

			result.extensionInformation = new ExtensionInformationType();
			result.extensionInformation.@namespace = curLine[42];
			result.extensionInformation.version = curLine[43];

			result.buyer = new PartyIdentificationWithJdsaType();
			result.buyer.code = curLine[56];
			result.buyer.gln = curLine[52];
			result.buyer.name = curLine[53];

			result.seller = new PartyIdentificationType();
			result.seller.code = curLine[46];
			result.seller.gln = curLine[44];
			result.seller.name = curLine[45];

			// Starts empty so that Redim can append the first notification.
			result.purReturnNotification = new PurReturnNotificationType[0];

			return result;
		}

		/// <summary>
		/// PurReturnNotificationTypeの作成を行います。
		/// </summary>
		/// <param name="curLine">返卸伝票通知データ</param>
		/// <returns>PurReturnNotificationType</returns>
		private static PurReturnNotificationType createPurReturnNotificationType(string[] curLine) {
			PurReturnNotificationType result = new PurReturnNotificationType();

			result.tradeSummary = new ReturnTradeSummaryType();
			result.tradeSummary.ownershipLocation = new StoreIdentificationType();
			result.tradeSummary.ownershipLocation.gln = curLine[58];
			result.tradeSummary.returnTradeNumber = curLine[124];

			result.tradeSummary.tradeTermInfo = new TradeTermInformationType();
			result.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
			result.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
			result.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];

			// returnDate is set only when the column is non-empty. DateTime.Parse uses the current
			// culture and throws FormatException on text it cannot read.
			if (!string.IsNullOrEmpty(curLine[294])) {
				result.tradeSummary.returnDate = DateTime.Parse(curLine[294]);
			}

			result.tradeSummary.returnNote = curLine[322];

			result.taxInfo = new TaxInformationType();
			result.taxInfo.taxTypeCode = curLine[251];
			// taxRate keeps its default for an empty column. Otherwise decimal.Parse throws on
			// non-numeric text and aborts the whole conversion.
			if (!string.IsNullOrEmpty(curLine[253])) {
				result.taxInfo.taxRate = decimal.Parse(curLine[253]);
			}

			result.sellerLocation = new OfficeIdentificationType();
			result.sellerLocation.gln = curLine[47];
			result.sellerLocation.code = curLine[50];

			result.totalAmount = new TradeTotalAmountWithTaxType();
			// The three totals are copied as strings without parsing, unlike taxRate.
			result.totalAmount.sellingPriceTotal = curLine[237];
			result.totalAmount.netPriceTotal = curLine[229];
			result.totalAmount.taxTotal = curLine[242];

			result.@extension = new ExtensionType();

			result.lineItem = new PurReturnNotificationLineItemType[0];

			return result;
		}

		/// <summary>
		/// PurReturnNotificationLineItemTypeの作成を行います。
		/// </summary>
		/// <param name="curLine">明細行データ</param>
		/// <returns>PurReturnNotificationLineItemType</returns>
		private static PurReturnNotificationLineItemType createLineItemType(string[] curLine) {
			// Copies one row into a line item. Numeric fields are parsed only when their column is
			// non-empty.
			PurReturnNotificationLineItemType result = new PurReturnNotificationLineItemType();

			result.number = curLine[117];

			result.tradeSpecifics = new ReturnTradeLineSummaryType();
			result.tradeSpecifics.returnLineNumber = curLine[134];
			result.tradeSpecifics.returnReasonCode = curLine[98];

			result.tradeSummary = new ReturnTradeSummaryDetailType();
			result.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
			result.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
			result.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
			result.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];
			// costRateSpecified records whether the column held a value, so an empty column stays
			// distinct from a rate of zero.
			if (!string.IsNullOrEmpty(curLine[330])) {
				result.tradeSummary.costRate = decimal.Parse(curLine[330]);
				result.tradeSummary.costRateSpecified = true;
			} else {
				result.tradeSummary.costRateSpecified = false;
			}

			result.tradeSummary.properSaleCode = curLine[100];

			result.tradeItemID = new TradeItemIdentificationType();
			result.tradeItemID.tradeItemCode = curLine[140];
			result.tradeItemID.supplierItemCode = curLine[142];
			result.tradeItemID.supplierItemSubCode = curLine[143];
			result.tradeItemID.brandName = curLine[154];
			result.tradeItemID.brandName_sbcs = curLine[157];

			result.color = new TradeItemColorDescriptionWithStandardType();
			result.color.makerCode = curLine[160];
			result.color.description = curLine[162];
			result.color.description_sbcs = curLine[163];

			result.size = new TradeItemSizeDescriptionWithStandardType();
			result.size.makerCode = curLine[164];
			result.size.description = curLine[166];
			result.size.description_sbcs = curLine[167];

			result.buyerPrice = new PriceInformationType();
			result.buyerPrice.taxExclusivePrice = curLine[212];
			result.buyerPrice.taxInclusivePrice = curLine[206];

			result.netPrice = new NetAmountInformationType();
			// Both net prices follow the costRate rule: parsed and flagged true when present,
			// flagged false when empty.
			if (!string.IsNullOrEmpty(curLine[187])) {
				result.netPrice.taxExclusivePrice = decimal.Parse(curLine[187]);
				result.netPrice.taxExclusivePriceSpecified = true;
			} else {
				result.netPrice.taxExclusivePriceSpecified = false;
			}
			if (!string.IsNullOrEmpty(curLine[183])) {
				result.netPrice.taxInclusivePrice = decimal.Parse(curLine[183]);
				result.netPrice.taxInclusivePriceSpecified = true;
			} else {
				result.netPrice.taxInclusivePriceSpecified = false;
			}

			result.returnQuantity = new QuantityInformationType();
			// No Specified flag is set here, so an empty column 277 leaves quantity at its default
			// with nothing marking it as absent.
			if (!string.IsNullOrEmpty(curLine[277])) {
				result.returnQuantity.quantity = decimal.Parse(curLine[277]);
			}
			
			result.extension = new ExtensionType();

			return result;
		}

		/// <summary>
		/// StandardBusinessDocumentのSBDHeaderを作成を行います。
		/// </summary>
		/// <param name="curLine">StandardBusinessDocumentデータ</param>
		public static void createHeader(string[] curLine) {
			// Must run before anything reads result_, which is why CreateGC calls it first. A
			// document already returned to a caller keeps its own tree.
			result_ = new StandardBusinessDocument();

			StandardBusinessDocumentHeader sdbh = new StandardBusinessDocumentHeader();
			sdbh.HeaderVersion = curLine[0];

			sdbh.Sender = new Partner[1];
			sdbh.Sender[0] = new Partner();
			sdbh.Sender[0].Identifier = new PartnerIdentification();
			sdbh.Sender[0].Identifier.Authority = curLine[2];
			sdbh.Sender[0].Identifier.Value = curLine[1];

			sdbh.Receiver = new Partner[1];
			sdbh.Receiver[0] = new Partner();
			sdbh.Receiver[0].Identifier = new PartnerIdentification();
			sdbh.Receiver[0].Identifier.Authority = curLine[4];
			sdbh.Receiver[0].Identifier.Value = curLine[3];


			sdbh.DocumentIdentification = new DocumentIdentification();
			sdbh.DocumentIdentification.Standard = curLine[5];
			sdbh.DocumentIdentification.TypeVersion = curLine[6];
			sdbh.DocumentIdentification.InstanceIdentifier = curLine[7];
			sdbh.DocumentIdentification.Type = curLine[8];
			// MultipleType is set only for exactly "true" or "false", matched case-sensitively;
			// any other text leaves it at its default.
			if (curLine[9].Equals("true")) {
				sdbh.DocumentIdentification.MultipleType = true;
			} else if (curLine[9].Equals("false")) {
				sdbh.DocumentIdentification.MultipleType = false;
			}
			// Parsed unconditionally, so an empty or unreadable column 10 throws FormatException
			// and the whole conversion fails.
			sdbh.DocumentIdentification.CreationDateAndTime = System.DateTime.Parse(curLine[10]);

			// Three scopes are always allocated. Each is filled only when its identifier column
			// (14, 17 or 20) is non-empty; otherwise an empty Scope stays in its slot.
			sdbh.BusinessScope = new Scope[3];
			sdbh.BusinessScope[0] = new Scope();
			if (!string.IsNullOrEmpty(curLine[14])) {
				sdbh.BusinessScope[0].Type = "Communication";
				sdbh.BusinessScope[0].InstanceIdentifier = "Test";
				sdbh.BusinessScope[0].Identifier = curLine[14];
			}

			sdbh.BusinessScope[1] = new Scope();
			if (!string.IsNullOrEmpty(curLine[17])) {
				sdbh.BusinessScope[1].Type = "Communication";
				sdbh.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
				sdbh.BusinessScope[1].Identifier = curLine[17];
			}

			sdbh.BusinessScope[2] = new Scope();
			if (!string.IsNullOrEmpty(curLine[20])) {
				// The third scope takes its type and instance identifier from columns 18 and 19,
				// whereas the first two use fixed texts.
				sdbh.BusinessScope[2].Type = curLine[18];
				sdbh.BusinessScope[2].InstanceIdentifier = curLine[19];
				sdbh.BusinessScope[2].Identifier = curLine[20];
			}


			MessageType msg = new MessageType();
			msg.entityIdentification = new EntityIdentificationType();
			msg.entityIdentification.uniqueCreatorIdentification = curLine[21];

			msg.messageInfo = new MessageInformationType();
			msg.messageInfo.senderStationAddress = curLine[22];
			msg.messageInfo.ultimateReceiverStationAddress = curLine[23];
			msg.messageInfo.immediateReceiverStationAddress = curLine[24];
			msg.messageInfo.numberOfTradingDocuments = curLine[25];

			// Exactly three key/value pairs are read from columns 26 to 31, whether or not those
			// columns are empty.
			msg.messageInfo.systemInfo = new SystemInfoType[3];
			msg.messageInfo.systemInfo[0] = new SystemInfoType();
			msg.messageInfo.systemInfo[0].key = curLine[26];
			msg.messageInfo.systemInfo[0].value = curLine[27];
			msg.messageInfo.systemInfo[1] = new SystemInfoType();
			msg.messageInfo.systemInfo[1].key = curLine[28];
			msg.messageInfo.systemInfo[1].value = curLine[29];
			msg.messageInfo.systemInfo[2] = new SystemInfoType();
			msg.messageInfo.systemInfo[2].key = curLine[30];
			msg.messageInfo.systemInfo[2].value = curLine[31];

			result_.StandardBusinessDocumentHeader = sdbh;

			// Starts empty so that CreateGC's first Redim has an array to grow.
			msg.listOfPurReturnNotification = new ListOfPurReturnNotificationType[0];

			result_.message = msg;
		}

		/// <summary>
		/// createHeader replaces this and CreateGC then fills it. A document returned by an earlier
		/// call is left as it was. Each thread has its own copy of this field, so conversions on
		/// different threads do not share it.
		/// </summary>
		[ThreadStatic]
		private static StandardBusinessDocument result_;
	}
}
