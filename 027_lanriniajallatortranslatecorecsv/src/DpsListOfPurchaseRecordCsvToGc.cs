/*
 * Converts DPS sales-slip rows, already split into string fields, into a department-store standard
 * GC object tree rooted at StandardBusinessDocument. CreateGC first calls createHeader on the
 * first row. That call builds the header and message info and stores the new document in result_.
 * Because result_ is ThreadStatic, calls on different threads each work on their own document.
 * CreateGC then overwrites the header's document type with a fixed value and walks every row,
 * nesting five levels: list, appropriation section, purchase record, trade line item and line
 * item. At each level, a composite key built from the row is compared with the previous row's key.
 * When the key changes, a new node is built from the row and appended to the current parent with
 * Redim. The line item level instead gets one node for every row.
 */
using System;
using System.Linq;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_purchaserecord;
using lanrinia.jallator.translate.common.department.v1_0.gc;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// DPS売上票データをデパート業界標準GCに変換する
    /// </summary>
    public class DpsListOfPurchaseRecordCsvToGc
    {
        /// <summary>
        /// デパート業界標準GCオブジェクト.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// 配列をSalesJournalRecord型にキャストしてデパート業界標準GCを作る.
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            //1行目を取得
            String[] curLine = csvData[0];

            //DPSヘッダー情報をセット
            createHeader(curLine);

            //DPS独自
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_PurchaseRecord";

            //最初の行のリスト種類包含単位を作成
            ListOfPurchaseRecordType curListOfPurchaseRecordType             = createListOfPurchaseRecordType(curLine);
            // Row 0 always opens one node at every level. After these five appends, each child
            // array holds exactly one element, and the cur* variables point at the newest node of
            // each level. The loop below appends children to those nodes.
            result_.message.listOfPurchaseRecord = Redim(result_.message.listOfPurchaseRecord, curListOfPurchaseRecordType);
            //売上明細包含単位
            PurchaseRecordAppropriationSectionType currentDetailList             = createAppropriationSection(curLine);
            curListOfPurchaseRecordType.appropriationSection = Redim(curListOfPurchaseRecordType.appropriationSection, currentDetailList);
            //売上レシート包含単位
            PurchaseRecordType currentReceipt             = createPurchaseRecord(curLine);
            currentDetailList.purchaseRecord = Redim(currentDetailList.purchaseRecord, currentReceipt);
            //売上商品包含単位
            PurchaseRecordTradeLineItemType currentTradeItem             = createTradeLineItem(curLine);
            currentReceipt.tradeLineItem = Redim(currentReceipt.tradeLineItem, currentTradeItem);
            //リスト包含単位
            PurchaseRecordLineItemType curList             = createLineItemType(curLine);
            // Redim returns a new array, so its result must be assigned back to the parent's
            // field. The cur* variables hold references to the nodes themselves, so later appends
            // into their child arrays still show up in the tree under result_.
            currentTradeItem.lineItem = Redim(currentTradeItem.lineItem, curList);


            //キー項目をセットする
            String oldKeyList_ = getKey_List(csvData[0]);
            // The keys of row 0 seed the previous-row keys. Each key starts with the key of the
            // level above. So a change at any level also changes every key beneath it, which
            // forces fresh child nodes under a freshly opened parent.
            String oldKeyDetailList = getKeyAppropriationSection(csvData[0]);
            String oldKeyReceipt = getKeyPurchaseRecord(csvData[0]);
            String oldKeyTradeItem = getKeyTradeLineItem(csvData[0]);
            String oldKeyList = getKeyLineItem(csvData[0]);

            //行数が1行の場合は処理中断
            if (csvData.Length == 1)
            {
                // With a single row, the tree already holds exactly one node at each level, so it
                // is returned as built.
                return result_;
            }

            //配列に２行目があれば
            for (int count = 1; count < csvData.Length; count++)
            {
                //行を取得
                curLine = csvData[count];

                //キー項目を取得
                String keyList_ = getKey_List(curLine);
                // Keys are rebuilt from scratch for each row. Each key method calls the one above
                // it, so the list key is recomputed inside every deeper key.
                String keyDetailList = getKeyAppropriationSection(curLine);
                String keyReceipt = getKeyPurchaseRecord(curLine);
                String keyTradeItem = getKeyTradeLineItem(curLine);
                String keyList = getKeyLineItem(curLine);

                //帳票種類包含単位のキーが変わったら
                if (!oldKeyList_.Equals(keyList_))
                {
                    //キーを更新
                    oldKeyList_ = keyList_;

                    // The new list node starts with an empty appropriationSection array. The
                    // section key contains the list key, so the section check below also fires for
                    // this same row. The new list therefore never ends up without a section.
                    curListOfPurchaseRecordType = createListOfPurchaseRecordType(curLine);
                    result_.message.listOfPurchaseRecord = Redim(result_.message.listOfPurchaseRecord, curListOfPurchaseRecordType);
                }

                //内訳明細包含単位のキーが変わったら
                if (!oldKeyDetailList.Equals(keyDetailList))
                {
                    //キーを更新
                    oldKeyDetailList = keyDetailList;

                    // Keys are compared only with the immediately preceding row. Two runs of rows
                    // with equal keys, separated by a row with another key, become two separate
                    // sections rather than being merged.
                    currentDetailList = createAppropriationSection(curLine);
                    curListOfPurchaseRecordType.appropriationSection = Redim(curListOfPurchaseRecordType.appropriationSection, currentDetailList);
                }

                //売上明細包含単位のキーが変わったら
                if (!oldKeyReceipt.Equals(keyReceipt))
                {
                    //キーを更新
                    oldKeyReceipt = keyReceipt;

                    // This opens a new purchase record under the current section. Because the key
                    // nests, it also happens whenever the list or section changed on this row.
                    currentReceipt = createPurchaseRecord(curLine);
                    currentDetailList.purchaseRecord = Redim(currentDetailList.purchaseRecord, currentReceipt);
                }

                //売上商品包含単位のキーが変わったら
                if (!oldKeyTradeItem.Equals(keyTradeItem))
                {
                    //キーを更新
                    oldKeyTradeItem = keyTradeItem;

                    // This opens a new trade line item under the current purchase record,
                    // including whenever any upper level changed on this row.
                    currentTradeItem = createTradeLineItem(curLine);
                    currentReceipt.tradeLineItem = Redim(currentReceipt.tradeLineItem, currentTradeItem);
                }

                //リスト項目包含単位は必ず作成
                curList = createLineItemType(curLine);
                // Every row yields exactly one line item, so the total number of line items equals
                // csvData.Length. For example, three rows that agree on all upper keys give one
                // node per upper level and three line items under a single trade line item.
                currentTradeItem.lineItem = Redim(currentTradeItem.lineItem, curList);

            }

            // result_ stays set on this thread after the return. The next createHeader call on the
            // same thread replaces it with a new document.
            return result_;
        }


        ////キー項目取得

        private static String getKey_List(String[] csvData)
        {
            // These six columns are the buyer and seller gln, code and name that
            // createListOfPurchaseRecordType reads. A row with a different buyer or seller
            // therefore opens a new list node.
            return new StringBuilder().Append(csvData[52])
             .Append(csvData[56])
             .Append(csvData[53])
             .Append(csvData[44])
             .Append(csvData[46])
             .Append(csvData[45])
            .ToString();
        }
        /// <summary>
        /// Extends the list key with the payer, ownership location and seller location columns that
        /// createAppropriationSection reads. It also adds column 341, which that method does not
        /// store but which still splits sections when it differs.
        /// </summary>
        private static String getKeyAppropriationSection(String[] csvData)
        {
            return new StringBuilder().Append(getKey_List(csvData))
             .Append(csvData[55])
             .Append(csvData[54])
             .Append(csvData[58])
             .Append(csvData[59])
             .Append(csvData[47])
             .Append(csvData[50])
             .Append(csvData[341])
            .ToString();
        }
        /// <summary>
        /// Extends the section key with every column createPurchaseRecord reads, plus column 342.
        /// The comparison is on raw text, before any parsing. So a tax rate written as 8 on one row
        /// and 8.0 on the next starts a new purchase record even though both parse to the same
        /// decimal.
        /// </summary>
        private static String getKeyPurchaseRecord(String[] csvData)
        {
            return new StringBuilder().Append(getKeyAppropriationSection(csvData))
             .Append(csvData[81])
             .Append(csvData[125])
             .Append(csvData[265])
             .Append(csvData[130])
             .Append(csvData[75])
             .Append(csvData[145])
             .Append(csvData[79])
             .Append(csvData[80])
             .Append(csvData[303])
             .Append(csvData[322])
             .Append(csvData[251])
             .Append(csvData[253])
             .Append(csvData[238])
             .Append(csvData[233])
             .Append(csvData[244])
             .Append(csvData[342])
            .ToString();
        }
        /// <summary>
        /// Adds the columns createTradeLineItem reads, plus column 343. The highest index used
        /// anywhere in this class is 343, so every row needs at least 344 fields; a shorter row
        /// makes the key methods throw IndexOutOfRangeException.
        /// </summary>
        private static String getKeyTradeLineItem(String[] csvData)
        {
            return new StringBuilder().Append(getKeyPurchaseRecord(csvData))
             .Append(csvData[126])
             .Append(csvData[98])
             .Append(csvData[149])
             .Append(csvData[178])
             .Append(csvData[148])
             .Append(csvData[226])
             .Append(csvData[225])
             .Append(csvData[227])
             .Append(csvData[330])
             .Append(csvData[111])
             .Append(csvData[100])
             .Append(csvData[343])
            .ToString();
        }
        /// <summary>
        /// Adds every column createLineItemType reads on top of the trade line item key, giving the
        /// deepest key of the five.
        /// </summary>
        private static String getKeyLineItem(String[] csvData)
        {
            return new StringBuilder().Append(getKeyTradeLineItem(csvData))
             .Append(csvData[117])
             .Append(csvData[139])
             .Append(csvData[138])
             .Append(csvData[140])
             .Append(csvData[142])
             .Append(csvData[143])
             .Append(csvData[154])
             .Append(csvData[157])
             .Append(csvData[340])
             .Append(csvData[161])
             .Append(csvData[160])
             .Append(csvData[162])
             .Append(csvData[163])
             .Append(csvData[165])
             .Append(csvData[164])
             .Append(csvData[166])
             .Append(csvData[167])
             .Append(csvData[212])
             .Append(csvData[206])
             .Append(csvData[205])
             .Append(csvData[214])
             .Append(csvData[187])
             .Append(csvData[183])
             .Append(csvData[266])
            .ToString();
        }



        ////ユーティリティメソッド群
         
         
        //配列に新規登録
        private static ListOfPurchaseRecordType[] Redim(ListOfPurchaseRecordType[] src, ListOfPurchaseRecordType newObj)
        {
            // Appends by copying. It allocates an array one element longer, copies the old
            // elements in order, and puts newObj last. For example, a source of length 2 gives a
            // 3-element array with newObj at index 2. src must not be null, which holds because
            // every create method starts its child array empty. Callers must store the returned
            // array, since src itself is left unchanged.
            ListOfPurchaseRecordType[] dest = new ListOfPurchaseRecordType[src.Length + 1];
            System.Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;

            return dest;
        }

        /// <summary>
        /// Same copy-and-append as the overload above, here for appropriation sections.
        /// </summary>
        private static PurchaseRecordAppropriationSectionType[] Redim(PurchaseRecordAppropriationSectionType[] src, PurchaseRecordAppropriationSectionType newObj)
        {
            PurchaseRecordAppropriationSectionType[] dest = new PurchaseRecordAppropriationSectionType[src.Length + 1];
            System.Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;

            return dest;
        }
         

        //配列に新規登録
        private static PurchaseRecordType[] Redim(PurchaseRecordType[] src, PurchaseRecordType newObj)
        {
            // Same copy-and-append, for purchase records under a section.
            PurchaseRecordType[] dest = new PurchaseRecordType[src.Length + 1];

            System.Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;

            return dest;
        }

        //配列に新規登録
        private static PurchaseRecordTradeLineItemType[] Redim(PurchaseRecordTradeLineItemType[] src, PurchaseRecordTradeLineItemType newObj)
        {
            // Same copy-and-append, for trade line items under a purchase record.
            PurchaseRecordTradeLineItemType[] dest = new PurchaseRecordTradeLineItemType[src.Length + 1];

            System.Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;

            return dest;
        }

        //配列に新規登録
        private static PurchaseRecordLineItemType[] Redim(PurchaseRecordLineItemType[] src, PurchaseRecordLineItemType newObj)
        {
            // Same copy-and-append, for line items under a trade line item.
            PurchaseRecordLineItemType[] dest = new PurchaseRecordLineItemType[src.Length + 1];

            System.Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;

            return dest;
        }

        /////帳票種類包含単位
        private static ListOfPurchaseRecordType createListOfPurchaseRecordType(String[] curLine)
        {

            //帳票種類包含単位を作る
            ListOfPurchaseRecordType result             = new ListOfPurchaseRecordType();

            // Version and extension values come only from the row that opens this list. Later rows
            // in the same list do not update them, even if those columns differ, because these
            // columns are not part of the list key.
            result.contentVersion             = new VersionType();
            result.contentVersion.version = curLine[40];

            result.documentStructureVersion             = new VersionType();
            result.documentStructureVersion.version = curLine[41];

            result.extensionInformation             = new ExtensionInformationType();
            result.extensionInformation.@namespace = curLine[42];
            result.extensionInformation.version = curLine[43];

            // Buyer and seller are filled from exactly the columns that make up getKey_List, so
            // every row grouped under this node carries the same buyer and seller.
            result.buyer             = new PartyIdentificationWithJdsaType();
            result.buyer.code = curLine[56];
            result.buyer.gln = curLine[52];
            result.buyer.name = curLine[53];

            result.seller             = new PartyIdentificationType();
            result.seller.code = curLine[46];
            result.seller.gln = curLine[44];
            result.seller.name = curLine[45];


            // Starts empty so that the first Redim call on it has a non-null source.
            result.appropriationSection = new PurchaseRecordAppropriationSectionType[0];

            return result;
        }


        /////売上明細包含単位
        private static PurchaseRecordAppropriationSectionType createAppropriationSection(String[] curLine)
        {
            //売上明細包含単位を作る
            PurchaseRecordAppropriationSectionType result             = new PurchaseRecordAppropriationSectionType();

            // Payer, ownership location and seller location here match the columns used in
            // getKeyAppropriationSection.
            result.payer             = new CorporationIdentificationType();
            result.payer.gln = curLine[55];
            result.payer.name = curLine[54];


            result.ownershipLocation             = new StoreIdentificationType();
            result.ownershipLocation.gln = curLine[58];
            result.ownershipLocation.name = curLine[59];

            result.sellerLocation             = new OfficeIdentificationType();
            result.sellerLocation.gln = curLine[47];
            result.sellerLocation.code = curLine[50];

            // An empty ExtensionType is attached; no column fills it.
            result.@extension             = new ExtensionType();

            // Starts empty so CreateGC can append purchase records through Redim.
            result.purchaseRecord = new PurchaseRecordType[0];

            return result;
        }

        /////売上レシート包含単位
        private static PurchaseRecordType createPurchaseRecord(String[] curLine)
        {
            //売上レシート包含単位を作る
            PurchaseRecordType result             = new PurchaseRecordType();

            result.tradeSummary             = new PurchaseRecordTradeSummaryType();
            result.tradeSummary.purchaseClassificationCode = curLine[81];
            result.tradeSummary.tradeNumber = curLine[125];
            result.tradeSummary.originalNumber = curLine[265];
            result.tradeSummary.orderTradeNumber = curLine[130];

            result.tradeSummary.tradeTermInfo             = new TradeTermInformationType();
            result.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
            result.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
            result.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
            result.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];
            // Parsed only when non-empty, so a blank column leaves the date unset. DateTime.Parse
            // uses the current culture and throws FormatException on unreadable text, which aborts
            // the whole conversion.
            if (!String.IsNullOrEmpty(curLine[303]))
            {
                result.tradeSummary.accountsPayableDate = DateTime.Parse(curLine[303]);
            }
            result.tradeSummary.returnNote = curLine[322];

            result.taxInfo             = new TaxInformationType();
            result.taxInfo.taxTypeCode = curLine[251];
            // Same rule as the date: the tax rate is parsed with Decimal.Parse only when present,
            // and malformed text throws FormatException.
            if (!String.IsNullOrEmpty(curLine[253]))
            {
                result.taxInfo.taxRate = Decimal.Parse(curLine[253]);
            }

            result.totalAmount             = new TradeTotalAmountWithTaxType();
            // Totals are copied as text without parsing, so no format is enforced on them.
            result.totalAmount.sellingPriceTotal = curLine[238];
            result.totalAmount.netPriceTotal = curLine[233];
            result.totalAmount.taxTotal = curLine[244];

            result.@extension = new ExtensionType();

            // Starts empty so trade line items can be appended through Redim.
            result.tradeLineItem = new PurchaseRecordTradeLineItemType[0];



            return result;
        }

        /////売上商品包含単位
        private static PurchaseRecordTradeLineItemType createTradeLineItem(String[] curLine)
        {
            //売上商品包含単位を作る
            PurchaseRecordTradeLineItemType result             = new PurchaseRecordTradeLineItemType();

            result.tradeSpecifics             = new PurchaseRecordTradeLineSummaryType();
            result.tradeSpecifics.lineNumber = curLine[126];
            // Line number and return reason are kept as text and also feed getKeyTradeLineItem.
            result.tradeSpecifics.returnReasonCode = curLine[98];

            result.tradeSummary             = new PurchaseRecordTradeSummaryDetailType();

            result.tradeSummary.tradeBuyerInfo             = new TradeBuyerInformationType();
            result.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
            result.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
            result.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];

            result.tradeSummary.amounts             = new TradeTotalAmountWithTaxType();
            result.tradeSummary.amounts.sellingPriceTotal = curLine[226];
            result.tradeSummary.amounts.netPriceTotal = curLine[225];
            result.tradeSummary.amounts.taxTotal = curLine[227];

            // costRateSpecified records whether column 330 had a value. When the column is empty,
            // costRate keeps its default and the flag is set to false, so an absent rate can be
            // told apart from a rate of zero.
            if (!String.IsNullOrEmpty(curLine[330]))
            {
                result.tradeSummary.costRate = Decimal.Parse(curLine[330]);
                result.tradeSummary.costRateSpecified = true;

            }
            else
            {
                result.tradeSummary.costRateSpecified = false;
            }
            result.tradeSummary.sellingLocationTypeCode = curLine[111];
            result.tradeSummary.properSaleCode = curLine[100];

            result.@extension = new ExtensionType();

            // Starts empty so CreateGC can append this row's line item right away.
            result.lineItem = new PurchaseRecordLineItemType[0];

            return result;
        }

        /////リスト包含単位
        private static PurchaseRecordLineItemType createLineItemType(String[] curLine)
        {
            //リスト包含単位を作る
            PurchaseRecordLineItemType result             = new PurchaseRecordLineItemType();

            // All fields of a line item come from its own row, because a new line item is created
            // for each row.
            result.number = curLine[117];

            result.tradeSummary             = new PurchaseRecordPosInformationType();
            result.tradeSummary.terminalNumber = curLine[139];
            result.tradeSummary.receiptNumber = curLine[138];

            result.tradeItemID             = new TradeItemIdentificationType();
            result.tradeItemID.tradeItemCode = curLine[140];
            result.tradeItemID.supplierItemCode = curLine[142];
            result.tradeItemID.supplierItemSubCode = curLine[143];
            result.tradeItemID.brandName = curLine[154];
            result.tradeItemID.brandName_sbcs = curLine[157];

            result.buyerUnitItemSubCode = curLine[340];

            result.color             = new TradeItemColorDescriptionWithStandardType();
            result.color.standardCode = curLine[161];
            result.color.makerCode = curLine[160];
            result.color.description = curLine[162];
            result.color.description_sbcs = curLine[163];

            result.size             = new TradeItemSizeDescriptionWithStandardType();
            result.size.standardCode = curLine[165];
            result.size.makerCode = curLine[164];
            result.size.description = curLine[166];
            result.size.description_sbcs = curLine[167];

            result.buyerPrice             = new PriceInformationType();
            result.buyerPrice.taxExclusivePrice = curLine[212];
            result.buyerPrice.taxInclusivePrice = curLine[206];

            result.retailPrice             = new PriceInformationType();
            result.retailPrice.taxExclusivePrice = curLine[205];
            result.retailPrice.taxInclusivePrice = curLine[214];

            result.netPrice             = new NetAmountInformationType();
            // Same present-or-absent pattern as costRate. The tax-exclusive net price is parsed
            // only when non-empty, and its Specified flag tells whether it was given.
            if (!String.IsNullOrEmpty(curLine[187]))
            {
                result.netPrice.taxExclusivePrice = Decimal.Parse(curLine[187]);
                result.netPrice.taxExclusivePriceSpecified = true;
            }
            else
            {
                result.netPrice.taxExclusivePriceSpecified = false;
            }

            // Same pattern for the tax-inclusive net price, tracked independently of the
            // tax-exclusive one.
            if (!String.IsNullOrEmpty(curLine[183]))
            {
                result.netPrice.taxInclusivePrice = Decimal.Parse(curLine[183]);
                result.netPrice.taxInclusivePriceSpecified = true;
            }
            else
            {
                result.netPrice.taxInclusivePriceSpecified = false;
            }

            // tradeQuantity is created only when a quantity is present. An empty column leaves it
            // unassigned rather than setting an empty QuantityInformationType.
            if (!String.IsNullOrEmpty(curLine[266]))
            {
                result.tradeQuantity = new QuantityInformationType();
                result.tradeQuantity.quantity = Decimal.Parse(curLine[266]);
            }


            result.@extension = new ExtensionType();

            return result;
        }

        //DPSヘッダー情報
        public static void createHeader(string[] curLine)
        {
            //同グループ標準を作る
            result_ = new StandardBusinessDocument();

            //ヘッダー情報を作る
            StandardBusinessDocumentHeader sbd_Sh             = new StandardBusinessDocumentHeader();

            //ヘッダー情報
            sbd_Sh.HeaderVersion = curLine[0];

            //送信者情報
            sbd_Sh.Sender             = new Partner[1];
            // Exactly one sender is built. The authority is taken from column 2 and the value from
            // column 1.
            sbd_Sh.Sender[0]             = new Partner();
            sbd_Sh.Sender[0].Identifier             = new PartnerIdentification();
            sbd_Sh.Sender[0].Identifier.Authority = curLine[2];
            sbd_Sh.Sender[0].Identifier.Value = curLine[1];

            //送信受け取り受信者情報
            sbd_Sh.Receiver             = new Partner[1];
            // Exactly one receiver, built the same way from columns 4 and 3.
            sbd_Sh.Receiver[0]             = new Partner();
            sbd_Sh.Receiver[0].Identifier             = new PartnerIdentification();
            sbd_Sh.Receiver[0].Identifier.Authority = curLine[4];
            sbd_Sh.Receiver[0].Identifier.Value = curLine[3];

            //文書識別子、文書タイプを規定
            sbd_Sh.DocumentIdentification             = new DocumentIdentification();
            sbd_Sh.DocumentIdentification.Standard = curLine[5];
            sbd_Sh.DocumentIdentification.TypeVersion = curLine[6];
            sbd_Sh.DocumentIdentification.InstanceIdentifier = curLine[7];
            sbd_Sh.DocumentIdentification.Type = curLine[8];
            // Equals here is ordinal and case-sensitive, so only the exact text true or false sets
            // MultipleType. Any other text, such as True or an empty string, leaves it at its
            // default.
            if (curLine[9].Equals("true"))
            {
                sbd_Sh.DocumentIdentification.MultipleType = true;
            }
            else if (curLine[9].Equals("false"))
            {
                sbd_Sh.DocumentIdentification.MultipleType = false;
            }
            // Unlike the optional fields elsewhere, the creation time is parsed unconditionally.
            // An empty or malformed column 10 throws FormatException, and no document is produced.
            sbd_Sh.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);


            //ビジネス範囲情報
            sbd_Sh.BusinessScope             = new Scope[3];
            // All three scope entries are always created. Each is filled only when its identifier
            // column is non-empty; otherwise it stays an empty Scope object. The first two use
            // fixed type and instance text, while the third takes them from columns 18 and 19.
            sbd_Sh.BusinessScope[0]             = new Scope();
            if (!String.IsNullOrEmpty(curLine[14]))
            {
                sbd_Sh.BusinessScope[0].Type = "Communication";
                sbd_Sh.BusinessScope[0].InstanceIdentifier = "Test";
                sbd_Sh.BusinessScope[0].Identifier = curLine[14];
            }
            sbd_Sh.BusinessScope[1]             = new Scope();
            if (!String.IsNullOrEmpty(curLine[17]))
            {
                sbd_Sh.BusinessScope[1].Type = "Communication";
                sbd_Sh.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                sbd_Sh.BusinessScope[1].Identifier = curLine[17];
            }
            sbd_Sh.BusinessScope[2]             = new Scope();
            if (!String.IsNullOrEmpty(curLine[20]))
            {
                sbd_Sh.BusinessScope[2].Type = curLine[18];
                sbd_Sh.BusinessScope[2].InstanceIdentifier = curLine[19];
                sbd_Sh.BusinessScope[2].Identifier = curLine[20];
            }


            //文書包含単位メッセージを作る
            MessageType sbd_Body             = new MessageType();

            //実体一意情報単位
            sbd_Body.entityIdentification             = new EntityIdentificationType();
            sbd_Body.entityIdentification.uniqueCreatorIdentification = curLine[21];

            //処理中継情報単位
            sbd_Body.messageInfo             = new MessageInformationType();
            sbd_Body.messageInfo.senderStationAddress = curLine[22];
            sbd_Body.messageInfo.ultimateReceiverStationAddress = curLine[23];
            sbd_Body.messageInfo.immediateReceiverStationAddress = curLine[24];
            sbd_Body.messageInfo.numberOfTradingDocuments = curLine[25];

            //システム情報単位
            sbd_Body.messageInfo.systemInfo = new SystemInfoType[3];
            // Three key/value pairs are always created from columns 26 through 31, even when those
            // columns are empty.
            sbd_Body.messageInfo.systemInfo[0] = new SystemInfoType();
            sbd_Body.messageInfo.systemInfo[0].key = curLine[26];
            sbd_Body.messageInfo.systemInfo[0].value = curLine[27];
            sbd_Body.messageInfo.systemInfo[1] = new SystemInfoType();
            sbd_Body.messageInfo.systemInfo[1].key = curLine[28];
            sbd_Body.messageInfo.systemInfo[1].value = curLine[29];
            sbd_Body.messageInfo.systemInfo[2] = new SystemInfoType();
            sbd_Body.messageInfo.systemInfo[2].key = curLine[30];
            sbd_Body.messageInfo.systemInfo[2].value = curLine[31];


            //変換結果オブジェクトに格納する
            result_.StandardBusinessDocumentHeader = sbd_Sh;


            // Starts empty so that CreateGC's first Redim on listOfPurchaseRecord has a non-null
            // source.
            sbd_Body.listOfPurchaseRecord = new ListOfPurchaseRecordType[0];

            // The message is attached last. CreateGC relies on result_.message and its header
            // being set before it appends list nodes and overwrites the document type.
            result_.message = sbd_Body;

        }

    }

}
