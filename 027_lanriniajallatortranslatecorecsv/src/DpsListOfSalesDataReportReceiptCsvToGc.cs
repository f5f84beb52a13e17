/*
 * Turns a table of already split CSV rows into one StandardBusinessDocument with a header, a
 * message, lists of receipts, receipts and line items. Header and message fields come from the
 * first row only, and every row adds one line item. CreateGC drives the work: it calls
 * createHeader to build the document into the thread-static result_ field, then walks the rows.
 * For each row it compares concatenated key strings with those of the row before to decide when to
 * open a new list or receipt. The create methods copy fixed column positions onto the generated
 * types, and the three Redim overloads append by copying into an array one longer.
 */
using System;
using System.Linq;
using System.Text;

using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_salesdatareportreceipt;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// Holds no instance state; all members are static, and the only state kept between calls is
    /// result_, which createHeader replaces and CreateGC fills and returns.
    /// </summary>
    public class DpsListOfSalesDataReportReceiptCsvToGc
    {
        /// <summary>
        /// Because of ThreadStatic, each thread has its own copy, so conversions running on
        /// different threads do not write into each other's document. A second conversion on the
        /// same thread assigns a new object, leaving a document returned earlier as it was.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// CSV2GCをやっています
        /// </summary>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // Row 0 must exist: an empty csvData throws IndexOutOfRangeException here. Every row
            // needs at least 343 fields, since the key methods read up to index 342.
            String[] curLine = csvData[0];
            // createHeader must run first, because it creates result_ and a message whose list
            // array is empty but not null, which the Redim call below needs. Right after it, the
            // Type read from column 8 is overwritten with a fixed value.
            createHeader(curLine);

            //SBDHのdocumentIdentificationの一部を書き換えている
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_SalesDataReportReceipt";

            // 最初の行の名寄を取る
            ListOfSalesDataReportReceiptType list = createListOfSalesDataReportReceiptType(curLine);
            // The first row always opens the first list, the first receipt inside it and the first
            // line item inside that, so a returned document holds at least one of each.
            result_.message.listOfSalesDataReportReceipt = Redim(result_.message.listOfSalesDataReportReceipt, list);
            SalesDataReportReceiptType receipt = createReceipt(curLine);
            list.salesDataReportReceipt = Redim(list.salesDataReportReceipt, receipt);
            SalesDataReportReceiptLineItemType lineItem = createLineItem(curLine);
            receipt.lineItem = Redim(receipt.lineItem, lineItem);

            //キーを名寄せします
            String keyList = getKey_List(csvData[0]);
            // Keys nest: the receipt key starts with the list key, and the line item key starts
            // with the receipt key. Fields are joined with no separator, so for example adjacent
            // fields "AB","C" and "A","BC" both give "ABC" and count as the same key.
            String keyReceipt = getKeyReceipt(csvData[0]);
            String KeyLineItem = getKeyLineItem(csvData[0]);

            //あとは行数分取っていきます
            if (csvData.Length == 1) return result_;
            for (int i = 1; i < csvData.Length; i++)
            {
                curLine = csvData[i];
                String curKeyList = getKey_List(curLine);
                String curKeyReceipt = getKeyReceipt(curLine);
                String curKeyLineItem = getKeyLineItem(curLine);

                // Only the previous row's key is compared, not every key seen so far, so rows must
                // arrive sorted by group: list keys A, B, A in that order give three lists, not
                // two. Reassigning list makes later receipts attach to the new list.
                if (!keyList.Equals(curKeyList))
                {
                    keyList = curKeyList;
                    list = createListOfSalesDataReportReceiptType(curLine);
                    result_.message.listOfSalesDataReportReceipt = Redim(result_.message.listOfSalesDataReportReceipt, list);
                }
                // The receipt key is tested on its own, after the list test. Reassigning receipt
                // sends the line item below, and those of following rows, into the new receipt.
                if (!keyReceipt.Equals(curKeyReceipt))
                {
                    keyReceipt = curKeyReceipt;
                    receipt = createReceipt(curLine);
                    list.salesDataReportReceipt = Redim(list.salesDataReportReceipt, receipt);
                }
                // Every row after the first adds exactly one line item to the current receipt;
                // rows with identical content are not merged.
                lineItem = createLineItem(curLine);
                receipt.lineItem = Redim(receipt.lineItem, lineItem);
            }
            return result_;
        }

        /// <summary>
        /// getKey_List
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        private static String getKey_List(String[] csvData)
        {
            // Uses the same six columns that createListOfSalesDataReportReceiptType copies into
            // buyer and seller, so adjacent rows equal in these share one list. Columns 40 to 43
            // (versions and extension) are not in the key, so inside a list those values come from
            // the list's first row.
            return new StringBuilder()
           .Append(csvData[52])//購入GLN
           .Append(csvData[56])//購入者コード
           .Append(csvData[53])//購入者名
           .Append(csvData[44])//売上データ報告書受領書信GLN
           .Append(csvData[46])//売上データ報告書受領書信コード
           .Append(csvData[45])//売上データ報告書受領書信社名
           .ToString();
        }

        /// <summary>
        /// getKeyReceipt
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        private static String getKeyReceipt(String[] csvData)
        {
            // Adds the columns createReceipt copies, plus column 341, which createReceipt does not
            // store. Two adjacent rows that differ only in column 341 therefore produce two
            // receipts with identical content.
            return new StringBuilder()
           .Append(getKey_List(csvData))           //階層上のレコード以下を連結
           .Append(csvData[58])//所属
           .Append(csvData[59])//所属名
           .Append(csvData[66])//キャンセルGLN
           .Append(csvData[67])//キャンセル名
           .Append(csvData[47])//売場
           .Append(csvData[50])//売場コード
           .Append(csvData[341])//レシートID
           .ToString();
        }

        /// <summary>
        /// getKeyLineItem
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        private static String getKeyLineItem(String[] csvData)
        {
            // Lists the columns createLineItem reads, in the same order, with column 342 appended.
            // The raw text is used, so "1" and "1.0" in the quantity column count as different
            // even though Decimal.Parse reads them as equal.
            return new StringBuilder()
           .Append(getKeyReceipt(csvData))            //階層上のレコード以下を連結
           .Append(csvData[117])//明細番号
           .Append(csvData[113])//宣言コード
           .Append(csvData[114])//販売区分
           .Append(csvData[139])//端末番号
           .Append(csvData[138])//処理番号
           .Append(csvData[298])//販売年月日
           .Append(csvData[299])//販売時刻
           .Append(csvData[310])//店員ID
           .Append(csvData[115])//対象分類
           .Append(csvData[116])//対象補助分類
           .Append(csvData[75])//売価登録番号
           .Append(csvData[145])//ｶﾃｺﾞﾘｰ番号
           .Append(csvData[79])//分類コード
           .Append(csvData[80])//分類名称
           .Append(csvData[149])//商品コード
           .Append(csvData[178])//品番コード
           .Append(csvData[148])//品種番号
           .Append(csvData[261])//数量
           .Append(csvData[205])//単価_税抜
           .Append(csvData[214])//単価_税込
           .Append(csvData[247])//売上計-値下額
           .Append(csvData[248])//売上値計-値下額
           .Append(csvData[246])//値引額
           .Append(csvData[245])//値引率
           .Append(csvData[100])//本来分類
           .Append(csvData[110])//社販区分
           .Append(csvData[112])//売上分類
           .Append(csvData[140])//JAN
           .Append(csvData[142])//メーカー品番
           .Append(csvData[143])//メーカー品番サブ
           .Append(csvData[154])//輸入者ブランド名
           .Append(csvData[157])//輸入者ブランド名カナ
           .Append(csvData[161])//カラーコード
           .Append(csvData[160])//カラーコード番号
           .Append(csvData[162])//カラー名
           .Append(csvData[163])//カラー名カナ
           .Append(csvData[165])//サイズコード
           .Append(csvData[164])//サイズコード番号
           .Append(csvData[166])//サイズ名
           .Append(csvData[167])//サイズ名カナ
           .Append(csvData[212])//購入単価_税抜
           .Append(csvData[206])//購入単価_税込
           .Append(csvData[111])//ディスプレイ区分
           .Append(csvData[342])//レシート行番
           .ToString();
        }

        /// <summary>
        /// ListOfSalesDataReportReceiptTypeのRedimを記述します
        /// </summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        private static ListOfSalesDataReportReceiptType[] Redim(ListOfSalesDataReportReceiptType[] src, ListOfSalesDataReportReceiptType newObj)
        {
            // Appends by allocating a one-longer array and copying: for src of length 2, retObj
            // has length 3 and newObj lands at index 2. src must not be null, which is why each
            // parent starts its child array at length zero. Appending n items one by one copies
            // n(n-1)/2 references in total.
            ListOfSalesDataReportReceiptType[] retObj = new ListOfSalesDataReportReceiptType[src.Length + 1];
            Array.Copy(src, retObj, src.Length);
            retObj[src.Length] = newObj;
            return retObj;
        }

        /// <summary>
        /// SalesDataReportReceiptTypeを行います
        /// </summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        private static SalesDataReportReceiptType[] Redim(SalesDataReportReceiptType[] src, SalesDataReportReceiptType newObj)
        {
            // Same copy-and-append pattern as the list overload. src itself is not changed, so
            // CreateGC assigns the returned array back to the owning receipt list.
            SalesDataReportReceiptType[] retObj = new SalesDataReportReceiptType[src.Length + 1];
            Array.Copy(src, retObj, src.Length);
            retObj[src.Length] = newObj;
            return retObj;
        }

        /// <summary>
        /// SalesDataReportReceiptLineItemTypeを行います
        /// </summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        private static SalesDataReportReceiptLineItemType[] Redim(SalesDataReportReceiptLineItemType[] src, SalesDataReportReceiptLineItemType newObj)
        {
            // Line item overload of the same pattern; it runs once per row, so a receipt with many
            // rows has its whole array recopied on each append.
            SalesDataReportReceiptLineItemType[] retObj = new SalesDataReportReceiptLineItemType[src.Length + 1];
            Array.Copy(src, retObj, src.Length);
            retObj[src.Length] = newObj;
            return retObj;
        }

        /// <summary>
        /// ListOfSalesDataReportReceiptTypeを行います
        /// </summary>
        /// <param name="curLine"></param>
        /// <returns></returns>
        private static ListOfSalesDataReportReceiptType createListOfSalesDataReportReceiptType(String[] curLine)
        {
            // Built from the first row of each list group; later rows in the group only add
            // receipts and line items and never update these fields.
            ListOfSalesDataReportReceiptType result = new ListOfSalesDataReportReceiptType(); // NOCHK ListOfSalesDataReportReceiptTypeを作っている
            result.contentVersion = new VersionType(); // NOCHK VersionTypeを作っている
            result.contentVersion.version = curLine[40]; // コンテンツバージョン
            result.documentStructureVersion = new VersionType(); // NOCHK VersionTypeを作っている

            result.documentStructureVersion.version = curLine[41]; // 文書構造バージョン

            result.extensionInformation = new ExtensionInformationType(); // NOCHK ExtensionInformationTypeを作っている
            result.extensionInformation.@namespace  = curLine[42]; // 拡張情報_名前空間
            result.extensionInformation.version = curLine[43]; // 拡張情報_バージョン

            // buyer and seller take the same columns as getKey_List, so a change in any of them
            // between adjacent rows starts a new list.
            result.buyer = new PartyIdentificationWithJdsaType(); // NOCHK PartyIdentificationWithJdsaTypeを作っている
            result.buyer.code = curLine[56]; // 購入者コード
            result.buyer.gln = curLine[52]; // 購入者GLN
            result.buyer.name = curLine[53]; // 購入者名
            
            result.seller = new PartyIdentificationType(); // NOCHK PartyIdentificationTypeを作っている
            result.seller.code = curLine[46]; // 受領書信者コード
            result.seller.gln = curLine[44]; // 受領書信者GLN
            result.seller.name = curLine[45]; // 受領書信者名

            // 配列型の作成
            result.salesDataReportReceipt = new SalesDataReportReceiptType[0]; // NOCHK SalesDataReportReceiptTypeを作っている

            return result;
        }

        /// <summary>
        /// SalesDataReportReceiptTypeを行います
        /// </summary>
        /// <param name="curLine"></param>
        /// <returns></returns>
        private static SalesDataReportReceiptType createReceipt(String[] curLine)
        {
            // Filled from the first row of a receipt group; its location columns are the ones
            // getKeyReceipt adds to the list key.
            SalesDataReportReceiptType result = new SalesDataReportReceiptType(); // NOCHK SalesDataReportReceiptTypeを作っている
            result.ownershipLocation = new StoreIdentificationType(); // NOCHK StoreIdentificationTypeを作っている
            result.ownershipLocation.gln = curLine[58]; // 所属GLN
            result.ownershipLocation.name = curLine[59]; // 所属名
            result.cancellationLocation = new StoreIdentificationType(); // NOCHK StoreIdentificationTypeを作っている
            result.cancellationLocation.gln = curLine[66]; // キャンセル場所GLN
            result.cancellationLocation.name = curLine[67]; // キャンセル場所名

            result.sellerLocation = new OfficeIdentificationType(); // NOCHK OfficeIdentificationTypeを作っている
            result.sellerLocation.gln = curLine[47]; // 売場GLN
            result.sellerLocation.code = curLine[50]; // 売場コード

            // note0000の拡張部が何か不明なため、空になるように処理しています

            result.extension = new ExtensionType();
            // Starts at length zero so that the first Redim call for this receipt has a non-null
            // array whose Length it can read.
            result.lineItem = new SalesDataReportReceiptLineItemType[0]; // NOCHK SalesDataReportReceiptLineItemTypeを作っている

            return result;
        }

        /// <summary>
        /// SalesDataReportReceiptLineItemTypeを行います
        /// </summary>
        /// <param name="curLine"></param>
        /// <returns></returns>
        private static SalesDataReportReceiptLineItemType createLineItem(String[] curLine)
        {
            // Values are copied as raw strings, except the sales date, the sales time and the
            // quantity, which are parsed.
            SalesDataReportReceiptLineItemType result = new SalesDataReportReceiptLineItemType(); // NOCHK SalesDataReportReceiptLineItemTypeを作っている

            // 単項目
            result.number = curLine[117]; // 明細行番号

            result.tradeSummary = new SalesDataReportReceiptTradeSummaryType(); // NOCHK SalesDataReportReceiptTradeSummaryTypeを作っている
            result.tradeSummary.declaredCode = curLine[113]; // 宣言コード
            result.tradeSummary.posInfo = new PosInformationType(); // NOCHK PosInformationTypeを作っている
            result.tradeSummary.posInfo.tradeClassificationCode = curLine[114]; // 販売区分コード
            result.tradeSummary.posInfo.terminalNumber = curLine[139]; // 端末番号
            result.tradeSummary.posInfo.receiptNumber = curLine[138]; // 処理番号
            // A null or empty date column leaves salesDate at its default. A non-empty one that
            // DateTime.Parse cannot read under the current culture throws FormatException and ends
            // the whole conversion.
            if (!String.IsNullOrEmpty(curLine[298]))
            {
                result.tradeSummary.posInfo.salesDate = DateTime.Parse(curLine[298]); // 販売日時
            }
            if (!String.IsNullOrEmpty(curLine[299]))
            {
                // Parsed as a full DateTime; for text holding only a time, DateTime.Parse fills in
                // the current date.
                result.tradeSummary.posInfo.salesTime = DateTime.Parse(curLine[299]); // 販売時刻
            }
            result.tradeSummary.posInfo.salespersonID = curLine[310]; // 店員ID
            result.tradeSummary.posInfo.targetClassification = curLine[115]; // 対象分類
            result.tradeSummary.posInfo.targetSubClassification = curLine[116]; // 対象補助分類
            result.tradeSummary.tradeTermInfo = new TradeTermInformationType(); // NOCHK TradeTermInformationTypeを作っている
            result.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75]; // 売価場コード
            result.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145]; // 購入者カテゴリー番号
            result.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79]; // 購入者分類コード
            result.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80]; // 購入者分類名
            result.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType(); // NOCHK TradeBuyerInformationTypeを作っている
            result.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149]; // 購入者商品コード
            result.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178]; // 購入者品番コード
            result.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148]; // 品種番号(Buycom)
            // An empty quantity leaves salesQuantity unset. Decimal.Parse follows the current
            // culture, so whether a comma or a period is read as the decimal separator depends on
            // the locale, and unreadable text throws FormatException.
            if (!String.IsNullOrEmpty(curLine[261]))
            {
                result.tradeSummary.salesQuantity = Decimal.Parse(curLine[261]); // 取引数量
            }
            result.tradeSummary.retailPrice = new PriceInformationType(); // NOCHK PriceInformationTypeを作っている
            // Prices, totals and discounts are stored as text without parsing, so their format is
            // not checked here.
            result.tradeSummary.retailPrice.taxExclusivePrice = curLine[205]; // 税抜き単価
            result.tradeSummary.retailPrice.taxInclusivePrice = curLine[214]; // 税込単価
            result.tradeSummary.retailPriceTotal = new PriceInformationType(); // NOCHK PriceInformationTypeを作っている
            result.tradeSummary.retailPriceTotal.taxExclusivePrice = curLine[247]; // 売上計-値下額
            result.tradeSummary.retailPriceTotal.taxInclusivePrice = curLine[248]; // 売上値計-値下額
            result.tradeSummary.discount = new SalesDataReportDiscountInformationType(); // NOCHK SalesDataReportDiscountInformationTypeを作っている
            result.tradeSummary.discount.discountForAmount = curLine[246]; // 値引額
            result.tradeSummary.discount.discountForRate = curLine[245]; // 値引率
            result.tradeSummary.properSaleCode = curLine[100]; // 本来分類
            result.tradeSummary.employeesSalesCode = curLine[110]; // 社販区分
            result.tradeSummary.salesClassificationCode = curLine[112]; // 売上分類

            result.tradeItemID = new TradeItemIdentificationType(); // NOCHK TradeItemIdentificationTypeを作っている
            result.tradeItemID.tradeItemCode = curLine[140]; // 取引商品コード
            result.tradeItemID.supplierItemCode = curLine[142]; // 供給商品コード
            result.tradeItemID.supplierItemSubCode = curLine[143]; // 供給商品品番コード
            result.tradeItemID.brandName = curLine[154]; // ブランド名
            result.tradeItemID.brandName_sbcs = curLine[157]; // ブランド名(半角カナ)
            result.color = new TradeItemColorDescriptionWithStandardType(); // NOCHK TradeItemColorDescriptionWithStandardTypeを作っている
            result.color.standardCode = curLine[161]; // カラーコードの値
            result.color.makerCode = curLine[160]; // 商品カラーコード
            result.color.description = curLine[162]; // カラー名
            result.color.description_sbcs = curLine[163]; // カラー名(半角カナ)
            result.size = new TradeItemSizeDescriptionWithStandardType(); // NOCHK TradeItemSizeDescriptionWithStandardTypeを作っている
            result.size.standardCode = curLine[165]; // サイズコードの値
            result.size.makerCode = curLine[164]; // 商品サイズコード
            result.size.description = curLine[166]; // サイズ名
            result.size.description_sbcs = curLine[167]; // サイズ名(半角カナ)
            result.buyerPrice = new PriceInformationType(); // NOCHK PriceInformationTypeを作っている
            result.buyerPrice.taxExclusivePrice = curLine[212]; // 購入単価_税抜
            result.buyerPrice.taxInclusivePrice = curLine[206]; // 購入単価_税込

            result.displaySpace = new DisplayLocationInformationType(); // NOCHK DisplayLocationInformationTypeを作っている
            result.displaySpace.sellingLocationTypeCode = curLine[111]; // ディスプレイ区分

            result.extension = new ExtensionType(); // NOCHK ExtensionTypeを作っている

            return result;
        }

        /// <summary>
        /// createHeaderを記述します
        /// </summary>
        /// <param name="curLine"></param>
        public static void createHeader(String[] curLine)
        {
            // Creates a new document on each call, so any earlier result_ on this thread is
            // dropped rather than cleared in place. CreateGC calls this with the first row only,
            // so header columns in later rows have no effect.
            result_ = new StandardBusinessDocument(); // NOCHK StandardBusinessDocumentを作っている
            StandardBusinessDocumentHeader header = new StandardBusinessDocumentHeader(); // NOCHK StandardBusinessDocumentHeaderを作っている
            header.HeaderVersion = curLine[0]; // ヘッダーバージョン

            header.Sender = new Partner[1]; // NOCHK Partnerを作っている
            header.Sender[0] = new Partner(); // NOCHK Partnerを作っている
            header.Sender[0].Identifier = new PartnerIdentification(); // NOCHK PartnerIdentificationを作っている
            // Value comes from column 1 and Authority from column 2; the receiver below follows
            // the same pattern with columns 3 and 4.
            header.Sender[0].Identifier.Authority = curLine[2]; // プロパティ
            header.Sender[0].Identifier.Value = curLine[1]; // プロパティ
            header.Receiver = new Partner[1]; // NOCHK Partnerを作っている
            header.Receiver[0] = new Partner(); // NOCHK Partnerを作っている
            header.Receiver[0].Identifier = new PartnerIdentification(); // NOCHK PartnerIdentificationを作っている
            header.Receiver[0].Identifier.Authority = curLine[4]; // プロパティ
            header.Receiver[0].Identifier.Value = curLine[3]; // プロパティ

            header.DocumentIdentification = new DocumentIdentification(); // NOCHK DocumentIdentificationを作っている
            header.DocumentIdentification.Standard = curLine[5]; // 標準
            header.DocumentIdentification.TypeVersion = curLine[6]; // タイプバージョン
            header.DocumentIdentification.InstanceIdentifier = curLine[7]; // インスタンス識別子
            header.DocumentIdentification.Type = curLine[8]; // タイプ
            // The comparison is exact and case-sensitive: "True", "1" or an empty field matches
            // neither branch, and MultipleType keeps its default.
            if (curLine[9].Equals("true"))
            {
                header.DocumentIdentification.MultipleType = true; // 複数種識別
            }
            else if (curLine[9].Equals("false"))
            {
                header.DocumentIdentification.MultipleType = false; // 複数種識別
            }
            // Parsed without an emptiness check, unlike the line item dates, so an empty or
            // unreadable column 10 throws FormatException before any list is built.
            header.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]); // 作成日時

            // There are always three scopes. Each slot gets an empty Scope object and is filled
            // only when its identifier column is non-empty.
            header.BusinessScope = new Scope[3]; // NOCHK Scopeを作っている
            header.BusinessScope[0] = new Scope(); // NOCHK Scopeを作っている
            if (!String.IsNullOrEmpty(curLine[14]))
            {
                // Scopes 0 and 1 use fixed Type and InstanceIdentifier text and take only the
                // Identifier from the row, from columns 14 and 17.
                header.BusinessScope[0].Type = "Communication"; // タイプ
                header.BusinessScope[0].InstanceIdentifier = "Test"; // 取引先のルール
                header.BusinessScope[0].Identifier = curLine[14]; // 取引先メッセージ格納ドキュメントの一番内側の電文要素 BuyCom準拠メッセージでは<message>要素
            }
            header.BusinessScope[1] = new Scope(); // NOCHK Scopeを作っている
            if (!String.IsNullOrEmpty(curLine[17]))
            {
                header.BusinessScope[1].Type = "Communication"; // プロパティ
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver"; // プロパティ
                header.BusinessScope[1].Identifier = curLine[17]; // プロパティ
            }
            header.BusinessScope[2] = new Scope(); // NOCHK Scopeを作っている
            // Scope 2 takes all three values from columns 18 to 20, but only when column 20 is
            // non-empty; otherwise columns 18 and 19 are ignored too.
            if (!String.IsNullOrEmpty(curLine[20]))
            {
                header.BusinessScope[2].Type = curLine[18]; // プロパティ
                header.BusinessScope[2].InstanceIdentifier = curLine[19]; // プロパティ
                header.BusinessScope[2].Identifier = curLine[20]; // プロパティ
            }
            // Messageを作っています

            MessageType message = new MessageType(); // NOCHK MessageTypeを作っている
            message.entityIdentification = new EntityIdentificationType(); // NOCHK EntityIdentificationTypeを作っている
            message.entityIdentification.uniqueCreatorIdentification = curLine[21]; // メッセージID
            message.messageInfo = new MessageInformationType(); // NOCHK MessageInformationTypeを作っている
            message.messageInfo.senderStationAddress = curLine[22]; // メッセージがでるところ
            message.messageInfo.ultimateReceiverStationAddress = curLine[23]; // エンドポイント
            message.messageInfo.immediateReceiverStationAddress = curLine[24]; // メッセージの送られる先
            // Copied as text from the row, not counted from the line items built later, so it can
            // differ from the real number of line items.
            message.messageInfo.numberOfTradingDocuments = curLine[25]; // 明細数
            //プロパティを配列としていきます
            message.messageInfo.systemInfo = new SystemInfoType[3];
            // Three key/value pairs from the column pairs 26/27, 28/29 and 30/31. Entries are
            // created whatever those columns hold, so there are always three of them.
            message.messageInfo.systemInfo[0] = new SystemInfoType(); // NOCHK SystemInfoを作っている
            message.messageInfo.systemInfo[0].key = curLine[26]; // 識別子
            message.messageInfo.systemInfo[0].value = curLine[27]; // 値
            message.messageInfo.systemInfo[1] = new SystemInfoType(); // NOCHK SystemInfoを作っている
            message.messageInfo.systemInfo[1].key = curLine[28]; // 識別子
            message.messageInfo.systemInfo[1].value = curLine[29]; // 値
            message.messageInfo.systemInfo[2] = new SystemInfoType(); // NOCHK SystemInfoを作っている
            message.messageInfo.systemInfo[2].key = curLine[30]; // 識別子
            message.messageInfo.systemInfo[2].value = curLine[31]; // 値

            //あとは入れるだけ
            result_.StandardBusinessDocumentHeader = header;
            // The empty array has to be in place before CreateGC's first Redim call, which reads
            // its Length.
            message.listOfSalesDataReportReceipt = new ListOfSalesDataReportReceiptType[0]; // NOCHK ListOfSalesDataReportReceiptTypeを作っている
            result_.message = message;
        }
    }
}
