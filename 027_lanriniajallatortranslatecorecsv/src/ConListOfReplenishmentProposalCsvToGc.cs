/*
 * Builds a consignment replenishment proposal document from CSV rows that are already split into
 * columns. The first row fills the header and message through createHeader, which stores a new
 * document in a per-thread field that CreateGC then fills in and returns. Rows are grouped into a
 * three-level tree of list, proposal and line item by comparing key strings, built from fixed
 * column positions, with the key of the previous row. A changed key opens a new node at that
 * level, and every row adds one line item. The child arrays grow one element at a time through the
 * Redim overloads.
 */
using System;
using System.Linq;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_replenishmentproposal;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// Stateless apart from result_, so calls on different threads build separate documents, while
    /// a second call on the same thread starts a new document and leaves the earlier returned one
    /// alone.
    /// </summary>
    public class ConListOfReplenishmentProposalCsvToGc
    {
        /// <summary>
        /// Holds one document per thread; it is unset on a thread until createHeader runs there,
        /// and each createHeader call replaces it with a new object.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// csvData needs at least one row, or csvData[0] throws, and each row needs at least 343
        /// columns, because getKeyLineItem reads index 342. For example, rows keyed
        /// (A,P1),(A,P1),(A,P2),(B,P3) give list A holding P1 with two items and P2 with one item,
        /// and list B holding P3 with one item.
        /// </summary>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // ヘッダ部について。
            string[] curLine = csvData[0];
            // Must run first: createHeader allocates result_ and its empty list array, and the
            // next lines dereference both.
            createHeader(curLine);
            // Overwrites the Type that createHeader copied from column 8, so the document type is
            // always this literal.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type =
                "Consignment_ReplenishmentProposal";

            // ListOfReplenishmentProposalのインスタンス。
            ListOfReplenishmentProposalType curLOR = createListOfReplenishmentProposalType(curLine);
            // The arrays start at length zero in the create methods, so the first node of each
            // level is also added through Redim.
            result_.message.listOfReplenishmentProposal =
                Redim(result_.message.listOfReplenishmentProposal, curLOR);

            // 同じくReplenishmentProposalのインスタンス
            ReplenishmentProposalType curRP = createReplenishmentProposalType(curLine);
            curLOR.replenishmentProposal =
                Redim(curLOR.replenishmentProposal, curRP);

            // 明細。
            ReplenishmentProposalLineItemType curLine2 = createLineItemType(curLine);
            curRP.lineItem =
                Redim(curRP.lineItem, curLine2);

            // キー値保存。
            // リスト。
            string keyLOR = getKey_List(csvData[0]);
            // The proposal key begins with the list key, and the line key begins with the proposal
            // key, so a change at a higher level always shows up as a change at every lower level.
            string keyRP = getKeyReplenishmentProposal(csvData[0]);
            string keyLine = getKeyLineItem(csvData[0]);

            // 行が1行のみの場合。
            if (csvData.Length == 1)
            {
                return result_;
            }

            // 行が2行以上の場合。
            for (int i = 1; i < csvData.Length; i++)
            {
                // 今説きたい行を、配列にセットしなおしてから解析する。
                curLine = csvData[i];

                // 「今説いた行」の、対象カラムから値を取得してくる。
                // リスト。
                string thisKeyLOR = getKey_List(curLine);
                // Only adjacent rows are compared, so two rows with equal keys that are separated
                // by a different key end up in two separate nodes rather than one.
                string thisKeyRP = getKeyReplenishmentProposal(curLine);
                string thisKeyLine = getKeyLineItem(curLine);

                // 前の行と、キーの値が異なったとき。
                if (!keyLOR.Equals(thisKeyLOR))
                {
                    // 紛らわしいので、curの代入もしておきます。
                    keyLOR = thisKeyLOR;

                    // 新規インスタンスを作り、親配列に組み込む。
                    curLOR = createListOfReplenishmentProposalType(curLine);
                    // The list node is built from this row only; the other rows of the group are
                    // used just for their proposals and line items.
                    result_.message.listOfReplenishmentProposal =
                        Redim(result_.message.listOfReplenishmentProposal, curLOR);
                }

                // ReplenishmentProposalも、念のためしておく。
                if (!keyRP.Equals(thisKeyRP))
                {
                    // This branch always fires after a list change, because the proposal key
                    // contains the list key, so a new list never receives the previous proposal.
                    keyRP = thisKeyRP;

                    // Inst、組み込み。
                    curRP = createReplenishmentProposalType(curLine);
                    curLOR.replenishmentProposal =
                        Redim(curLOR.replenishmentProposal, curRP);
                }

                // 明細もか。
                curLine2 = createLineItemType(curLine);
                // Every row adds exactly one line item, whether or not its line key repeats the
                // previous one.
                curRP.lineItem =
                    Redim(curRP.lineItem, curLine2);
            }

            return result_;
        }

        /// <summary>
        /// readする直前に順番化しておいたソートキー(グループ化キー)
        /// を作成して返す。
        /// </summary>

        #region Keys

        private static string getKey_List(string[] csvData)
        {
            // The six values are joined with no separator, and a null element appends nothing.
            // These are the same buyer and seller columns that
            // createListOfReplenishmentProposalType reads.
            return new StringBuilder()
                .Append(csvData[52]) // Buyer_GLN
                .Append(csvData[56]) // Buyer_BranchStoreCode
                .Append(csvData[53]) // Buyer_Name
                .Append(csvData[44]) // Seller_GLN
                .Append(csvData[46]) // Seller_Code
                .Append(csvData[45]) // Seller_Name
                .ToString();

        }

        private static string getKeyReplenishmentProposal(string[] csvData)
        {
            // Starts with the list key and then appends the proposal columns, including column
            // 341, which the proposal builder does not read.
            return new StringBuilder()
                .Append(getKey_List(csvData))
                .Append(csvData[128]) // ProposalTradeNumber
                .Append(csvData[129]) // AggregationOrderNumber
                .Append(csvData[132]) // PurchaseTradeNumber
                .Append(csvData[123]) // ShippingTradeNumber
                .Append(csvData[75]) // SellingLocationCode
                .Append(csvData[145]) // BuyerCategoryNumber
                .Append(csvData[79]) // BuyingClassificationCode
                .Append(csvData[80]) // BuyingClassificationName
                .Append(csvData[291]) // ShippingProposalDate
                .Append(csvData[284]) // DesiredOrderDate
                .Append(csvData[109]) // OrderPatternCode
                .Append(csvData[339]) // ProposalTradeNote
                .Append(csvData[47]) // ProposalSender_GLN
                .Append(csvData[50]) // ProposalSender_Code
                .Append(csvData[111]) // SellingLocationTypeCode
                .Append(csvData[72]) // LocationCode
                .Append(csvData[73]) // LocationName
                .Append(csvData[74]) // FloorName
                .Append(csvData[96]) // PackagingTypeCode
                .Append(csvData[68]) // StorageLocation_GLN
                .Append(csvData[69]) // StorageLocation_Name
                .Append(csvData[70]) // Receiver_GLN
                .Append(csvData[71]) // Receiver_Name
                .Append(csvData[51]) // ShipFrom_GLN
                .Append(csvData[335]) // ShipFrom_Code
                .Append(csvData[251]) // TaxInformation_TaxTypeCode
                .Append(csvData[253]) // TaxInformation_TaxRate
                .Append(csvData[231]) // ToalAmount_SellingPriceTotal
                .Append(csvData[230]) // ToalAmount_NetPriceTotal
                .Append(csvData[243]) // ToalAmount_TaxTotal
                .Append(csvData[258]) // TotalQuantity_ItemTotal
                .Append(csvData[341])
                .ToString();

        }

        private static string getKeyLineItem(string[] csvData)
        {
            // Starts with the full proposal key and then appends the line item columns, including
            // column 342, which is the highest index read anywhere in this class.
            return new StringBuilder()
                .Append(getKeyReplenishmentProposal(csvData))
                .Append(csvData[117]) // LineItemNumber
                .Append(csvData[136]) // ProposalLineNumber
                .Append(csvData[122]) // PurchaseLineNumber
                .Append(csvData[133]) // ShippingLineNumber
                .Append(csvData[149]) // BuyerItemCode
                .Append(csvData[178]) // BuyerItemSubCode
                .Append(csvData[148]) // TradeTermCode
                .Append(csvData[140]) // TradeItemCode
                .Append(csvData[142]) // SupplierItemCode
                .Append(csvData[143]) // SupplierItemSubCode
                .Append(csvData[154]) // BrandName
                .Append(csvData[157]) // BrandName_SBCS
                .Append(csvData[161]) // ColorStandardCode
                .Append(csvData[160]) // ColorMakerCode
                .Append(csvData[162]) // ColorDescription
                .Append(csvData[163]) // ColorDescription_SBCS
                .Append(csvData[165]) // SizeStandardCode
                .Append(csvData[164]) // SizeMakerCode
                .Append(csvData[166]) // SizeDescription
                .Append(csvData[167]) // SizeDescription_SBCS
                .Append(csvData[212]) // TaxExclusivePrice
                .Append(csvData[206]) // TaxInclusivePrice
                .Append(csvData[187]) // BuyerPrice_TaxExclusivePrice
                .Append(csvData[183]) // BuyerPrice_TaxInclusivePrice
                .Append(csvData[255]) // OrderQuantity_UnitMultiple
                .Append(csvData[256]) // OrderQuantity_InsertionQuantity
                .Append(csvData[276]) // ProposalQuantity
                .Append(csvData[281]) // InventoryQuantity
                .Append(csvData[342])
                .ToString();
        }

        #endregion

        #region Redim

        /// <summary>
        /// 対象配列に、指定したオブジェクトを追加した配列を返す。
        /// </summary>
        /// <param name="src"> 対象配列 </param>
        /// <param name="newObj"> 追加オブジェクト </param>
        private static ListOfReplenishmentProposalType[] Redim(
            ListOfReplenishmentProposalType[] src, ListOfReplenishmentProposalType newObj)
        {
            // 一個でかくする。
            ListOfReplenishmentProposalType[] dst
                = new ListOfReplenishmentProposalType[src.Length + 1];
            // 同じ中身を新しい配列に放り込む。
            Array.Copy(src, dst, src.Length);
            // 置き場所は、空っぽの最後の要素。
            dst[src.Length] = newObj;

            // src is not changed; callers must assign the result back, as CreateGC does. src must
            // not be null, and each call copies the whole array, so appending n items copies about
            // n²/2 references in total.
            return dst;
        }

        /// <summary>
        /// 対象配列に、指定したオブジェクトを追加した配列を返す。
        /// </summary>
        /// <param name="src"> 対象配列 </param>
        /// <param name="newObj"> 追加オブジェクト </param>
        private static ReplenishmentProposalType[] Redim(
            ReplenishmentProposalType[] src, ReplenishmentProposalType newObj)
        {
            // 一個でかくする。
            ReplenishmentProposalType[] dst
                = new ReplenishmentProposalType[src.Length + 1];
            // 同じ中身を新しい配列に放り込む。
            Array.Copy(src, dst, src.Length);
            // 置き場所は、空っぽの最後の要素。
            dst[src.Length] = newObj;

            // Same growth rule as the list overload: a new array one element longer, with newObj
            // in the last slot.
            return dst;
        }

        /// <summary>
        /// 対象配列に、指定したオブジェクトを追加した配列を返す。
        /// </summary>
        /// <param name="src"> 対象配列 </param>
        /// <param name="newObj"> 追加オブジェクト </param>
        private static ReplenishmentProposalLineItemType[] Redim(
            ReplenishmentProposalLineItemType[] src, ReplenishmentProposalLineItemType newObj)
        {
            // 一個でかくする。
            ReplenishmentProposalLineItemType[] dst
                = new ReplenishmentProposalLineItemType[src.Length + 1];
            // 同じ中身を新しい配列に放り込む。
            Array.Copy(src, dst, src.Length);
            // 置き場所は、空っぽの最後の要素。
            dst[src.Length] = newObj;

            // Same growth rule, used once per CSV row to add that row's line item.
            return dst;
        }
        #endregion

        #region Construct

        /// <summary>
        /// Copies only header-level columns 40 to 46 and 52, 53 and 56, so any row of the same list
        /// group would give the same buyer and seller values.
        /// </summary>
        private static ListOfReplenishmentProposalType createListOfReplenishmentProposalType(string[] curLine)
        {
            ListOfReplenishmentProposalType listOfReplenishmentProposal = new ListOfReplenishmentProposalType();

            // contentVersion
            listOfReplenishmentProposal.contentVersion = new VersionType();
            // Version and extension columns (40 to 43) are not part of the list key, so
            // differences in them within a group do not start a new list.
            listOfReplenishmentProposal.contentVersion.version = curLine[40];

            // documentStructureVersion
            listOfReplenishmentProposal.documentStructureVersion = new VersionType();
            listOfReplenishmentProposal.documentStructureVersion.version = curLine[41];

            // extensionInformation
            listOfReplenishmentProposal.extensionInformation = new ExtensionInformationType();
            listOfReplenishmentProposal.extensionInformation.@namespace = curLine[42];
            listOfReplenishmentProposal.extensionInformation.version = curLine[43];

            // buyer
            listOfReplenishmentProposal.buyer = new PartyIdentificationWithJdsaType();
            listOfReplenishmentProposal.buyer.code = curLine[56];
            listOfReplenishmentProposal.buyer.gln = curLine[52];
            listOfReplenishmentProposal.buyer.name = curLine[53];

            // seller
            listOfReplenishmentProposal.seller = new PartyIdentificationType();
            listOfReplenishmentProposal.seller.code = curLine[46];
            listOfReplenishmentProposal.seller.gln = curLine[44];
            listOfReplenishmentProposal.seller.name = curLine[45];

            // この段階では設定せず、明細の投入に備えておく。
            listOfReplenishmentProposal.replenishmentProposal = new ReplenishmentProposalType[0];


            // replenishmentProposal is an empty array, not unset, because CreateGC passes it
            // straight to Redim, which reads src.Length.
            return listOfReplenishmentProposal;
        }

        /// <summary>
        /// Text columns are copied as they are. Only the dates, the tax rate and the total quantity
        /// are parsed, and those parses throw FormatException on non-empty text that cannot be read
        /// in the current culture.
        /// </summary>
        private static ReplenishmentProposalType createReplenishmentProposalType(string[] curLine)
        {
            ReplenishmentProposalType replenishmentProposal = new ReplenishmentProposalType();

            // tradeSummary
            replenishmentProposal.tradeSummary = new ProposalTradeSummaryType();
            replenishmentProposal.tradeSummary.proposalTradeNumber = curLine[128];
            replenishmentProposal.tradeSummary.aggregationOrderNumber = curLine[129];
            replenishmentProposal.tradeSummary.purchaseTradeNumber = curLine[132];
            replenishmentProposal.tradeSummary.shippingTradeNumber = curLine[123];
            // tradeSummary.tradeTermInfo
            replenishmentProposal.tradeSummary.tradeTermInfo = new TradeTermInformationType();
            replenishmentProposal.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
            replenishmentProposal.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
            replenishmentProposal.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
            replenishmentProposal.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];
            // tradeSummary(2nd)
            if (!String.IsNullOrEmpty(curLine[291]))
            {
                // DateTime.Parse uses the current culture, so the same text can parse differently,
                // or fail, on machines with different settings.
                replenishmentProposal.tradeSummary.shippingProposalDate
                    = DateTime.Parse(curLine[291]);
                // The Specified flag records whether the date was given, so an empty column leaves
                // the date at its default with the flag false.
                replenishmentProposal.tradeSummary.shippingProposalDateSpecified = true;
            }
            else
            {
                replenishmentProposal.tradeSummary.shippingProposalDateSpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[284]))
            {
                // No Specified flag is set here, so an empty column only leaves desiredOrderDate
                // at its default value.
                replenishmentProposal.tradeSummary.desiredOrderDate = DateTime.Parse(curLine[284]);
            }
            replenishmentProposal.tradeSummary.orderPatternCode = curLine[109];
            replenishmentProposal.tradeSummary.proposalTradeNote = curLine[339];

            // sellerLocation
            replenishmentProposal.sellerLocation = new OfficeIdentificationType();
            // Columns 47 and 50 appear in the proposal key with sender labels but are stored here
            // as sellerLocation.
            replenishmentProposal.sellerLocation.gln = curLine[47];
            replenishmentProposal.sellerLocation.code = curLine[50];

            // displaySpace
            replenishmentProposal.displaySpace = new ShowcaseLocationIdentificationType();
            replenishmentProposal.displaySpace.sellingLocationTypeCode = curLine[111];
            replenishmentProposal.displaySpace.locationCode = curLine[72];
            replenishmentProposal.displaySpace.locationName = curLine[73];
            replenishmentProposal.displaySpace.floorName = curLine[74];

            // logistics
            replenishmentProposal.logistics = new LogisticalSimpleInformationType();
            replenishmentProposal.logistics.packagingTypeCode = curLine[96];

            // shipTo
            replenishmentProposal.shipTo = new StoreIdentificationType();
            // Columns 68 and 69 go to shipTo, and 70 and 71 go to receiver; both use the same
            // store identification type.
            replenishmentProposal.shipTo.gln = curLine[68];
            replenishmentProposal.shipTo.name = curLine[69];

            // receiver
            replenishmentProposal.receiver = new StoreIdentificationType();
            replenishmentProposal.receiver.gln = curLine[70];
            replenishmentProposal.receiver.name = curLine[71];

            // shipFrom
            replenishmentProposal.shipFrom = new OfficeIdentificationType();
            replenishmentProposal.shipFrom.gln = curLine[51];
            replenishmentProposal.shipFrom.code = curLine[335];

            // taxInfo
            replenishmentProposal.taxInfo = new TaxInformationType();
            replenishmentProposal.taxInfo.taxTypeCode = curLine[251];
            if (!String.IsNullOrEmpty(curLine[253]))
            {
                // An empty column leaves taxRate at its default. Text such as "8" parses to 8, and
                // non-numeric text throws.
                replenishmentProposal.taxInfo.taxRate
                    = decimal.Parse(curLine[253]);
            }

            // totalAmount
            replenishmentProposal.totalAmount = new TradeTotalAmountOptionWithTaxType();
            // The three totals stay as strings and are not parsed or checked against the line
            // items.
            replenishmentProposal.totalAmount.sellingPriceTotal = curLine[231];
            replenishmentProposal.totalAmount.netPriceTotal = curLine[230];
            replenishmentProposal.totalAmount.taxTotal = curLine[243];

            // totalQuantity
            if (!String.IsNullOrEmpty(curLine[258]))
            {
                // totalQuantity is only created when the column has text, so it stays unassigned
                // otherwise, unlike the other child objects, which are always created.
                replenishmentProposal.totalQuantity = new TradeTotalQuantityType();
                replenishmentProposal.totalQuantity.itemTotal
                    = decimal.Parse(curLine[258]);
            }           

            // extension
            replenishmentProposal.@extension = new ExtensionType();

            // この段階では設定せず、明細の投入に備えておく。
            replenishmentProposal.lineItem = new ReplenishmentProposalLineItemType[0];

            return replenishmentProposal;
        }

        /// <summary>
        /// Maps one row to one line item. Like the proposal builder, it parses numeric columns only
        /// when they are non-empty and copies the other columns as text.
        /// </summary>
        private static ReplenishmentProposalLineItemType createLineItemType(string[] curLine)
        {
            ReplenishmentProposalLineItemType lineItem = new ReplenishmentProposalLineItemType();

            // number
            lineItem.number = curLine[117];

            // tradeSummary
            lineItem.tradeSummary = new ProposalTradeSummaryDetailType();
            // Line numbers are kept as strings, so values such as "001" keep their leading zeros.
            lineItem.tradeSummary.proposalLineNumber = curLine[136];
            lineItem.tradeSummary.purchaseLineNumber = curLine[122];
            lineItem.tradeSummary.shippingLineNumber = curLine[133];
            // tradeSummary.tradeBuyerInfo
            lineItem.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            lineItem.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
            lineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
            lineItem.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];

            // tradeItemID
            lineItem.tradeItemID = new TradeItemIdentificationType();
            lineItem.tradeItemID.tradeItemCode = curLine[140];
            lineItem.tradeItemID.supplierItemCode = curLine[142];
            lineItem.tradeItemID.supplierItemSubCode = curLine[143];
            lineItem.tradeItemID.brandName = curLine[154];
            lineItem.tradeItemID.brandName_sbcs = curLine[157];

            // color
            lineItem.color = new TradeItemColorDescriptionWithStandardType();
            lineItem.color.standardCode = curLine[161];
            lineItem.color.makerCode = curLine[160];
            lineItem.color.description = curLine[162];
            lineItem.color.description_sbcs = curLine[163];

            // size
            lineItem.size = new TradeItemSizeDescriptionWithStandardType();
            lineItem.size.standardCode = curLine[165];
            lineItem.size.makerCode = curLine[164];
            lineItem.size.description = curLine[166];
            lineItem.size.description_sbcs = curLine[167];

            // buyerPrice
            lineItem.buyerPrice = new PriceInformationType();
            // buyerPrice takes the text columns 212 and 206 unparsed, while netPrice below parses
            // columns 187 and 183 as decimals.
            lineItem.buyerPrice.taxExclusivePrice = curLine[212];
            lineItem.buyerPrice.taxInclusivePrice = curLine[206];

            // netPrice
            lineItem.netPrice = new NetAmountInformationType();
            if (!String.IsNullOrEmpty(curLine[187]))
            {
                // decimal.Parse uses the current culture; for example, "1,234.5" parses under a
                // culture that uses period decimals, and non-numeric text throws FormatException.
                lineItem.netPrice.taxExclusivePrice = decimal.Parse(curLine[187]);
                lineItem.netPrice.taxExclusivePriceSpecified = true;
            }
            else
            {
                // Flag false marks the price as absent, and the price itself stays at its default.
                lineItem.netPrice.taxExclusivePriceSpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[183]))
            {
                lineItem.netPrice.taxInclusivePrice = decimal.Parse(curLine[183]);
                lineItem.netPrice.taxInclusivePriceSpecified = true;
            }
            else
            {
                lineItem.netPrice.taxInclusivePriceSpecified = false;
            }

            // orderQuantity
            lineItem.orderQuantity = new OrderUnitInformationType();
            // Unit multiple and insertion quantity are copied as text, unlike the parsed
            // quantities below.
            lineItem.orderQuantity.unitMultiple = curLine[255];
            lineItem.orderQuantity.insertionQuantity = curLine[256];

            // proposalQuantity
            lineItem.proposalQuantity = new QuantityInformationType();
            // proposalQuantity is always created, but an empty column leaves its quantity at the
            // default value.
            if (!String.IsNullOrEmpty(curLine[276]))
            {
                lineItem.proposalQuantity.quantity
                    = decimal.Parse(curLine[276]);
            }

            // inventoryQuantity
            if (!String.IsNullOrEmpty(curLine[281]))
            {
                // inventoryQuantity, unlike proposalQuantity, is only created when column 281 has
                // text.
                lineItem.inventoryQuantity = new QuantityInformationType();
                lineItem.inventoryQuantity.quantity
                    = decimal.Parse(curLine[281]);
            }

            // extension
            lineItem.extension = new ExtensionType();


            return lineItem;
        }

        /// <summary>
        /// Reads columns 0 to 31 of the given row. Because it replaces result_, calling it on its
        /// own resets the document on the current thread, and any earlier reference still points to
        /// the old object.
        /// </summary>
        public static void createHeader(string[] curLine)
        {
            result_ = new StandardBusinessDocument();
            StandardBusinessDocumentHeader header = new StandardBusinessDocumentHeader();

            // header
            header.HeaderVersion = curLine[0];

            // Sender
            // 配列の要素数の問題で、外側から埋めているのでダサくなっています。
            header.Sender = new Partner[1];
            header.Sender[0] = new Partner();
            header.Sender[0].Identifier = new PartnerIdentification();
            header.Sender[0].Identifier.Authority = curLine[2];
            header.Sender[0].Identifier.Value = curLine[1];

            // Receiver
            header.Receiver = new Partner[1];
            header.Receiver[0] = new Partner();
            header.Receiver[0].Identifier = new PartnerIdentification();
            header.Receiver[0].Identifier.Authority = curLine[4];
            header.Receiver[0].Identifier.Value = curLine[3];

            // DocumentIdentification
            header.DocumentIdentification = new DocumentIdentification();
            header.DocumentIdentification.Standard = curLine[5];
            header.DocumentIdentification.TypeVersion = curLine[6];
            header.DocumentIdentification.InstanceIdentifier = curLine[7];
            header.DocumentIdentification.Type = curLine[8];
            // The comparison is case-sensitive, so only exact "true" or "false" sets the flag;
            // "True", an empty value or anything else leaves MultipleType at its default.
            if (curLine[9].Equals("true"))
            {
                header.DocumentIdentification.MultipleType = true;
            } 
            else if(curLine[9].Equals("false"))
            {
                header.DocumentIdentification.MultipleType = false;
            }
            // Parsed unconditionally, so an empty or unreadable column 10 throws FormatException
            // and stops the conversion.
            header.DocumentIdentification.CreationDateAndTime
                = DateTime.Parse(curLine[10]);

            // BusinessScope
            header.BusinessScope = new Scope[3];
            header.BusinessScope[0] = new Scope();
            if (!String.IsNullOrEmpty(curLine[14]))
            {
                // The first two scopes use fixed Type and InstanceIdentifier text, and only the
                // identifier comes from the row (columns 14 and 17).
                header.BusinessScope[0].Type = "Communication";
                header.BusinessScope[0].InstanceIdentifier = "Test";
                header.BusinessScope[0].Identifier = curLine[14];
            }
            header.BusinessScope[1] = new Scope();
            if (!String.IsNullOrEmpty(curLine[17]))
            {
                header.BusinessScope[1].Type = "Communication";
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                header.BusinessScope[1].Identifier = curLine[17];
            }
            header.BusinessScope[2] = new Scope();
            if (!String.IsNullOrEmpty(curLine[20]))
            {
                // The third scope takes all three fields from columns 18 to 20, but only when
                // column 20 has text; columns 18 and 19 are ignored otherwise.
                header.BusinessScope[2].Type = curLine[18];
                header.BusinessScope[2].InstanceIdentifier = curLine[19];
                header.BusinessScope[2].Identifier = curLine[20];
            }

            // message
            MessageType message = new MessageType();

            // entityIdentification
            message.entityIdentification = new EntityIdentificationType();
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];

            // messageInfo
            message.messageInfo = new MessageInformationType();
            message.messageInfo.senderStationAddress = curLine[22];
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];
            message.messageInfo.immediateReceiverStationAddress = curLine[24];
            // The count of trading documents is copied as text from the row; it is not computed
            // from the lists built later.
            message.messageInfo.numberOfTradingDocuments = curLine[25];
            // systemInfo
            message.messageInfo.systemInfo = new SystemInfoType[3];
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = curLine[26];
            message.messageInfo.systemInfo[0].value = curLine[27];
            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = curLine[28];
            message.messageInfo.systemInfo[1].value = curLine[29];
            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = curLine[30];
            message.messageInfo.systemInfo[2].value = curLine[31];


            // ここ(ファイル作成時)の段階ではvaluesは「なし」にしておいて、
            // 入力情報を吸い上げるときにぶっこむのを期待する。
            result_.StandardBusinessDocumentHeader = header;
            // Starts empty so CreateGC can add lists through Redim, which needs a non-null array.
            message.listOfReplenishmentProposal = new ListOfReplenishmentProposalType[0];
            // result.message
            result_.message = message;
        }


        #endregion
    }
}
