/*
 * Builds a purchase-order StandardBusinessDocument from CSV rows that have already been split into
 * string arrays, reading each value from a fixed column position. createHeader fills the document
 * header and message from the first row and stores the document in the per-thread result_ field.
 * CreateGC then walks the rows in order and nests them as listOfOrder, then order, then lineItem.
 * It compares keys built from each row with those of the previous row to decide when to open a new
 * list entry or a new order. Child arrays grow one element at a time through Redim, and optional
 * numeric and date columns are parsed only when they are non-empty.
 */
using System;
using System.Text;

using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_order;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// Every member is static. Callers use CreateGC, or createHeader on its own, and need no
    /// instance.
    /// </summary>
    public class PurListOfOrderCsvToGc
    {
        /// <summary>
        /// The document is held in a per-thread static field that createHeader replaces, so
        /// CreateGC calls on different threads keep separate results; each call returns its own
        /// reference.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        #region GooodCod
        /// <summary>
        /// csvData must hold at least one row, and each row needs at least 343 columns, because the
        /// highest index read is 342. Grouping only compares adjacent rows. Rows with equal keys
        /// that are separated by a different row go into separate list or order entries.
        /// </summary>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // The first row is both the header source and the first data row, so it also produces
            // the first list, order and line item.
            string[] curLine = csvData[0];
            // createHeader must run first. It replaces result_ and sets message.listOfOrder to an
            // empty array, and the Redim call below needs that array to read src.Length.
            createHeader(curLine);
            // This overwrites the Type value that createHeader copied from column 8, so the output
            // always carries this fixed type.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Purchase_Order";

            //1行目の定義項目(ヘッダー項目)を作る
            ListOfOrderType headerLine = createListOfOrderType(curLine);
            // The first row always yields exactly one list entry holding one order with one line
            // item.
            result_.message.listOfOrder = Redim(result_.message.listOfOrder, headerLine);

            //orderの定義項目を作る
            OrderType order = createOrderType(curLine);
            headerLine.order = Redim(headerLine.order, order);

            //lineItemの定義項目を作る
            OrderLineItemType item = createLineItemType(curLine);
            order.lineItem = Redim(order.lineItem, item);

            // The keys are nested. The order key starts with the list key, and the line-item key
            // starts with the order key.
            string todBefore = getKey_List(csvData[0]);
            string orderBefore = getKey_Order(csvData[0]);
            string itemBefore = getKey_lineItem(csvData[0]);

            //データが無い場において
            if (csvData.Length == 1)
            {
                // With a single row, the document holds one list, one order and one item, all
                // built from that row.
                return result_;
            }
            else
            {
                //以下項目のセットを行う
                for (int i = 1; i < csvData.Length; i++)
                {
                    curLine = csvData[i];
                    string todCur = getKey_List(curLine);
                    string orderCur = getKey_Order(curLine);
                    string itemCur = getKey_lineItem(curLine);

                    //1行目の定義項目(ヘッダー項目)を作る
                    if (!todBefore.Equals(todCur))
                    {
                        // For example, rows with list keys X, X, Y and order keys X1, X2, Y1 give
                        // two list entries. The first holds orders X1 and X2, and the second holds
                        // Y1.
                        todBefore = todCur;
                        //別の標準BODを作る
                        headerLine = createListOfOrderType(curLine);
                        result_.message.listOfOrder = Redim(result_.message.listOfOrder, headerLine);
                    }
                    // A new order is appended to whichever list entry is current. If this check
                    // ran before the list check above, the order would land in the previous list.
                    if (!orderBefore.Equals(orderCur))
                    {
                        orderBefore = orderCur;
                        order = createOrderType(curLine);
                        headerLine.order = Redim(headerLine.order, order);
                    }
                    // Each row after the first adds exactly one line item to the current order,
                    // whether or not its item key differs.
                    item = createLineItemType(curLine);
                    order.lineItem = Redim(order.lineItem, item);
                }
            }
            return result_;
        }

        /// <summary>
        /// リスト条件
        /// </summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        private static string getKey_List(string[] csvData)
        {
            StringBuilder sb = new StringBuilder();
            // バイヤーGLN
            sb.Append(csvData[52]);
            // バイヤーコード
            sb.Append(csvData[56]);
            // バイヤー名
            sb.Append(csvData[53]);

            // セラーGLN
            sb.Append(csvData[44]);
            // セラーコード
            sb.Append(csvData[46]);
            // セラー名
            sb.Append(csvData[45]);
            return sb.ToString();
        }
        /// <summary>
        /// The key is the list key followed by every column that createOrderType reads, in the same
        /// order as the comments name them, plus column 341.
        /// </summary>
        private static string getKey_Order(string[] csvData)
        {
            StringBuilder sb = new StringBuilder(getKey_List(csvData));
            // オーダ番号
            sb.Append(csvData[130]);
            // 集約用オーダ番号
            sb.Append(csvData[129]);
            // 発注取引番号
            sb.Append(csvData[132]);
            // 出荷取引番号
            sb.Append(csvData[123]);
            // 売場コード
            sb.Append(csvData[75]);
            // バイヤ部門コード
            sb.Append(csvData[145]);
            // バイヤ担当者コード
            sb.Append(csvData[79]);
            // バイヤ担当者名
            sb.Append(csvData[80]);
            // 発注日
            sb.Append(csvData[285]);
            // 納品希望日
            sb.Append(csvData[287]);
            // 表示対象日
            sb.Append(csvData[292]);
            // 発注パターン区分
            sb.Append(csvData[109]);
            // 発注備考
            sb.Append(csvData[315]);
            // 基幹事務所GLN
            sb.Append(csvData[47]);
            // 基幹事務所CD
            sb.Append(csvData[50]);
            // ショーケースタイプ
            sb.Append(csvData[111]);
            // ショーケースCD
            sb.Append(csvData[72]);
            // ショーケース名
            sb.Append(csvData[73]);
            // フロア名
            sb.Append(csvData[74]);
            // ASN作成者コード
            sb.Append(csvData[95]);
            // ASN作成指示区分
            sb.Append(csvData[92]);
            // 納入包装形態CD
            sb.Append(csvData[96]);
            // 値札利用注記
            sb.Append(csvData[106]);
            // 値札方法注記
            sb.Append(csvData[107]);
            // 納入先GLN
            sb.Append(csvData[68]);
            // 納入先SHOP名
            sb.Append(csvData[69]);
            // 受注者GLN
            sb.Append(csvData[70]);
            // 受注者SHOP名
            sb.Append(csvData[71]);
            // 配送拠点GLN
            sb.Append(csvData[51]);
            // 配送拠点CD
            sb.Append(csvData[335]);
            // バイヤ部門コンタクトコード
            sb.Append(csvData[311]);
            // バイヤ部門コンタクト名
            sb.Append(csvData[312]);
            // バイヤ部門リーダーTE番号
            sb.Append(csvData[313]);
            // バイヤ部門リーダーコード
            sb.Append(csvData[314]);
            // 課税種別
            sb.Append(csvData[251]);
            // 課;税区分
            sb.Append(csvData[253]);
            // 査検手順
            sb.Append(csvData[85]);
            // 売値合計
            sb.Append(csvData[236]);
            // 原価合計
            sb.Append(csvData[228]);
            // 消費税合計
            sb.Append(csvData[241]);
            // 商品数合計
            sb.Append(csvData[257]);
            // Column 341 counts only toward the key, because createOrderType does not copy it. A
            // change here alone still starts a new order.
            sb.Append(csvData[341]);

            return sb.ToString();
        }
        /// <summary>
        /// The key is the order key followed by every column that createLineItemType reads, plus
        /// column 342.
        /// </summary>
        private static string getKey_lineItem(string[] csvData)
        {
            StringBuilder sb = new StringBuilder (getKey_Order(csvData));
            // 行番号
            sb.Append(csvData[117]);
            // オーダ行番号
            sb.Append(csvData[137]);
            // 発注取引番号
            sb.Append(csvData[122]);
            // 出荷取引番号
            sb.Append(csvData[133]);
            // 取引先商品コード
            sb.Append(csvData[149]);
            // 取引先商品SUBコード
            sb.Append(csvData[178]);
            // 取引品番
            sb.Append(csvData[148]);
            // 社内商品コード
            sb.Append(csvData[140]);
            // 仕入先形番
            sb.Append(csvData[142]);
            // 仕入先カラー
            sb.Append(csvData[143]);
            // ブランド名
            sb.Append(csvData[154]);
            // ブランド名SBC
            sb.Append(csvData[157]);
            // 色標準種別コード
            sb.Append(csvData[161]);
            // 色メーカ略号
            sb.Append(csvData[160]);
            // 商品色
            sb.Append(csvData[162]);
            // 商品色SBC
            sb.Append(csvData[163]);
            // 規格標準種別コード
            sb.Append(csvData[165]);
            // 規格メーカ略号
            sb.Append(csvData[164]);
            // 商品規格
            sb.Append(csvData[166]);
            // 商品規格SBC
            sb.Append(csvData[167]);
            // 値札種別
            sb.Append(csvData[105]);
            // 納入値札単価(税抜)
            sb.Append(csvData[212]);
            // 納入値札単価(税込)
            sb.Append(csvData[206]);
            // 特売値札単価(税抜)
            sb.Append(csvData[213]);
            // 特売値札単価(税込)
            sb.Append(csvData[207]);
            // 正味単価（税抜）
            sb.Append(csvData[187]);
            // 正味単価（税込）
            sb.Append(csvData[183]);
            // 注文数量
            sb.Append( csvData[259]);
            //  入数単位区分
            sb.Append(csvData[255]);
            // 注文単位数
            sb.Append(csvData[256]);
            // 数値充足区分
            sb.Append(csvData[87]);
            // Column 342 counts only toward the key and is not copied into the line item.
            sb.Append(csvData[342]);
            return sb.ToString();
        }
        
        /// <summary>
        /// 配列のサイズを拡張する
        /// </summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        private static ListOfOrderType[] Redim(ListOfOrderType[] src, ListOfOrderType newObj)
        {
            // Each call allocates a new array one element longer, copies the old elements, and
            // puts newObj last. For example, src of length 2 gives dst of length 3 with newObj at
            // index 2. src must not be null, so every parent array starts out empty.
            ListOfOrderType[] dst = new ListOfOrderType[src.Length + 1];
            Array.Copy(src, dst, src.Length);
            dst[src.Length] = newObj;
            return dst;
        }
        /// <summary>
        /// This is the same copy-and-append step, for orders inside a list entry.
        /// </summary>
        private static OrderType[] Redim(OrderType[] src, OrderType newObj)
        {
            OrderType[] dst = new OrderType[src.Length + 1];
            Array.Copy(src, dst, src.Length);
            dst[src.Length] = newObj;
            return dst;
        }
        /// <summary>
        /// This is the same copy-and-append step, for line items inside an order.
        /// </summary>
        private static OrderLineItemType[] Redim(OrderLineItemType[] src, OrderLineItemType newObj)
        {
            OrderLineItemType[] dst = new OrderLineItemType[src.Length + 1];
            Array.Copy(src, dst, src.Length);
            dst[src.Length] = newObj;
            return dst;
        }

        /// <summary>
        /// 配列の作成
        /// </summary>
        /// <param name="curLine"></param>
        /// <returns></returns>
        private static ListOfOrderType createListOfOrderType(string[] curLine)
        {
            // Versions come from columns 40 to 43. The buyer comes from columns 56, 52 and 53 as
            // code, GLN and name, and the seller from columns 46, 44 and 45.
            ListOfOrderType headerLine = new ListOfOrderType();

            headerLine.contentVersion = new VersionType();
            headerLine.contentVersion.version = curLine[40];
            headerLine.documentStructureVersion = new VersionType();
            headerLine.documentStructureVersion.version = curLine[41];
            headerLine.extensionInformation = new ExtensionInformationType();
            headerLine.extensionInformation.@namespace = curLine[42];
            headerLine.extensionInformation.version = curLine[43];
            headerLine.buyer = new PartyIdentificationWithJdsaType();
            headerLine.buyer.code = curLine[56];
            headerLine.buyer.gln = curLine[52];
            headerLine.buyer.name = curLine[53];
            headerLine.seller = new PartyIdentificationType();
            headerLine.seller.code = curLine[46];
            headerLine.seller.gln = curLine[44];
            headerLine.seller.name = curLine[45];

            // The order array starts empty so that CreateGC can append to it through Redim.
            headerLine.order = new OrderType[]{};
            return headerLine;
        }
        /// <summary>
        /// Dates are read with DateTime.Parse and decimals with decimal.Parse, both using the
        /// current culture. A non-empty value that cannot be parsed throws and stops the whole
        /// conversion.
        /// </summary>
        private static OrderType createOrderType(string[] curLine)
        {

            //orderの定義項目を作る
            OrderType order = new OrderType();
            order.tradeSummary = new OrderTradeSummaryType();
            order.tradeSummary.orderTradeNumber = curLine[130];
            order.tradeSummary.aggregationOrderNumber = curLine[129];
            order.tradeSummary.purchaseTradeNumber = curLine[132];
            order.tradeSummary.shippingTradeNumber = curLine[123];
            order.tradeSummary.tradeTermInfo = new TradeTermInformationType();
            order.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
            order.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
            order.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
            order.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];
            // orderDate is set only when column 285 has text. Otherwise it keeps its default
            // value, and no matching Specified flag is set here.
            if (!string.IsNullOrEmpty(curLine[285]))
            {
                order.tradeSummary.orderDate = DateTime.Parse(curLine[285]);
            }
            // Each optional date is paired with a Specified flag. The flag is true only when a
            // value was parsed and false when the column is empty.
            if (!string.IsNullOrEmpty(curLine[287]))
            {
                order.tradeSummary.deliveryRequestDate = DateTime.Parse(curLine[287]);
                order.tradeSummary.deliveryRequestDateSpecified = true;
            }
            else
            {
                order.tradeSummary.deliveryRequestDateSpecified = false;
            }
            if (!string.IsNullOrEmpty(curLine[292]))
            {
                order.tradeSummary.displayDate = DateTime.Parse(curLine[292]);
                order.tradeSummary.displayDateSpecified = true;
            }
            else
            {
                order.tradeSummary.displayDateSpecified = false;
            }
            order.tradeSummary.orderPatternCode = curLine[109];
            order.tradeSummary.orderNote = curLine[315];
            order.sellerLocation = new OfficeIdentificationType();
            order.sellerLocation.gln = curLine[47];
            order.sellerLocation.code = curLine[50];
            order.displaySpace = new ShowcaseLocationIdentificationType();
            order.displaySpace.sellingLocationTypeCode = curLine[111];
            order.displaySpace.locationCode = curLine[72];
            order.displaySpace.locationName = curLine[73];
            order.displaySpace.floorName = curLine[74];
            order.logistics = new LogisticalInformationType();
            order.logistics.asnAgentCode = curLine[95];
            order.logistics.asnDictateCode = curLine[92];
            order.logistics.packagingTypeCode = curLine[96];
            order.priceTagInstructions = new PriceTagInstructionType();
            order.priceTagInstructions.priceTagUseCode = curLine[106];
            order.priceTagInstructions.priceTagMethodCode = curLine[107];
            order.shipTo = new StoreIdentificationType();
            order.shipTo.gln = curLine[68];
            order.shipTo.name = curLine[69];
            order.receiver = new StoreIdentificationType();
            order.receiver.gln = curLine[70];
            order.receiver.name = curLine[71];
            order.shipFrom = new OfficeIdentificationType();
            order.shipFrom.gln = curLine[51];
            order.shipFrom.code = curLine[335];
            order.buyerContactInfo = new ContactPersonInformationType();
            order.buyerContactInfo.code = curLine[311];
            order.buyerContactInfo.name = curLine[312];
            order.buyerContactInfo.dialNumber = curLine[313];
            order.buyerContactInfo.approverCode = curLine[314];
            order.taxInfo = new TaxInformationType();
            order.taxInfo.taxTypeCode = curLine[251];
            // The tax rate is parsed only when column 253 is non-empty. For example, "8" gives 8m,
            // and an empty column leaves the default.
            if (!string.IsNullOrEmpty(curLine[253]))
            {
                order.taxInfo.taxRate = decimal.Parse(curLine[253]);
            }
            order.inspection = new InspectionProvisoType();
            order.inspection.provisoCode = curLine[85];
            // The three totals are copied as raw strings without parsing, unlike itemTotal below.
            order.totalAmount = new TradeTotalAmountWithTaxType();
            order.totalAmount.sellingPriceTotal = curLine[236];
            order.totalAmount.netPriceTotal = curLine[228];
            order.totalAmount.taxTotal = curLine[241];
            order.totalQuantity = new TradeTotalQuantityType();
            // itemTotal is parsed as a decimal only when column 257 has text.
            if (!string.IsNullOrEmpty(curLine[257]))
            {
                order.totalQuantity.itemTotal = decimal.Parse(curLine[257]);
            }
            order.extension = new ExtensionType();
            // The line-item array starts empty so that CreateGC can append to it through Redim.
            order.lineItem = new OrderLineItemType[] { };
            return order;
        }
        /// <summary>
        /// Identifiers, colour, size and price-tag prices are copied as strings. Only the net
        /// prices and the order quantity are parsed as decimals.
        /// </summary>
        private static OrderLineItemType createLineItemType(string[] curLine)
        {
            //lineItemの定義項目を作る
            OrderLineItemType item = new OrderLineItemType();
            item.number = curLine[117];
            item.tradeSummary = new OrderTradeSummaryDetailType();
            item.tradeSummary.orderLineNumber = curLine[137];
            item.tradeSummary.purchaseLineNumber = curLine[122];
            item.tradeSummary.shippingLineNumber = curLine[133];
            item.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            item.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
            item.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
            item.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];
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
            item.priceTagInfo = new PriceTagInformationType();
            item.priceTagInfo.priceTagFormCode = curLine[105];
            item.buyerPrice = new PriceInformationType();
            item.buyerPrice.taxExclusivePrice = curLine[212];
            item.buyerPrice.taxInclusivePrice = curLine[206];
            item.markdownPrice = new PriceInformationType();
            item.markdownPrice.taxExclusivePrice = curLine[213];
            item.markdownPrice.taxInclusivePrice = curLine[207];
            item.netPrice = new NetAmountInformationType();
            // For example, "1200" in column 187 gives 1200m with the flag set to true. An empty
            // column leaves the default value and sets the flag to false.
            if (!string.IsNullOrEmpty(curLine[187]))
            {
                item.netPrice.taxExclusivePrice = decimal.Parse(curLine[187]);
                item.netPrice.taxExclusivePriceSpecified = true;
            }
            else
            {
                item.netPrice.taxExclusivePriceSpecified = false;
            }
            // The tax-inclusive net price follows the same rule, using column 183.
            if (!string.IsNullOrEmpty(curLine[183]))
            {
                item.netPrice.taxInclusivePrice = decimal.Parse(curLine[183]);
                item.netPrice.taxInclusivePriceSpecified = true;
            }
            else
            {
                item.netPrice.taxInclusivePriceSpecified = false;
            }
            item.orderQuantity = new OrderQuantityInformationType();
            // The quantity is parsed only when column 259 is non-empty. It has no Specified flag,
            // so an empty column leaves the default value.
            if (!string.IsNullOrEmpty(curLine[259]))
            {
                item.orderQuantity.quantity = decimal.Parse(curLine[259]);
            }
            item.orderQuantity.orderUnitInfo = new OrderUnitInformationType();
            item.orderQuantity.orderUnitInfo.unitMultiple = curLine[255];
            item.orderQuantity.orderUnitInfo.insertionQuantity = curLine[256];
            item.inspection = new OrderInspectionStatusType();
            item.inspection.scanClassificationCode = curLine[87];
            item.extension = new ExtensionType();
            return item;
        }

        /// <summary>
        /// Each call replaces result_, which discards any document already built on the calling
        /// thread. Columns 0 to 31 supply the header and message. Column 10 is parsed as a date
        /// with no emptiness check, so it must always hold a parseable date.
        /// </summary>
        public static void createHeader(string[] curLine)
        {
            result_ = new StandardBusinessDocument();
            // ヘッダー    
            StandardBusinessDocumentHeader header = new StandardBusinessDocumentHeader();

            // ヘッダーバージョン
            header.HeaderVersion = curLine[0];
            // There is exactly one sender and one receiver. In each, the identifier value comes
            // from the lower column and the authority from the next column up.
            header.Sender = new Partner[1];
            header.Sender[0] = new Partner();
            header.Sender[0].Identifier = new PartnerIdentification();
            header.Sender[0].Identifier.Authority = curLine[2];
            header.Sender[0].Identifier.Value = curLine[1];
            header.Receiver = new Partner[1];
            header.Receiver[0] = new Partner();
            header.Receiver[0].Identifier = new PartnerIdentification();
            header.Receiver[0].Identifier.Authority = curLine[4];
            header.Receiver[0].Identifier.Value = curLine[3];
            // ドキュメント識別
            header.DocumentIdentification = new DocumentIdentification();
            // データの標準名
            header.DocumentIdentification.Standard = curLine[5];
            // データのバージョン
            header.DocumentIdentification.TypeVersion = curLine[6];
            // データの独自ID
            header.DocumentIdentification.InstanceIdentifier = curLine[7];
            // データの利用者定義の属性
            header.DocumentIdentification.Type = curLine[8];
            // 複数Bodyメッセージタイプ
            if (curLine[9].Equals("true"))
            {
                // The comparisons are case-sensitive. Only the exact text "true" or "false" sets
                // MultipleType, and any other value leaves it at its default.
                header.DocumentIdentification.MultipleType = true;
            }
            else if (curLine[9].Equals("false"))
            {
                header.DocumentIdentification.MultipleType = false;
            }
            // 複数Body作成日時
            header.DocumentIdentification.CreationDateAndTime = System.DateTime.Parse(curLine[10]);
            // ビジネススコープ   
            header.BusinessScope = new Scope[3];
            // Three scope entries are always created. Each one is filled only when its identifier
            // column (14, 17 or 20) is non-empty, and otherwise it stays an empty Scope. The first
            // two use fixed type and instance values, while the third takes all three values from
            // columns 18 to 20.
            header.BusinessScope[0] = new Scope();
            if (!string.IsNullOrEmpty(curLine[14]))
            {
                header.BusinessScope[0].Type = "Communication";
                header.BusinessScope[0].InstanceIdentifier = "Test";
                // 中継者企業識別子
                header.BusinessScope[0].Identifier = curLine[14];
            }
            header.BusinessScope[1] = new Scope();
            if (!string.IsNullOrEmpty(curLine[17]))
            {
                header.BusinessScope[1].Type = "Communication";
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                // 最終受取人企業識別子
                header.BusinessScope[1].Identifier = curLine[17];
            }
            header.BusinessScope[2] = new Scope();
            if (!string.IsNullOrEmpty(curLine[20]))
            {
                // ビジネススコープタイプ
                header.BusinessScope[2].Type = curLine[18];
                // ビジネススコープの独自ID
                header.BusinessScope[2].InstanceIdentifier = curLine[19];
                // ビジネススコープの識別子
                header.BusinessScope[2].Identifier = curLine[20];
            }
            // The message takes the creator identifier from column 21 and the station addresses
            // and document count from columns 22 to 25. The three system-info key/value pairs come
            // from columns 26/27, 28/29 and 30/31.
            MessageType message = new MessageType();

            // メッセージ
            // エンティティ識別情報
            message.entityIdentification = new EntityIdentificationType();
            // 製造者一意識別子
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];
            // メッセージ情報
            message.messageInfo = new MessageInformationType();
            // 送信側実在アドレス
            message.messageInfo.senderStationAddress = curLine[22];
            // 最終受取側実在アドレス
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];
            // 直接受取側実在アドレス
            message.messageInfo.immediateReceiverStationAddress = curLine[24];
            // 取引情報数
            message.messageInfo.numberOfTradingDocuments = curLine[25];
            // システム情報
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

            // The empty listOfOrder array set next is what lets CreateGC append the first list
            // entry.
            result_.StandardBusinessDocumentHeader = header;
            message.listOfOrder = new ListOfOrderType[]{};
            result_.message = message;
        }
        #endregion GooodCod
    }
}
