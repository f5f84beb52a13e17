/*
 * Converts rows that are already split into string arrays into one StandardBusinessDocument, which
 * nests list headers, replenishment proposals and line items. CreateGC drives the work.
 * createHeader builds the envelope from the first row and stores it in the thread-static result_,
 * then three creator methods turn rows into objects that the Redim overloads append to the arrays
 * one level up. The key methods join selected columns so that each row can be compared with the
 * group before it: an unchanged key reuses the current parent and a changed key opens a new one.
 * Every row must have at least 343 columns, because a key method reads index 342.
 */
using System;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_replenishmentproposal;
namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    public class PurListOfReplenishmentProposalCsvToGc
    {
	    /// <summary>
	    /// This static field holds the document being built. createHeader replaces it, and CreateGC
	    /// returns the same reference. Each thread has its own copy, so conversions running at the
	    /// same time on different threads do not share it.
	    /// </summary>
	    [ThreadStatic]
	    private static StandardBusinessDocument result_;

	    /// <summary>
	    /// GC文書を作成する関数
	    /// </summary>
	    /// <param name="csvData"></param>
	    /// <returns></returns>
	    public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // The first row supplies the envelope fields and also opens the first list header,
            // proposal and line item. An empty csvData fails here with IndexOutOfRangeException,
            // because there is no row 0.
            string[] row = csvData[0];
            // createHeader must run before anything touches result_. It replaces the field with a
            // new document and gives message.listOfReplenishmentProposal the empty array that
            // Redim needs.
            createHeader(row);
            // Overwrites the type that createHeader copied from column 8, so the value in that
            // column never reaches the result.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Purchase_ReplenishmentProposal";

            // リストヘッダーを生成
            ListOfReplenishmentProposalType replenishmentProposal = createListOfReplenishmentProposalType(row);
            // Redim returns a new array one element longer, so the property must be reassigned to
            // the returned array or the new header is lost.
            result_.message.listOfReplenishmentProposal = Redim(result_.message.listOfReplenishmentProposal, replenishmentProposal);

            // 商品補充提案情報を生成
            ReplenishmentProposalType replenishmentProposal1 = createReplenishmentProposalType(row);
            // The first proposal goes under the header created just above, and the first line item
            // below goes under this proposal.
            replenishmentProposal.replenishmentProposal = Redim(replenishmentProposal.replenishmentProposal, replenishmentProposal1);

            // 明細を生成
            ReplenishmentProposalLineItemType replenishmentProposalLineItem = createLineItemType(row);
            replenishmentProposal1.lineItem = Redim(replenishmentProposal1.lineItem, replenishmentProposalLineItem);

            // 行数が2行以上の場合、重複行をチェックしながら要素を追加する
            string keyOfReplenishmentProposal = getKey_List(csvData[0]);
            string keyOfReplenishmentProposal_1 = getKeyReplenishmentProposal(csvData[0]);
            string keyOfLineItem = getKeyLineItem(csvData[0]);
            // A single row yields exactly one list header holding one proposal, which holds one
            // line item.
            if (csvData.Length == 1)

            {
                return result_;
            }

            // 行数が2行以上の場合、重複行をチェックしながら要素を追加する
            for (int i = 1; i < csvData.Length; i++)
            {
                // A row is compared only with the most recent group, not with all earlier ones, so
                // rows that belong together must be adjacent. For list keys A, B, A in that order,
                // the third row opens a second header for A instead of rejoining the first.
                row = csvData[i];
                string keyOfReplenishmentProposal2 = getKey_List(row);
                string keyOfReplenishmentProposal2_1 = getKeyReplenishmentProposal(row);
                string keyOfLineItem2 = getKeyLineItem(row);
                // 商品補充提案情報ヘッダー
                if (!keyOfReplenishmentProposal.Equals(keyOfReplenishmentProposal2))
                {
                    // Keeping the new key and the new header in the loop variables makes later
                    // proposals attach to this header until the list key changes again.
                    keyOfReplenishmentProposal = keyOfReplenishmentProposal2;
                    replenishmentProposal = createListOfReplenishmentProposalType(row);
                    result_.message.listOfReplenishmentProposal = Redim(result_.message.listOfReplenishmentProposal, replenishmentProposal);
                }
                // 商品補充提案情報
                if (!keyOfReplenishmentProposal_1.Equals(keyOfReplenishmentProposal2_1))
                {
                    // The new proposal is attached to whichever list header is current, which is
                    // the one opened just above when both keys changed in the same row.
                    keyOfReplenishmentProposal_1 = keyOfReplenishmentProposal2_1;
                    replenishmentProposal1 = createReplenishmentProposalType(row);
                    replenishmentProposal.replenishmentProposal = Redim(replenishmentProposal.replenishmentProposal, replenishmentProposal1);
                }
                // 明細
                replenishmentProposalLineItem = createLineItemType(row);
                replenishmentProposal1.lineItem = Redim(replenishmentProposal1.lineItem, replenishmentProposalLineItem);
            }
            // Returns the object held in result_, which is the same one createHeader created for
            // this call.
            return result_;
	    }

	    /// <summary>
	     /// 商品補充提案情報ヘッダーのキーの値を作成。
	     /// </summary>
	     /// <param name="csvData"></param>
	     /// <returns></returns>
	    private static string getKey_List(string[] csvData)
        {
            // Joins buyer GLN, buyer code, buyer name, seller GLN, seller code and seller name,
            // the columns createListOfReplenishmentProposalType reads for the two parties, with no
            // separator. For example, if columns 52, 56, 53, 44, 46 and 45 hold "49", "B1",
            // "Shop", "45", "S1" and "Maker", the key is "49B1ShopS1Maker" preceded by nothing and
            // reads "49B1Shop45S1Maker".
            return new StringBuilder().Append(csvData[52])
                                  .Append(csvData[56])
                                  .Append(csvData[53])
                                  .Append(csvData[44])
                                  .Append(csvData[46])
                                  .Append(csvData[45]).ToString();
	    }
        /// <summary>
        /// 商品補充提案情報のキーの値を作成。
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        private static string getKeyReplenishmentProposal(string[] csvData)
        {
            // Starts from the list key and appends every column that
            // createReplenishmentProposalType reads, plus column 341. Two adjacent rows therefore
            // share a proposal only when buyer, seller and all proposal-level columns match as
            // text. Dates and numbers are compared as raw strings before any parsing, so "1.0" and
            // "1" count as different.
            return new StringBuilder().Append(getKey_List(csvData))
                                  .Append(csvData[128])
                                  .Append(csvData[129])
                                  .Append(csvData[132])
                                  .Append(csvData[123])
                                  .Append(csvData[75])
                                  .Append(csvData[145])
                                  .Append(csvData[79])
                                  .Append(csvData[80])
                                  .Append(csvData[291])
                                  .Append(csvData[284])
                                  .Append(csvData[109])
                                  .Append(csvData[339])
                                  .Append(csvData[47])
                                  .Append(csvData[50])
                                  .Append(csvData[111])
                                  .Append(csvData[72])
                                  .Append(csvData[73])
                                  .Append(csvData[74])
                                  .Append(csvData[96])
                                  .Append(csvData[68])
                                  .Append(csvData[69])
                                  .Append(csvData[70])
                                  .Append(csvData[71])
                                  .Append(csvData[51])
                                  .Append(csvData[335])
                                  .Append(csvData[251])
                                  .Append(csvData[253])
                                  .Append(csvData[231])
                                  .Append(csvData[230])
                                  .Append(csvData[243])
                                  .Append(csvData[258])
                                  .Append(csvData[341]).ToString();
        }

        /// <summary>
        /// 明細のキーの値を作成。
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        private static string getKeyLineItem(string[] csvData)
        {
            // Extends the proposal key with each column createLineItemType reads, plus column 342.
            // That index is the highest one read anywhere, which is why every row needs at least
            // 343 columns.
            return new StringBuilder().Append(getKeyReplenishmentProposal(csvData))
                                  .Append(csvData[117])
                                  .Append(csvData[136])
                                  .Append(csvData[122])
                                  .Append(csvData[133])
                                  .Append(csvData[149])
                                  .Append(csvData[178])
                                  .Append(csvData[148])
                                  .Append(csvData[140])
                                  .Append(csvData[142])
                                  .Append(csvData[143])
                                  .Append(csvData[154])
                                  .Append(csvData[157])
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
                                  .Append(csvData[187])
                                  .Append(csvData[183])
                                  .Append(csvData[255])
                                  .Append(csvData[256])
                                  .Append(csvData[276])
                                  .Append(csvData[281])
                                  .Append(csvData[342]).ToString();
        }

        /// <summary>
        /// Appends by copying. For a src of length 2 it allocates length 3, copies elements 0 and
        /// 1, and puts newObj at index 2. src must not be null, which is why the creators and
        /// createHeader start their child arrays as empty arrays. Building n children this way
        /// copies 0+1+…+(n-1) elements in total.
        /// </summary>
        private static ListOfReplenishmentProposalType[] Redim(ListOfReplenishmentProposalType[] src, ListOfReplenishmentProposalType newObj)
        {
            ListOfReplenishmentProposalType[] ret = new ListOfReplenishmentProposalType[src.Length + 1];
            Array.Copy(src, ret, src.Length);
            ret[src.Length]=(newObj);
            return ret;
        }

        /// <summary>
        /// Same copy-and-append steps as the list header overload, used for proposals inside a list
        /// header.
        /// </summary>
        private static ReplenishmentProposalType[] Redim(ReplenishmentProposalType[] src, ReplenishmentProposalType newObj)
        {
            ReplenishmentProposalType[] ret = new ReplenishmentProposalType[src.Length + 1];
            Array.Copy(src, ret, src.Length);
            ret[src.Length]=(newObj);
            return ret;
        }

        /// <summary>
        /// Same copy-and-append steps, used for line items inside a proposal.
        /// </summary>
        private static ReplenishmentProposalLineItemType[] Redim(ReplenishmentProposalLineItemType[] src, ReplenishmentProposalLineItemType newObj)
        {
            ReplenishmentProposalLineItemType[] ret = new ReplenishmentProposalLineItemType[src.Length + 1];
            Array.Copy(src, ret, src.Length);
            ret[src.Length]=(newObj);
            return ret;
        }

	    /// <summary>
	    /// 商品補充提案情報ヘッダーを作成。
	    /// </summary>
	    /// <param name="curLine"></param>
	    /// <returns></returns>
	    private static ListOfReplenishmentProposalType createListOfReplenishmentProposalType(string[] curLine)
        {
            // Reads only columns 40 to 46, 52, 53 and 56 of the row that opened the header. Later
            // rows merged into this header contribute nothing at this level.
            ListOfReplenishmentProposalType replenishmentProposal = new ListOfReplenishmentProposalType();
            replenishmentProposal.contentVersion=(new VersionType());
            replenishmentProposal.contentVersion.version=(curLine[40]);
            replenishmentProposal.documentStructureVersion=(new VersionType());
            replenishmentProposal.documentStructureVersion.version=(curLine[41]);
            replenishmentProposal.extensionInformation=(new ExtensionInformationType());
            replenishmentProposal.extensionInformation.@namespace=(curLine[42]);
            replenishmentProposal.extensionInformation.version=(curLine[43]);
            replenishmentProposal.buyer=(new PartyIdentificationWithJdsaType());
            replenishmentProposal.buyer.code=(curLine[56]);
            replenishmentProposal.buyer.gln=(curLine[52]);
            replenishmentProposal.buyer.name=(curLine[53]);
            replenishmentProposal.seller=(new PartyIdentificationType());
            replenishmentProposal.seller.code=(curLine[46]);
            replenishmentProposal.seller.gln=(curLine[44]);
            replenishmentProposal.seller.name=(curLine[45]);

            // Starts with an empty proposal array rather than null, so that CreateGC can append to
            // it through Redim.
            replenishmentProposal.replenishmentProposal=(new ReplenishmentProposalType[0]);
            return replenishmentProposal;
	    }

	    /// <summary>
	    /// 商品補充提案情報を作成。
	    /// </summary>
	    /// <param name="curLine"></param>
	    /// <returns></returns>
	    private static ReplenishmentProposalType createReplenishmentProposalType(string[] curLine)
        {
	     	// Builds the proposal from the row that opens it. Later rows with the same proposal
	     	// key add only line items, and their proposal columns are not read again.
	     	ReplenishmentProposalType replenishmentProposal1 = new ReplenishmentProposalType();

	        replenishmentProposal1.tradeSummary=(new ProposalTradeSummaryType());
	        replenishmentProposal1.tradeSummary.proposalTradeNumber=(curLine[128]);
	        replenishmentProposal1.tradeSummary.aggregationOrderNumber=(curLine[129]);
	        replenishmentProposal1.tradeSummary.purchaseTradeNumber=(curLine[132]);
	        replenishmentProposal1.tradeSummary.shippingTradeNumber=(curLine[123]);
	        replenishmentProposal1.tradeSummary.tradeTermInfo=(new TradeTermInformationType());
	        replenishmentProposal1.tradeSummary.tradeTermInfo.sellingLocationCode=(curLine[75]);
	        replenishmentProposal1.tradeSummary.tradeTermInfo.buyerCategoryNumber=(curLine[145]);
	        replenishmentProposal1.tradeSummary.tradeTermInfo.buyingClassificationCode=(curLine[79]);
	        replenishmentProposal1.tradeSummary.tradeTermInfo.buyingClassificationName=(curLine[80]);
	        // An empty column leaves shippingProposalDate unset with its Specified flag false. A
	        // non-empty one goes through DateTime.Parse, which uses the current culture and throws
	        // FormatException on text it cannot read, stopping the whole conversion.
	        if (!String.IsNullOrEmpty(curLine[291]))
	        {
	        	replenishmentProposal1.tradeSummary.shippingProposalDate=(DateTime.Parse(curLine[291]));
	        	replenishmentProposal1.tradeSummary.shippingProposalDateSpecified=(true);
	        }else{
		replenishmentProposal1.tradeSummary.shippingProposalDateSpecified=(false);
	        }
	        // desiredOrderDate has no Specified flag set here, so an empty column simply leaves
	        // the property unassigned.
	        if (!String.IsNullOrEmpty(curLine[284]))
	        {
	        	replenishmentProposal1.tradeSummary.desiredOrderDate=(DateTime.Parse(curLine[284]));
	        }
	        replenishmentProposal1.tradeSummary.orderPatternCode=(curLine[109]);
	        replenishmentProposal1.tradeSummary.proposalTradeNote=(curLine[339]);
	 
	        replenishmentProposal1.sellerLocation=(new OfficeIdentificationType());
	        replenishmentProposal1.sellerLocation.gln=(curLine[47]);
	        replenishmentProposal1.sellerLocation.code=(curLine[50]);
	        replenishmentProposal1.displaySpace=(new ShowcaseLocationIdentificationType());
	        replenishmentProposal1.displaySpace.sellingLocationTypeCode=(curLine[111]);
	        replenishmentProposal1.displaySpace.locationCode=(curLine[72]);
	        replenishmentProposal1.displaySpace.locationName=(curLine[73]);
	        replenishmentProposal1.displaySpace.floorName=(curLine[74]);
	        replenishmentProposal1.logistics=(new LogisticalSimpleInformationType());
	        replenishmentProposal1.logistics.packagingTypeCode=(curLine[96]);
	        replenishmentProposal1.shipTo=(new StoreIdentificationType());
	        replenishmentProposal1.shipTo.gln=(curLine[68]);
	        replenishmentProposal1.shipTo.name=(curLine[69]);
	        replenishmentProposal1.receiver=(new StoreIdentificationType());
	        replenishmentProposal1.receiver.gln=(curLine[70]);
	        replenishmentProposal1.receiver.name=(curLine[71]);
	        replenishmentProposal1.shipFrom=(new OfficeIdentificationType());
	        replenishmentProposal1.shipFrom.gln=(curLine[51]);
	        replenishmentProposal1.shipFrom.code=(curLine[335]);
	        replenishmentProposal1.taxInfo=(new TaxInformationType());
	        replenishmentProposal1.taxInfo.taxTypeCode=(curLine[251]);
	        // taxRate is parsed only when the column has text. Decimal.Parse uses the current
	        // culture's number format and throws FormatException on non-numeric text.
	        if (!String.IsNullOrEmpty(curLine[253]))
	        {
	        	replenishmentProposal1.taxInfo.taxRate=(Decimal.Parse(curLine[253]));
	        }
	        replenishmentProposal1.totalAmount=(new TradeTotalAmountOptionWithTaxType());
	        // The three totals are copied as text without parsing, so unlike taxRate they are not
	        // checked for being numeric.
	        replenishmentProposal1.totalAmount.sellingPriceTotal=(curLine[231]);
	        replenishmentProposal1.totalAmount.netPriceTotal=(curLine[230]);
	        replenishmentProposal1.totalAmount.taxTotal=(curLine[243]);
	        // totalQuantity is created only when column 258 has text. Otherwise this method never
	        // assigns it.
	        if (!String.IsNullOrEmpty(curLine[258]))
	        {
	           	replenishmentProposal1.totalQuantity=(new TradeTotalQuantityType());
	        	replenishmentProposal1.totalQuantity.itemTotal=(Decimal.Parse(curLine[258]));
	        }
	        replenishmentProposal1.extension=(new ExtensionType());

	        // Empty line-item array so that Redim can append to it, as with the proposal array in
	        // the list header.
	        replenishmentProposal1.lineItem=(new ReplenishmentProposalLineItemType[0]);
	        return replenishmentProposal1;
	    }

	    /// <summary>
	    /// 明細を作成。
	    /// </summary>
	    /// <param name="curLine"></param>
	    /// <returns></returns>
	    private static ReplenishmentProposalLineItemType createLineItemType(string[] curLine)
        {
            // Every value comes from this one row. Nothing is carried over from neighbouring rows,
            // even those in the same proposal.
            ReplenishmentProposalLineItemType replenishmentProposalLineItem = new ReplenishmentProposalLineItemType();

            replenishmentProposalLineItem.number=(curLine[117]);
            replenishmentProposalLineItem.tradeSummary=(new ProposalTradeSummaryDetailType());
            replenishmentProposalLineItem.tradeSummary.proposalLineNumber=(curLine[136]);
            replenishmentProposalLineItem.tradeSummary.purchaseLineNumber=(curLine[122]);
            replenishmentProposalLineItem.tradeSummary.shippingLineNumber=(curLine[133]);
            replenishmentProposalLineItem.tradeSummary.tradeBuyerInfo=(new TradeBuyerInformationType());
            replenishmentProposalLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode=(curLine[149]);
            replenishmentProposalLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode=(curLine[178]);
            replenishmentProposalLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode=(curLine[148]);
            replenishmentProposalLineItem.tradeItemID=(new TradeItemIdentificationType());
            replenishmentProposalLineItem.tradeItemID.tradeItemCode=(curLine[140]);
            replenishmentProposalLineItem.tradeItemID.supplierItemCode=(curLine[142]);
            replenishmentProposalLineItem.tradeItemID.supplierItemSubCode=(curLine[143]);
            replenishmentProposalLineItem.tradeItemID.brandName=(curLine[154]);
            replenishmentProposalLineItem.tradeItemID.brandName_sbcs=(curLine[157]);
            replenishmentProposalLineItem.color=(new TradeItemColorDescriptionWithStandardType());
            replenishmentProposalLineItem.color.standardCode=(curLine[161]);
            replenishmentProposalLineItem.color.makerCode=(curLine[160]);
            replenishmentProposalLineItem.color.description=(curLine[162]);
            replenishmentProposalLineItem.color.description_sbcs=(curLine[163]);
            replenishmentProposalLineItem.size=(new TradeItemSizeDescriptionWithStandardType());
            replenishmentProposalLineItem.size.standardCode=(curLine[165]);
            replenishmentProposalLineItem.size.makerCode=(curLine[164]);
            replenishmentProposalLineItem.size.description=(curLine[166]);
            replenishmentProposalLineItem.size.description_sbcs=(curLine[167]);
            replenishmentProposalLineItem.buyerPrice=(new PriceInformationType());
            // Buyer prices stay as text, while the net prices below are parsed into numbers.
            replenishmentProposalLineItem.buyerPrice.taxExclusivePrice=(curLine[212]);
            replenishmentProposalLineItem.buyerPrice.taxInclusivePrice=(curLine[206]);
            replenishmentProposalLineItem.netPrice=(new NetAmountInformationType());
            // Each net price is parsed only when its column has text, and its Specified flag
            // records whether it was set. An empty column leaves the price unassigned with the
            // flag false.
            if (!String.IsNullOrEmpty(curLine[187]))
            {
                replenishmentProposalLineItem.netPrice.taxExclusivePrice=(Decimal.Parse(curLine[187]));
                replenishmentProposalLineItem.netPrice.taxExclusivePriceSpecified=(true);
            }else{
            	replenishmentProposalLineItem.netPrice.taxExclusivePriceSpecified=(false);
            }
            if (!String.IsNullOrEmpty(curLine[183]))
            {
                replenishmentProposalLineItem.netPrice.taxInclusivePrice=(Decimal.Parse(curLine[183]));
                replenishmentProposalLineItem.netPrice.taxInclusivePriceSpecified=(true);
            }else{
            	replenishmentProposalLineItem.netPrice.taxInclusivePriceSpecified=(false);
            }
            replenishmentProposalLineItem.orderQuantity=(new OrderUnitInformationType());
            replenishmentProposalLineItem.orderQuantity.unitMultiple=(curLine[255]);
            replenishmentProposalLineItem.orderQuantity.insertionQuantity=(curLine[256]);
            // proposalQuantity always exists, but its quantity is set only when column 276 has
            // text. inventoryQuantity, by contrast, is created only when column 281 has text.
            replenishmentProposalLineItem.proposalQuantity=(new QuantityInformationType());
            if (!String.IsNullOrEmpty(curLine[276]))
            {
                replenishmentProposalLineItem.proposalQuantity.quantity=(Decimal.Parse(curLine[276]));
            }
            if (!String.IsNullOrEmpty(curLine[281]))
            {
                replenishmentProposalLineItem.inventoryQuantity=(new QuantityInformationType());
                replenishmentProposalLineItem.inventoryQuantity.quantity=(Decimal.Parse(curLine[281]));
            }
            // An empty extension object is attached to every line item.
            replenishmentProposalLineItem.extension=(new ExtensionType());
            return replenishmentProposalLineItem;
	    }

        /// <summary>
        /// ヘッダーを作成。
        /// 引数:項目リスト
        /// 戻り値:ヘッダー情報
        /// </summary>
        /// <param name="curLine"></param>
        public static void createHeader(string[] curLine)
        {
            // Replaces the thread's current document, so each CreateGC call starts from a fresh
            // object. A document returned earlier on the same thread is not changed by later
            // calls.
            result_ = new StandardBusinessDocument();

            StandardBusinessDocumentHeader standardBusinessDocumentHeader = new StandardBusinessDocumentHeader();
            standardBusinessDocumentHeader.HeaderVersion=(curLine[0]);
            standardBusinessDocumentHeader.Sender=(new Partner[1]);
            standardBusinessDocumentHeader.Sender[0] = new Partner();
            standardBusinessDocumentHeader.Sender[0].Identifier = new PartnerIdentification();
            standardBusinessDocumentHeader.Sender[0].Identifier.Authority = (curLine[2]);
            standardBusinessDocumentHeader.Sender[0].Identifier.Value=(curLine[1]);
            standardBusinessDocumentHeader.Receiver=(new Partner[1]);
            standardBusinessDocumentHeader.Receiver[0] = new Partner();
            standardBusinessDocumentHeader.Receiver[0].Identifier = new PartnerIdentification();
            standardBusinessDocumentHeader.Receiver[0].Identifier.Authority = (curLine[4]);
            standardBusinessDocumentHeader.Receiver[0].Identifier.Value=(curLine[3]);
            standardBusinessDocumentHeader.DocumentIdentification = new DocumentIdentification();
            standardBusinessDocumentHeader.DocumentIdentification.Standard = (curLine[5]);
            standardBusinessDocumentHeader.DocumentIdentification.TypeVersion = (curLine[6]);
            standardBusinessDocumentHeader.DocumentIdentification.InstanceIdentifier = (curLine[7]);
            standardBusinessDocumentHeader.DocumentIdentification.Type = (curLine[8]);
            // MultipleType is set only for the exact lower-case text "true" or "false". Any other
            // value, including "True" or an empty string, leaves it unassigned, and a null entry
            // throws NullReferenceException.
            if (curLine[9].Equals("true"))
            {
            	standardBusinessDocumentHeader.DocumentIdentification.MultipleType=(true);
            }else if(curLine[9].Equals("false")){
            	standardBusinessDocumentHeader.DocumentIdentification.MultipleType=(false);
            }
            // Column 10 is parsed without an emptiness check, so an empty or unreadable creation
            // time throws and no document is returned.
            standardBusinessDocumentHeader.DocumentIdentification.CreationDateAndTime=(DateTime.Parse(curLine[10]));
            // Three scope slots always exist. Each is filled only when its identifier column has
            // text; otherwise it stays an empty Scope.
            standardBusinessDocumentHeader.BusinessScope=(new Scope[3]);
            standardBusinessDocumentHeader.BusinessScope[0] = new Scope();
            if(!String.IsNullOrEmpty(curLine[14]))
            {
            	// Slots 0 and 1 get fixed type and instance identifier values, and only their
            	// identifiers come from the row, in columns 14 and 17.
            	standardBusinessDocumentHeader.BusinessScope[0].Type="Communication";
            	standardBusinessDocumentHeader.BusinessScope[0].InstanceIdentifier="Test";
            	standardBusinessDocumentHeader.BusinessScope[0].Identifier = (curLine[14]);
            }
            standardBusinessDocumentHeader.BusinessScope[1] = new Scope();
            if(!String.IsNullOrEmpty(curLine[17]))
            {
            	standardBusinessDocumentHeader.BusinessScope[1].Type="Communication";
            	standardBusinessDocumentHeader.BusinessScope[1].InstanceIdentifier="FinalReceiver";
            	standardBusinessDocumentHeader.BusinessScope[1].Identifier = (curLine[17]);
            }
            standardBusinessDocumentHeader.BusinessScope[2] = new Scope();
            // The third slot takes all three values from columns 18 to 20, but only column 20
            // decides whether any of them is copied. Text in 18 or 19 with an empty 20 is dropped.
            if(!String.IsNullOrEmpty(curLine[20]))
            {
            	standardBusinessDocumentHeader.BusinessScope[2].Type = (curLine[18]);
            	standardBusinessDocumentHeader.BusinessScope[2].InstanceIdentifier = (curLine[19]);
            	standardBusinessDocumentHeader.BusinessScope[2].Identifier = (curLine[20]);
            }

            MessageType message = new MessageType();

            message.entityIdentification=(new EntityIdentificationType());
            message.entityIdentification.uniqueCreatorIdentification=(curLine[21]);
            message.messageInfo=(new MessageInformationType());
            message.messageInfo.senderStationAddress=(curLine[22]);
            message.messageInfo.ultimateReceiverStationAddress=(curLine[23]);
            message.messageInfo.immediateReceiverStationAddress=(curLine[24]);
            // Copied as given from column 25, not counted from the rows that CreateGC turns into
            // list headers.
            message.messageInfo.numberOfTradingDocuments=(curLine[25]);
            // Always three key/value pairs from columns 26 to 31, copied even when they are empty.
            message.messageInfo.systemInfo=(new SystemInfoType[3]);
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = (curLine[26]);
            message.messageInfo.systemInfo[0].value = (curLine[27]);
            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = (curLine[28]);
            message.messageInfo.systemInfo[1].value = (curLine[29]);
            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = (curLine[30]);
            message.messageInfo.systemInfo[2].value = (curLine[31]);
            // 商品補充提案情報
            result_.StandardBusinessDocumentHeader=(standardBusinessDocumentHeader);
            // Empty rather than null, so that the first Redim in CreateGC can read its Length.
            message.listOfReplenishmentProposal=(new ListOfReplenishmentProposalType[0]);
            result_.message=(message);
        }
    }
}
