/*
 * Builds a sales-data business document from CSV rows, where each row is a string array read by
 * fixed column positions. CreateGC passes the first row to createHeader, which stores a new
 * document in the per-thread field result_, and then nests one list, one item and one line item
 * under it. For each later row it compares composite keys with the row before it: a changed list
 * key starts a new list, a changed item key starts a new item under the current list, and every
 * row adds a line item to the current item. Child arrays grow one element at a time through the
 * Redim overloads, so createHeader has to run before anything reads or appends to result_.
 */
using System;
using System.Text;
using System.Xml.Serialization;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_salesdatareportitem;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
	/// <summary>
	/// デパート・百貨店事業者様向け 売上情報CSVからGCを作成するクラス
	/// </summary>
	public class DpsListOfSalesDataReportItemCsvToGc
	{

		/// <summary>
		/// Being thread-static, each thread builds its own document, so conversions on different
		/// threads do not mix rows. A document returned earlier is not altered by a later call,
		/// because createHeader assigns a new object rather than clearing the old one.
		/// </summary>
		[ThreadStatic]
		private static StandardBusinessDocument result_;


		/// <summary>
		/// 売上情報データGC出力
		/// </summary>
		/// <param name="csvData">売上情報データ</param>
		/// <returns>売上情報データGC変換結果</returns>
		public static StandardBusinessDocument CreateGC(string[][] csvData)
		{
			// csvData must hold at least one row, or this index throws. Row 0 supplies both the
			// header and the first list, item and line item.
			string[] curLine = csvData[0];

			// ヘッダ情報の生成
			createHeader(curLine);

			// 帳票情報の追加
			result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_SalesDataReportItem";

			// 帳票本体の生成(売上データ単位)
			ListOfSalesDataReportItemType listOfSalesDataReportItemType = createListOfSalesDataReportItemType(curLine);
			// Redim returns a new, longer array rather than growing the old one, so the result
			// must be assigned back or the append is lost. The new list starts with an empty item
			// array, which lets the Redim call below append to it.
			result_.message.listOfSalesDataReportItem = Redim(result_.message.listOfSalesDataReportItem, listOfSalesDataReportItemType);

			// 伝票明細情報の生成(明細単位)
			SalesDataReportItemType salesDataReportItemType = createItem(curLine);
			listOfSalesDataReportItemType.salesDataReportItem = Redim(listOfSalesDataReportItemType.salesDataReportItem, salesDataReportItemType);

			// 伝票行明細情報の生成(行明細単位)
			SalesDataReportItemLineItemType salesDataReportItemLineItemType = createLineItem(curLine);
			// The item was created with an empty lineItem array, so this first append gives it
			// exactly one line.
			salesDataReportItemType.lineItem = Redim(salesDataReportItemType.lineItem, salesDataReportItemLineItemType);

			// The keys of row 0 are the baseline that the loop compares each following row
			// against.
			string listKey = getKey_List(csvData[0]);
			string itemKey = getKeyItem(csvData[0]);
			string lineItemKey = getKeyLineItem(csvData[0]);

			// With a single row the document holds one list, one item and one line item.
			if (csvData.Length == 1)
			{
				return result_;
			}

			// 2行目以降
			for (int i = 1; i < csvData.Length; i++)
			{
				// Grouping follows consecutive runs only: list keys A, A, B, A produce three
				// lists, because the final A is compared only with B and never merged back into
				// the first list.
				curLine = csvData[i];
				string list = getKey_List(curLine);
				string item = getKeyItem(curLine);
				string lineItem = getKeyLineItem(curLine);

				// The list check must come before the item check. The item key starts with the
				// list key, so a new list always triggers a new item as well, and that item has to
				// attach to the new list.
				if (!listKey.Equals(list))
				{
					listKey = list;
					listOfSalesDataReportItemType = createListOfSalesDataReportItemType(curLine);
					result_.message.listOfSalesDataReportItem = Redim(result_.message.listOfSalesDataReportItem, listOfSalesDataReportItemType);
				}

				// A change here with no list change adds a new item to the list that is already
				// open, for example a different store under the same buyer and seller.
				if (!itemKey.Equals(item))
				{
					itemKey = item;
					salesDataReportItemType = createItem(curLine);
					listOfSalesDataReportItemType.salesDataReportItem = Redim(listOfSalesDataReportItemType.salesDataReportItem, salesDataReportItemType);
				}

				// Lineは常に実行する
				salesDataReportItemLineItemType = createLineItem(curLine);
				// Every row adds exactly one line item, even when its fields repeat the previous
				// row.
				salesDataReportItemType.lineItem = Redim(salesDataReportItemType.lineItem, salesDataReportItemLineItemType);
			}

			return result_;
		}

		/// <summary>
		/// リストキー作成
		/// </summary>
		/// <param name="csvData">CSV行データ</param>
		/// <returns>キー文字列</returns>
		private static string getKey_List(string[] csvData)
		{
			// The key joins the buyer (columns 52, 56, 53) and seller (columns 44, 46, 45) fields
			// that createListOfSalesDataReportItemType copies into a list, so rows with equal
			// values share a list.
			StringBuilder key = new StringBuilder();
			key.Append(csvData[52]);
			key.Append(csvData[56]);
			key.Append(csvData[53]);
			key.Append(csvData[44]);
			key.Append(csvData[46]);
			key.Append(csvData[45]);
			return key.ToString();
		}

		/// <summary>
		/// アイテムキー作成
		/// </summary>
		/// <param name="csvData">CSV行データ</param>
		/// <returns>キー文字列</returns>
		private static string getKeyItem(string[] csvData)
		{
			// The item key extends the list key with the ownership location (58, 59) and seller
			// location (47, 50) that createItem copies. It also adds column 341, which createItem
			// does not copy.
			StringBuilder key = new StringBuilder();
			key.Append(getKey_List(csvData));
			key.Append(csvData[58]);
			key.Append(csvData[59]);
			key.Append(csvData[47]);
			key.Append(csvData[50]);
			key.Append(csvData[341]);
			return key.ToString();
		}

		/// <summary>
		/// LINE IDキー作成
		/// </summary>
		/// <param name="csvData">CSV行データ</param>
		/// <returns>キー文字列</returns>
		private static string getKeyLineItem(string[] csvData)
		{
			// The line key extends the item key with the columns that createLineItem copies,
			// starting with the line number and the sales date.
			StringBuilder key = new StringBuilder();
			key.Append(getKeyItem(csvData));
			key.Append(csvData[117]);
			key.Append(csvData[298]);
			key.Append(csvData[75]);
			key.Append(csvData[145]);
			key.Append(csvData[79]);
			key.Append(csvData[80]);
			key.Append(csvData[149]);
			key.Append(csvData[178]);
			key.Append(csvData[148]);
			key.Append(csvData[261]);
			key.Append(csvData[205]);
			key.Append(csvData[214]);
			key.Append(csvData[249]);
			key.Append(csvData[250]);
			key.Append(csvData[246]);
			key.Append(csvData[245]);
			key.Append(csvData[100]);
			key.Append(csvData[110]);
			key.Append(csvData[112]);
			key.Append(csvData[140]);
			key.Append(csvData[142]);
			key.Append(csvData[143]);
			key.Append(csvData[154]);
			key.Append(csvData[157]);
			key.Append(csvData[161]);
			key.Append(csvData[160]);
			key.Append(csvData[162]);
			key.Append(csvData[163]);
			key.Append(csvData[165]);
			key.Append(csvData[164]);
			key.Append(csvData[166]);
			key.Append(csvData[167]);
			key.Append(csvData[212]);
			key.Append(csvData[206]);
			key.Append(csvData[111]);
			key.Append(csvData[342]);
			return key.ToString();
		}

		/// <summary>
		/// 配列AをA型の配列Bにリサイズ
		/// </summary>
		/// <param name="src">リサイズ元の配列</param>
		/// <param name="newObj">追加オブジェクト</param>
		/// <returns>リサイズ後の配列</returns>
		private static ListOfSalesDataReportItemType[] Redim(ListOfSalesDataReportItemType[] src, ListOfSalesDataReportItemType newObj)
		{
			// The source must not be null, which is why each create method starts its child array
			// at length zero. Every append copies the whole array, so four appends copy 0+1+2+3 =
			// 6 references.
			ListOfSalesDataReportItemType[] dst = new ListOfSalesDataReportItemType[src.Length + 1];
			Array.Copy(src, dst, src.Length);
			dst[src.Length] = newObj;
			return dst;
		}

		/// <summary>
		/// 配列AをA型の配列Bにリサイズ
		/// </summary>
		/// <param name="src">リサイズ元の配列</param>
		/// <param name="newObj">追加オブジェクト</param>
		/// <returns>リサイズ後の配列</returns>
		private static SalesDataReportItemType[] Redim(SalesDataReportItemType[] src, SalesDataReportItemType newObj)
		{
			// This overload appends an item to a list's array in the same way, one copy per call.
			SalesDataReportItemType[] dst = new SalesDataReportItemType[src.Length + 1];
			Array.Copy(src, dst, src.Length);
			dst[src.Length] = newObj;
			return dst;
		}

		/// <summary>
		/// 配列AをA型の配列Bにリサイズ
		/// </summary>
		/// <param name="src">リサイズ元の配列</param>
		/// <param name="newObj">追加オブジェクト</param>
		/// <returns>リサイズ後の配列</returns>
		private static SalesDataReportItemLineItemType[] Redim(SalesDataReportItemLineItemType[] src, SalesDataReportItemLineItemType newObj)
		{
			// This overload appends a line item to an item's array, again copying the existing
			// elements each time.
			SalesDataReportItemLineItemType[] dst = new SalesDataReportItemLineItemType[src.Length + 1];
			Array.Copy(src, dst, src.Length);
			dst[src.Length] = newObj;
			return dst;
		}

		/// <summary>
		/// 売上情報データ単位情報の生成
		/// </summary>
		/// <param name="curLine">CSV行データ</param>
		/// <returns>生成された売上情報データ単位情報</returns>
		private static ListOfSalesDataReportItemType createListOfSalesDataReportItemType(string[] curLine)
		{
			// Only columns 40 to 56 are read here; the item and line-item columns are handled by
			// the other create methods.
			ListOfSalesDataReportItemType list = new ListOfSalesDataReportItemType();

			list.contentVersion = new VersionType();
			list.contentVersion.version = curLine[40];
			list.documentStructureVersion = new VersionType();
			list.documentStructureVersion.version = curLine[41];

			list.extensionInformation = new ExtensionInformationType();
			list.extensionInformation.@namespace = curLine[42];
			list.extensionInformation.version = curLine[43];

			list.buyer = new PartyIdentificationWithJdsaType();
			list.buyer.code = curLine[56];
			list.buyer.gln = curLine[52];
			list.buyer.name = curLine[53];

			list.seller = new PartyIdentificationType();
			list.seller.code = curLine[46];
			list.seller.gln = curLine[44];
			list.seller.name = curLine[45];
			// The empty array lets CreateGC append the first item with Redim straight away.
			list.salesDataReportItem = new SalesDataReportItemType[0];
			return list;
		}

		/// <summary>
		/// 伝票明細情報の生成
		/// </summary>
		/// <param name="curLine">CSV行データ</param>
		/// <returns>生成された伝票明細情報</returns>
		private static SalesDataReportItemType createItem(string[] curLine)
		{
			// The ownership and seller location fields read here are the same columns that
			// getKeyItem adds to the list key.
			SalesDataReportItemType salesDataReportItem = new SalesDataReportItemType();

			salesDataReportItem.ownershipLocation = new StoreIdentificationType();
			salesDataReportItem.ownershipLocation.gln = curLine[58];
			salesDataReportItem.ownershipLocation.name = curLine[59];

			salesDataReportItem.sellerLocation = new OfficeIdentificationType();
			salesDataReportItem.sellerLocation.gln = curLine[47];
			salesDataReportItem.sellerLocation.code = curLine[50];

			// Extension is created empty; no CSV column fills it.
			salesDataReportItem.extension = new ExtensionType();
			// The empty array lets CreateGC append line items straight away.
			salesDataReportItem.lineItem = new SalesDataReportItemLineItemType[0];
			return salesDataReportItem;
		}

		/// <summary>
		/// 伝票行明細情報の生成
		/// </summary>
		/// <param name="curLine">CSV行データ</param>
		/// <returns>生成された伝票行明細情報</returns>
		private static SalesDataReportItemLineItemType createLineItem(string[] curLine)
		{
			// Most fields are copied as raw strings with no checks; only the sales date and the
			// quantity are parsed.
			SalesDataReportItemLineItemType item = new SalesDataReportItemLineItemType();

			item.number = curLine[117];
			item.tradeSummary = new SalesDataReportTradeSummaryType();
			item.tradeSummary.declaredCode = curLine[113];

			// salesDate stays unset for an empty column. Non-empty text goes through
			// DateTime.Parse with the current culture and throws FormatException if it cannot be
			// read.
			if (!string.IsNullOrEmpty(curLine[298]))
			{
				item.tradeSummary.salesDate = DateTime.Parse(curLine[298]);
			}

			item.tradeSummary.tradeTermInfo = new TradeTermInformationType();
			item.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
			item.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
			item.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
			item.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];

			item.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
			item.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
			item.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
			item.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];

			// decimal.Parse follows the current culture, so which decimal and group separators are
			// accepted depends on the thread's culture. Non-numeric text throws FormatException.
			if (!string.IsNullOrEmpty(curLine[261]))
			{
				item.tradeSummary.salesQuantity = decimal.Parse(curLine[261]);
			}

			item.tradeSummary.retailPrice = new PriceInformationType();
			// Prices are copied as text, unlike the quantity, so their format is not checked here.
			item.tradeSummary.retailPrice.taxExclusivePrice = curLine[205];
			item.tradeSummary.retailPrice.taxInclusivePrice = curLine[214];

			item.tradeSummary.retailPriceTotal = new PriceInformationType();
			item.tradeSummary.retailPriceTotal.taxExclusivePrice = curLine[249];
			item.tradeSummary.retailPriceTotal.taxInclusivePrice = curLine[250];

			item.tradeSummary.discount = new SalesDataReportDiscountInformationType();
			item.tradeSummary.discount.discountForAmount = curLine[246];
			item.tradeSummary.discount.discountForRate = curLine[245];
			item.tradeSummary.properSaleCode = curLine[100];
			item.tradeSummary.employeesSalesCode = curLine[110];
			item.tradeSummary.salesClassificationCode = curLine[112];

			item.tradeItemID = new TradeItemIdentificationType();
			item.tradeItemID.tradeItemCode = curLine[140];
			item.tradeItemID.supplierItemCode = curLine[142];
			item.tradeItemID.supplierItemSubCode = curLine[143];
			item.tradeItemID.brandName = curLine[154];
			item.tradeItemID.brandName_sbcs = curLine[157];

			item.color = new TradeItemColorDescriptionWithStandardType();
			item.color.standardCode = curLine[161];
			item.color.makerCode = curLine[160];
			item.color.description = curLine[162];
			item.color.description_sbcs = curLine[163];

			item.size = new TradeItemSizeDescriptionWithStandardType();
			item.size.standardCode = curLine[165];
			item.size.makerCode = curLine[164];
			item.size.description = curLine[166];
			item.size.description_sbcs = curLine[167];

			item.buyerPrice = new PriceInformationType();
			item.buyerPrice.taxExclusivePrice = curLine[212];
			item.buyerPrice.taxInclusivePrice = curLine[206];

			item.displaySpace = new DisplayLocationInformationType();
			item.displaySpace.sellingLocationTypeCode = curLine[111];

			// Ext部はブランク

			item.extension = new ExtensionType();

			return item;
		}

		/// <summary>
		/// ヘッダ情報の生成
		/// </summary>
		/// <param name="curLine">CSV行データ</param>
        public static void createHeader(string[] curLine)
        {
            // Each call discards the thread's previous document and starts a new one. Called on
            // its own, it yields a document whose message has an empty list array.
            result_ = new StandardBusinessDocument();

            // --ヘッダ
            StandardBusinessDocumentHeader sbdh = new StandardBusinessDocumentHeader();
            // Header fields come from columns 0 to 31 of the row, in a fixed order.
            sbdh.HeaderVersion = curLine[0];

            // --送信者 1:
            sbdh.Sender = new Partner[1];
            sbdh.Sender[0] = new Partner();
            sbdh.Sender[0].Identifier = new PartnerIdentification();
            sbdh.Sender[0].Identifier.Authority = curLine[2];
            sbdh.Sender[0].Identifier.Value = curLine[1];

            // --受信者 1:
            sbdh.Receiver = new Partner[1];
            sbdh.Receiver[0] = new Partner();
            sbdh.Receiver[0].Identifier = new PartnerIdentification();
            sbdh.Receiver[0].Identifier.Authority = curLine[4];
            sbdh.Receiver[0].Identifier.Value = curLine[3];

            // --ドキュメント
            sbdh.DocumentIdentification = new DocumentIdentification();
            sbdh.DocumentIdentification.Standard = curLine[5];
            sbdh.DocumentIdentification.TypeVersion = curLine[6];
            sbdh.DocumentIdentification.InstanceIdentifier = curLine[7];
            // CreateGC overwrites this value with a fixed document type right after createHeader
            // returns, so column 8 does not reach its output.
            sbdh.DocumentIdentification.Type = curLine[8];
            // MultipleType is set only when the column is exactly "true" or "false",
            // case-sensitively. Any other text leaves it unchanged.
            if (curLine[9].Equals("true"))
            {
                sbdh.DocumentIdentification.MultipleType = true;
            }
            else if (curLine[9].Equals("false"))
            {
                sbdh.DocumentIdentification.MultipleType = false;
            }
            // Unlike the sales date, this value has no empty check, so column 10 must hold a
            // parsable date or the whole conversion throws.
            sbdh.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);

            // --スコープ
            sbdh.BusinessScope = new Scope[3];  // 3つ固定
            // All three scopes are always allocated. Each one is filled only when its identifier
            // column is non-empty; otherwise it stays a bare Scope object.
            sbdh.BusinessScope[0] = new Scope();    // 通信システムに関する情報
            if (!String.IsNullOrEmpty(curLine[14]))
            {
                // 出力必須項目の場合のみ
                sbdh.BusinessScope[0].Type = "Communication";
                sbdh.BusinessScope[0].InstanceIdentifier = "Test";
                sbdh.BusinessScope[0].Identifier = curLine[14];
            }
            sbdh.BusinessScope[1] = new Scope();    // 最終受取人に関する情報
            if (!String.IsNullOrEmpty(curLine[17]))
            {
                // 出力必須項目の場合のみ
                sbdh.BusinessScope[1].Type = "Communication";
                sbdh.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                sbdh.BusinessScope[1].Identifier = curLine[17];
            }
            sbdh.BusinessScope[2] = new Scope();    // 帳票の範囲識別に関する情報
            // Scope 2 takes its type and instance identifier from columns 18 and 19, but it is
            // filled only when column 20 is non-empty.
            if (!String.IsNullOrEmpty(curLine[20]))
            {
                sbdh.BusinessScope[2].Type = curLine[18];
                sbdh.BusinessScope[2].InstanceIdentifier = curLine[19];
                sbdh.BusinessScope[2].Identifier = curLine[20];
            }

            // --メッセージ
            MessageType message = new MessageType();

            message.entityIdentification = new EntityIdentificationType();
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];

            // メッセージ情報
            message.messageInfo = new MessageInformationType();
            message.messageInfo.senderStationAddress = curLine[22];
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];
            message.messageInfo.immediateReceiverStationAddress = curLine[24];
            message.messageInfo.numberOfTradingDocuments = curLine[25];


            // システム情報 3つ
            message.messageInfo.systemInfo = new SystemInfoType[3];

            // The three system-info entries read key/value pairs from columns 26-27, 28-29 and
            // 30-31.
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = curLine[26];
            message.messageInfo.systemInfo[0].value = curLine[27];

            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = curLine[28];
            message.messageInfo.systemInfo[1].value = curLine[29];

            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = curLine[30];
            message.messageInfo.systemInfo[2].value = curLine[31];

            result_.StandardBusinessDocumentHeader = sbdh;

			// 帳票本体は生成しない。
			message.listOfSalesDataReportItem = new ListOfSalesDataReportItemType[0];

            // CreateGC appends lists to the array in this message, so the message must be stored
            // in result_ before CreateGC continues.
            result_.message = message;
        }
	}
}
