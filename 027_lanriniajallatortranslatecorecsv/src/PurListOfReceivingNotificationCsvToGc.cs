/*
 * Converts a table of text rows, each an array of string fields, into a StandardBusinessDocument
 * tree for a receiving notification. The header and message come from the first row only; each row
 * then adds one line item under a four-level nesting of list, receiving, receivingNotification and
 * lineItem. A new node starts at a level only when that level's key differs from the previous
 * row's key, so only adjacent rows merge. Each key is built by concatenating selected columns, and
 * each inner key begins with its outer key. The document under construction lives in the
 * thread-static result_, which createHeader replaces, so createHeader must run before anything
 * reads result_.
 */
using System;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_receivingnotification;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    public class PurListOfReceivingNotificationCsvToGc
    {
        /// <summary>
        /// Each thread has its own copy of this field, so conversions on different threads build
        /// separate documents. On a thread that has not yet called createHeader the field is null.
        /// It still references the last returned document until the next createHeader call on the
        /// same thread.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// Requires at least one row, or csvData[0] throws IndexOutOfRangeException. Every row
        /// needs at least 344 fields, because the key builders read up to index 343. The first row
        /// seeds one node at every level, and the loop then compares each later row's keys with the
        /// previous row's keys.
        /// </summary>
        public static StandardBusinessDocument CreateGC(String[][] csvData)
        {
            String[] curLine = csvData[0];
            createHeader(curLine);
            // This overwrites the Type that createHeader copied from column 8, so it must come
            // after createHeader, which creates result_.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Purchase_ReceivingNotification";
            // Each new node is appended to its parent through Redim, and its own child array
            // starts empty, so the next level can append to it at once.
            ListOfReceivingNotificationType curList = createListOfReceivingNotificationType(curLine);
            result_.message.listOfReceivingNotification = 
                PurListOfReceivingNotificationCsvToGc.Redim(result_.message.listOfReceivingNotification, curList);
            ReceivingType curReceiving = createReceivingType(curLine);
            curList.receiving =
                PurListOfReceivingNotificationCsvToGc.Redim(curList.receiving, curReceiving);
            ReceivingNotificationType curReceivingNotification = createReceivingNotificationType(curLine);
            curReceiving.receivingNotification =
                PurListOfReceivingNotificationCsvToGc.Redim(curReceiving.receivingNotification, curReceivingNotification);
            ReceivingNotificationLineItemType curLineItem = createLineItemType(curLine);
            curReceivingNotification.lineItem =
                PurListOfReceivingNotificationCsvToGc.Redim(curReceivingNotification.lineItem, curLineItem);

            // These keys hold the first row's values, so the loop can detect when row 1 leaves the
            // first row's groups.
            String key_List = getKey_List(csvData[0]);
            String key_Receiving = getKey_Receiving(csvData[0]);
            String key_ReceivingNotification = getKey_ReceivingNotification(csvData[0]);
            String key_lineItem = getKey_lineItem(csvData[0]);

            // With a single row the tree has exactly one node at each level and one line item.
            if (csvData.Length == 1)
            {
                return result_;
            }
            else
            {
                // Example: rows A, B and C share the list and receiving columns. A and B also
                // share columns 130, 132, 123 and 342, while C differs in column 130. The result
                // is one list, one receiving and two notifications, holding 2 and 1 line items.
                for (int i = 1; i < csvData.Length; i++)
                {
                    curLine = csvData[i];
                    String tmp_key_List = getKey_List(curLine);
                    String tmp_key_Receiving = getKey_Receiving(curLine);
                    String tmp_key_ReceivingNotification = getKey_ReceivingNotification(curLine);
                    String tmp_key_lineItem = getKey_lineItem(curLine);
                    // The comparison is ordinal and case-sensitive, and it is made only against
                    // the immediately previous row. A list seen earlier but interrupted by another
                    // list gets a second node.
                    if (!key_List.Equals(tmp_key_List))
                    {
                        // The key must be updated here, or every later row with the same list
                        // would be treated as another change.
                        key_List = tmp_key_List;
                        curList = createListOfReceivingNotificationType(curLine);
                        result_.message.listOfReceivingNotification = 
                            PurListOfReceivingNotificationCsvToGc.Redim(result_.message.listOfReceivingNotification, curList);
                    }
                    // The receiving key starts with the list key, so a list change always reaches
                    // this branch too. The new receiving is then appended to the freshly created
                    // curList rather than the old one.
                    if (!key_Receiving.Equals(tmp_key_Receiving))
                    {
                        key_Receiving = tmp_key_Receiving;
                        curReceiving = createReceivingType(curLine);
                        curList.receiving =
                            PurListOfReceivingNotificationCsvToGc.Redim(curList.receiving, curReceiving);
                    }
                    // For the same reason, a change at list or receiving level always starts a new
                    // notification under the current curReceiving.
                    if (!key_ReceivingNotification.Equals(tmp_key_ReceivingNotification))
                    {
                        key_ReceivingNotification = tmp_key_ReceivingNotification;
                        curReceivingNotification = createReceivingNotificationType(curLine);
                        curReceiving.receivingNotification =
                            PurListOfReceivingNotificationCsvToGc.Redim(curReceiving.receivingNotification, curReceivingNotification);
                    }
                    // A line item is appended for every row, whatever the line-item key holds.
                    // Rows with identical content therefore still produce separate line items.
                    curLineItem = createLineItemType(curLine);
                    curReceivingNotification.lineItem =
                        PurListOfReceivingNotificationCsvToGc.Redim(curReceivingNotification.lineItem, curLineItem);

                }
            }

            // The caller receives the same object that result_ still points to on this thread.
            return result_;
        }

        /// <summary>
        /// Joins buyer GLN, code and name (columns 52, 56, 53) and seller GLN, code and name (44,
        /// 46, 45), the fields copied into the list node. Columns 40 to 43 are not part of the key,
        /// so rows that differ only there share a list node and keep the first row's version
        /// values. StringBuilder.Append adds nothing for a null field.
        /// </summary>
        private static String getKey_List(String[] csvData) {
            //<relevant tag="52" maxlength="13">購買者GLN</relevant>
            //<relevant tag="56" maxlength="30">購買者コード</relevant>
            //<relevant tag="53" maxlength="30">購買者法人名</relevant>
            //<relevant tag="44" maxlength="13">請求先第１階層GLN</relevant>
            //<relevant tag="46" maxlength="30">請求先第１階層コード</relevant>
            //<relevant tag="45" maxlength="30">請求先第１階層法人名</relevant>
            return new System.Text.StringBuilder()
                .Append(csvData[52])
                .Append(csvData[56])
                .Append(csvData[53])
                .Append(csvData[44])
                .Append(csvData[46])
                .Append(csvData[45])
                .ToString();
        }
        /// <summary>
        /// Prefixes the list key, so two rows can only share a receiving node when their list keys
        /// match as well. Columns 68 to 50 are the ones createReceivingType copies. Column 341 is
        /// also part of the key but is not copied, so rows differing only in 341 get separate
        /// receiving nodes with identical content.
        /// </summary>
        private static String getKey_Receiving(String[] csvData) {
            //<!--発注データ以下のレベル-->
            //<relevant tag="68" maxlength="13">送品場所GLN</relevant>
            //<relevant tag="69" maxlength="25">送品場所名</relevant>
            //<relevant tag="70" maxlength="13">受領場所コード</relevant>
            //<relevant tag="71" maxlength="25">受領場所名</relevant>
            //<relevant tag="75" maxlength="15">納品場所コード</relevant>
            //<relevant tag="145" maxlength="6">エンドユーザーコード</relevant>
            //<relevant tag="288" maxlength="8">納品検収予定日</relevant>
            //<relevant tag="47" maxlength="13">仕入部門第１階層GLN</relevant>
            //<relevant tag="50" maxlength="11">仕入部門第１階層コード</relevant>
            //<relevant tag="341" maxlength="30">ベンダーからの受領場所GLN</relevant>
            return new System.Text.StringBuilder()
                .Append(getKey_List(csvData))
                .Append(csvData[68])
                .Append(csvData[69])
                .Append(csvData[70])
                .Append(csvData[71])
                .Append(csvData[75])
                .Append(csvData[145])
                .Append(csvData[288])
                .Append(csvData[47])
                .Append(csvData[50])
                .Append(csvData[341])
                .ToString();
        }
        /// <summary>
        /// Extends the receiving key with the three trade numbers that
        /// createReceivingNotificationType copies (130, 132, 123). It also adds column 342, which
        /// splits notifications without appearing in them.
        /// </summary>
        private static String getKey_ReceivingNotification(String[] csvData) {
            //<relevant tag="130" maxlength="9">発注書番号</relevant>
            //<relevant tag="132" maxlength="9">発注データ発行までの番号</relevant>
            //<relevant tag="123" maxlength="9">出荷案内書番号</relevant>
            //<relevant tag="342" maxlength="30">最終仕入先AOS-ID</relevant>
            return new System.Text.StringBuilder()
                .Append(getKey_Receiving(csvData))
                .Append(csvData[130])
                .Append(csvData[132])
                .Append(csvData[123])
                .Append(csvData[342])
                .ToString();
        }
        /// <summary>
        /// Extends the notification key with every column createLineItemType reads, plus column
        /// 343. Two rows get the same value only if they agree on all of them.
        /// </summary>
        private static String getKey_lineItem(String[] csvData) {
            return new System.Text.StringBuilder()
                .Append(getKey_ReceivingNotification(csvData))
                .Append(csvData[117])
                .Append(csvData[137])
                .Append(csvData[122])
                .Append(csvData[133])
                .Append(csvData[149])
                .Append(csvData[178])
                .Append(csvData[148])
                .Append(csvData[79])
                .Append(csvData[140])
                .Append(csvData[142])
                .Append(csvData[143])
                .Append(csvData[154])
                .Append(csvData[157])
                .Append(csvData[212])
                .Append(csvData[206])
                .Append(csvData[187])
                .Append(csvData[183])
                .Append(csvData[259])
                .Append(csvData[270])
                .Append(csvData[271])
                .Append(csvData[272])
                .Append(csvData[343])
                .ToString();
        }

        /// <summary>
        /// Returns a new array one slot longer with newObj in the last slot; src itself is not
        /// changed, so callers must store the returned array. For example, a src of 3 copies 3
        /// references into a new array of 4 and puts newObj at index 3. A null src throws on
        /// src.Length, which is why every create method sets its child array to an empty array.
        /// </summary>
        private static ListOfReceivingNotificationType[] Redim(
            ListOfReceivingNotificationType[] src, ListOfReceivingNotificationType newObj)
        {
            ListOfReceivingNotificationType[] dest = new ListOfReceivingNotificationType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[dest.Length - 1] = newObj;
            return dest;
        }
        /// <summary>
        /// This overload and the two below work the same way. The compiler picks among them by the
        /// static type of the array and element passed.
        /// </summary>
        private static ReceivingType[] Redim(
            ReceivingType[] src, ReceivingType newObj)
        {
            ReceivingType[] dest = new ReceivingType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[dest.Length - 1] = newObj;
            return dest;
        }
        private static ReceivingNotificationType[] Redim(
            ReceivingNotificationType[] src, ReceivingNotificationType newObj)
        {
            ReceivingNotificationType[] dest = new ReceivingNotificationType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[dest.Length - 1] = newObj;
            return dest;
        }
        private static ReceivingNotificationLineItemType[] Redim(
            ReceivingNotificationLineItemType[] src, ReceivingNotificationLineItemType newObj)
        {
            ReceivingNotificationLineItemType[] dest = new ReceivingNotificationLineItemType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[dest.Length - 1] = newObj;
            return dest;
        }

        /// <summary>
        /// Builds a list node from one row. The buyer comes from columns 52, 53 and 56, and the
        /// seller from columns 44, 45 and 46, which are the same columns getKey_List joins.
        /// </summary>
        private static ListOfReceivingNotificationType createListOfReceivingNotificationType(String[] curLine)
        {
            ListOfReceivingNotificationType convertResult_ = new ListOfReceivingNotificationType();
            convertResult_.contentVersion = new VersionType();
            convertResult_.contentVersion.version = curLine[40]; //<relevant tag="40" maxlength="5">コンテンツバージョン</relevant>
            convertResult_.documentStructureVersion = new VersionType();
            convertResult_.documentStructureVersion.version = curLine[41]; //<relevant tag="41" maxlength="5">請求伝票構文バージョン</relevant>
            convertResult_.extensionInformation = new ExtensionInformationType();
            convertResult_.extensionInformation.@namespace = curLine[42]; //<relevant tag="42" maxlength="255">独自拡張要素用URL名前空間</relevant>
            convertResult_.extensionInformation.version = curLine[43]; //<relevant tag="43" maxlength="5">独自拡張要素用バージョン統制</relevant>

            convertResult_.buyer = new PartyIdentificationWithJdsaType();
            convertResult_.buyer.code = curLine[56]; //<relevant tag="56" maxlength="30">購買者コード</relevant>
            convertResult_.buyer.gln = curLine[52]; //<relevant tag="52" maxlength="13">購買者GLN</relevant>
            convertResult_.buyer.name = curLine[53]; //<relevant tag="53" maxlength="30">購買者法人名</relevant>

            convertResult_.seller = new PartyIdentificationType();
            convertResult_.seller.code = curLine[46]; //<relevant tag="46" maxlength="30">請求先第１階層コード</relevant>
            convertResult_.seller.gln = curLine[44]; //<relevant tag="44" maxlength="13">請求先第１階層GLN</relevant>
            convertResult_.seller.name = curLine[45]; //<relevant tag="45" maxlength="30">請求先第１階層法人名</relevant>

            // An empty array instead of null lets CreateGC append the first receiving with Redim
            // at once.
            convertResult_.receiving = new ReceivingType[0];

            return convertResult_;
        }
        /// <summary>
        /// Builds a receiving node with ship-to, receiver, trade summary, delivery date and seller
        /// location from one row. It gets an empty extension and an empty notification array.
        /// </summary>
        private static ReceivingType createReceivingType(String[] curLine)
        {
            ReceivingType convertResult_ = new ReceivingType();
            convertResult_.shipTo = new StoreIdentificationType();
            convertResult_.shipTo.gln = curLine[68]; //<relevant tag="68" maxlength="13">送品場所GLN</relevant>
            convertResult_.shipTo.name = curLine[69]; //<relevant tag="69" maxlength="25">送品場所名</relevant>

            convertResult_.receiver = new StoreIdentificationType();
            convertResult_.receiver.gln = curLine[70]; //<relevant tag="70" maxlength="13">受領場所コード</relevant>
            convertResult_.receiver.name = curLine[71]; //<relevant tag="71" maxlength="25">受領場所名</relevant>

            convertResult_.tradeSummary = new DeliverTradeTermInformationType();
            convertResult_.tradeSummary.sellingLocationCode = curLine[75]; //<relevant tag="75" maxlength="15">納品場所コード</relevant>
            convertResult_.tradeSummary.buyerCategoryNumber = curLine[145]; //<relevant tag="145" maxlength="6">エンドユーザーコード</relevant>

            convertResult_.deliverySchedule = new DeliverCheckScheduleInformationType();
            // An empty or null date column leaves deliveryCheckDate at its default value. A
            // non-empty value goes through DateTime.Parse under the current culture, and a value
            // it cannot read throws FormatException, which ends the whole CreateGC call.
            if (!String.IsNullOrEmpty(curLine[288]))
            {
                convertResult_.deliverySchedule.deliveryCheckDate = DateTime.Parse(curLine[288]); //<relevant tag="288" maxlength="8">納品検収予定日</relevant>
            }

            convertResult_.sellerLocation = new OfficeIdentificationType();
            convertResult_.sellerLocation.gln = curLine[47]; //<relevant tag="47" maxlength="13">仕入部門第１階層GLN</relevant>
            convertResult_.sellerLocation.code = curLine[50]; //<relevant tag="50" maxlength="11">仕入部門第１階層コード</relevant>

            // A new extension object is set even though no fields are filled, so the node always
            // carries an extension instance.
            convertResult_.@extension = new ExtensionType();

            convertResult_.receivingNotification = new ReceivingNotificationType[0];

            return convertResult_;
        }
        /// <summary>
        /// Builds a notification node from the order, purchase and shipping trade numbers, which
        /// are the same columns getKey_ReceivingNotification adds. Its line-item array starts empty
        /// for Redim.
        /// </summary>
        private static ReceivingNotificationType createReceivingNotificationType(String[] curLine)
        {
            ReceivingNotificationType convertResult_ = new ReceivingNotificationType();
            convertResult_.tradeSummary = new ReceivingTradeSummaryType();
            convertResult_.tradeSummary.orderTradeNumber = curLine[130]; //<relevant tag="130" maxlength="9">発注書番号</relevant>
            convertResult_.tradeSummary.purchaseTradeNumber = curLine[132]; //<relevant tag="132" maxlength="9">発注データ発行までの番号</relevant>
            convertResult_.tradeSummary.shippingTradeNumber = curLine[123]; //<relevant tag="123" maxlength="9">出荷案内書番号</relevant>
            convertResult_.@extension = new ExtensionType();

            convertResult_.lineItem = new ReceivingNotificationLineItemType[0];

            return convertResult_;
        }
        /// <summary>
        /// Builds a line item from one row. Text columns are copied unchanged. Numeric columns are
        /// parsed with Decimal.Parse only when non-empty, and a parse failure throws
        /// FormatException and ends the conversion.
        /// </summary>
        private static ReceivingNotificationLineItemType createLineItemType(String[] curLine)
        {
            ReceivingNotificationLineItemType convertResult_ = new ReceivingNotificationLineItemType();
            convertResult_.number = curLine[117]; //<relevant tag="117" maxlength="4">明細行番号</relevant>
            convertResult_.tradeSummary = new ReceivingTradeSummaryDetailType();
            convertResult_.tradeSummary.orderLineNumber = curLine[137]; //<relevant tag="137" maxlength="4">明細行番号</relevant>
            convertResult_.tradeSummary.purchaseLineNumber = curLine[122]; //<relevant tag="122" maxlength="4">明細行番号</relevant>
            convertResult_.tradeSummary.shippingLineNumber = curLine[133]; //<relevant tag="133" maxlength="4">明細行番号</relevant>
            convertResult_.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            convertResult_.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149]; //<relevant tag="149" maxlength="18">商品番号(バイヤー取扱商品番号)</relevant>
            convertResult_.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178]; //<relevant tag="178" maxlength="2">商品番号（色，サイズ等）</relevant>
            convertResult_.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148]; //<relevant tag="148" maxlength="5">仕入掛率名称</relevant>
            convertResult_.tradeSummary.buyingClassificationCode = curLine[79]; //<relevant tag="79" maxlength="2">発注売計上区分コード</relevant>

            convertResult_.tradeItemID = new TradeItemIdentificationType();
            convertResult_.tradeItemID.tradeItemCode = curLine[140]; //<relevant tag="140" maxlength="14">標準商品コード(物流商品ID)</relevant>
            convertResult_.tradeItemID.supplierItemCode = curLine[142]; //<relevant tag="142" maxlength="13">ベンダー取扱商品番号</relevant>
            convertResult_.tradeItemID.supplierItemSubCode = curLine[143]; //<relevant tag="143" maxlength="2">商品番号（色，サイズ等）</relevant>
            convertResult_.tradeItemID.brandName = curLine[154]; //<relevant tag="154" maxlength="26">ブランド</relevant>
            convertResult_.tradeItemID.brandName_sbcs = curLine[157]; //<relevant tag="157" maxlength="26">ブランド（カナ）</relevant>

            convertResult_.buyerPrice = new PriceInformationType();
            convertResult_.buyerPrice.taxExclusivePrice = curLine[212]; //<relevant tag="212" maxlength="12">税抜売価</relevant>
            convertResult_.buyerPrice.taxInclusivePrice = curLine[206]; //<relevant tag="206" maxlength="12">税込売価</relevant>

            convertResult_.netPrice = new NetAmountInformationType();
            // For example, "1250" sets taxExclusivePrice to 1250 and marks it specified. An empty
            // column leaves the price at 0 with the flag false, so the flag, not the value, tells
            // a missing price from a zero one.
            if (!String.IsNullOrEmpty(curLine[187]))
            {
                convertResult_.netPrice.taxExclusivePrice = Decimal.Parse(curLine[187]); //<relevant tag="187" maxlength="12">規格あたり仕入原価</relevant>
                convertResult_.netPrice.taxExclusivePriceSpecified = true;
            }
            else
            {
                convertResult_.netPrice.taxExclusivePriceSpecified = false;
            }
            // The tax-inclusive price follows the same pattern, with its own flag, from column
            // 183.
            if (!String.IsNullOrEmpty(curLine[183]))
            {
                convertResult_.netPrice.taxInclusivePrice = Decimal.Parse(curLine[183]); //<relevant tag="183" maxlength="12">規格あたり仕入原価（内税）</relevant>
                convertResult_.netPrice.taxInclusivePriceSpecified = true;
            }
            else
            {
                convertResult_.netPrice.taxInclusivePriceSpecified = false;
            }

            // Unlike receiptQuantity, orderQuantity and shippingQuantity are created only when
            // their column has a value, so they stay null when it is empty.
            if (!String.IsNullOrEmpty(curLine[259]))
            {
                convertResult_.orderQuantity = new QuantityInformationType();
                convertResult_.orderQuantity.quantity = Decimal.Parse(curLine[259]); //<relevant tag="259" maxlength="10">発注数量</relevant>
            }
            if (!String.IsNullOrEmpty(curLine[270]))
            {
                convertResult_.shippingQuantity = new QuantityInformationType();
                convertResult_.shippingQuantity.quantity = Decimal.Parse(curLine[270]); //<relevant tag="270" maxlength="10">出荷数量</relevant>
            }

            // receiptQuantity always exists. Its two quantities use Specified flags, so an empty
            // column 271 or 272 leaves the value at 0 and marks it absent.
            convertResult_.receiptQuantity = new ReceivingQuantityInformationType();
            if (!String.IsNullOrEmpty(curLine[271]))
            {
                convertResult_.receiptQuantity.inspectionQuantity = Decimal.Parse(curLine[271]); //<relevant tag="271" maxlength="10">検品数量</relevant>
                convertResult_.receiptQuantity.inspectionQuantitySpecified = true;
            }
            else
            {
                convertResult_.receiptQuantity.inspectionQuantitySpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[272]))
            {
                convertResult_.receiptQuantity.acceptedQuantity = Decimal.Parse(curLine[272]); //<relevant tag="272" maxlength="10">受領数量</relevant>
                convertResult_.receiptQuantity.acceptedQuantitySpecified = true;
            }
            else
            {
                convertResult_.receiptQuantity.acceptedQuantitySpecified = false;
            }

            convertResult_.@extension = new ExtensionType();

            return convertResult_;
        }

        /// <summary>
        /// Creates a fresh document in result_, dropping any earlier one on this thread, and fills
        /// the header and message from one row. It must run before CreateGC touches result_.
        /// CreateGC passes only the first row, so header values in later rows are ignored.
        /// </summary>
        public static void createHeader(String[] curLine)
        {
            result_ = new StandardBusinessDocument();

            StandardBusinessDocumentHeader header_ = new StandardBusinessDocumentHeader();
            header_.HeaderVersion = curLine[0]; //<relevant tag="0" maxlength="3">BMSヘッダバージョン</relevant>

            header_.Sender = new Partner[1];
            header_.Sender[0] = new Partner();
            header_.Sender[0].Identifier = new PartnerIdentification();
            header_.Sender[0].Identifier.Authority = curLine[2]; //<relevant tag="2" maxlength="30">送信AOS-ID_組織ID種別</relevant>
            header_.Sender[0].Identifier.Value = curLine[1]; //<relevant tag="1" maxlength="30">送信AOS-ID</relevant>

            header_.Receiver = new Partner[1];
            header_.Receiver[0] = new Partner();
            header_.Receiver[0].Identifier = new PartnerIdentification();
            header_.Receiver[0].Identifier.Authority = curLine[4]; //<relevant tag="4" maxlength="30">受信AOS-ID組織ID_種別</relevant>
            header_.Receiver[0].Identifier.Value = curLine[3]; //<relevant tag="3" maxlength="30">受信AOS-ID</relevant>

            header_.DocumentIdentification = new DocumentIdentification();
            header_.DocumentIdentification.Standard = curLine[5]; //<relevant tag="5" maxlength="50">文書規格</relevant>
            header_.DocumentIdentification.TypeVersion = curLine[6]; //<relevant tag="6" maxlength="15">文書規格バージョン</relevant>
            header_.DocumentIdentification.InstanceIdentifier = curLine[7]; //<relevant tag="7" maxlength="35">ユニークCreatorID</relevant>
            header_.DocumentIdentification.Type = curLine[8]; //<relevant tag="8" maxlength="35">業務文書タイプ</relevant>
            // The comparison is case-sensitive. Any value other than exactly "true" or "false",
            // such as "TRUE" or an empty string, leaves MultipleType at its default. A null field
            // throws NullReferenceException.
            if (curLine[9].Equals("true"))
            {
                header_.DocumentIdentification.MultipleType = true; //<relevant tag="9" maxlength="5">複数の業務文書が含まれているかどうかのフラグ</relevant>
            }
            else if (curLine[9].Equals("false"))
            {
                header_.DocumentIdentification.MultipleType = false; //<relevant tag="9" maxlength="5">複数の業務文書が含まれているかどうかのフラグ</relevant>
            }
            // Unlike the optional date in createReceivingType, this column has no emptiness check.
            // An empty or unreadable value throws and stops the conversion.
            header_.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]); //<relevant tag="10" maxlength="15">業務文書生成日_時</relevant>

            // All three scope slots are always created. A slot whose controlling column is empty
            // stays as a Scope with unset fields rather than being left out.
            header_.BusinessScope = new Scope[3];
            header_.BusinessScope[0] = new Scope();
            // Slots 0 and 1 take fixed Type and InstanceIdentifier strings and only the identifier
            // from the row. They are filled only when that identifier column is non-empty.
            if (!String.IsNullOrEmpty(curLine[14]))
            {
                header_.BusinessScope[0].Type = "Communication"; //"Communication" 固定
                header_.BusinessScope[0].InstanceIdentifier = "Test"; //"Test" 固定
                header_.BusinessScope[0].Identifier = curLine[14]; //<relevant tag="14" maxlength="30">セッション単位のユニーク文書ID</relevant>
            }
            header_.BusinessScope[1] = new Scope();
            if (!String.IsNullOrEmpty(curLine[17]))
            {
                header_.BusinessScope[1].Type = "Communication"; //"Communication" 固定
                header_.BusinessScope[1].InstanceIdentifier = "FinalReceiver"; //"FinalReceiver" 固定
                header_.BusinessScope[1].Identifier = curLine[17]; //<relevant tag="17" maxlength="30">物流専用メールボックス（届先）</relevant>
            }
            header_.BusinessScope[2] = new Scope();
            // Slot 2 depends on column 20 alone. Columns 18 and 19 are ignored whenever column 20
            // is empty, even if they hold values.
            if (!String.IsNullOrEmpty(curLine[20]))
            {
                header_.BusinessScope[2].Type = curLine[18]; //<relevant tag="18" maxlength="30">先方業務フローID（代表値）＿種別＿発注</relevant>
                header_.BusinessScope[2].InstanceIdentifier = curLine[19]; //<relevant tag="19" maxlength="30">先方業務フローID（代表値）</relevant>
                header_.BusinessScope[2].Identifier = curLine[20]; //<relevant tag="20" maxlength="30">先方業務フロー単位のユニーク文書ID</relevant>
            }

            MessageType message_ = new MessageType();

            message_.entityIdentification = new EntityIdentificationType();
            message_.entityIdentification.uniqueCreatorIdentification = curLine[21]; //<relevant tag="21" maxlength="35">ユニークCreatorID</relevant>
            message_.messageInfo = new MessageInformationType();
            message_.messageInfo.senderStationAddress = curLine[22]; //<relevant tag="22" maxlength="30">物流送信局アドレス</relevant>
            message_.messageInfo.ultimateReceiverStationAddress = curLine[23]; //<relevant tag="23" maxlength="30">物流受信局アドレス（最終受信者）</relevant>
            message_.messageInfo.immediateReceiverStationAddress = curLine[24]; //<relevant tag="24" maxlength="30">物流受信局アドレス（直接受信者）</relevant>
            message_.messageInfo.numberOfTradingDocuments = curLine[25]; //<relevant tag="25" maxlength="10">業務文書含有量</relevant>
            // Exactly three key/value pairs are taken from columns 26 to 31 in order. They are
            // created even when those columns are empty.
            message_.messageInfo.systemInfo = new SystemInfoType[3];
            message_.messageInfo.systemInfo[0] = new SystemInfoType();
            message_.messageInfo.systemInfo[0].key = curLine[26]; //<relevant tag="26" maxlength="10">システム情報_キー</relevant>
            message_.messageInfo.systemInfo[0].value = curLine[27]; //<relevant tag="27" maxlength="5000">システム情報_値</relevant>
            message_.messageInfo.systemInfo[1] = new SystemInfoType();
            message_.messageInfo.systemInfo[1].key = curLine[28]; //<relevant tag="28" maxlength="10">システム情報_キー</relevant>
            message_.messageInfo.systemInfo[1].value = curLine[29]; //<relevant tag="29" maxlength="5000">システム情報_値</relevant>
            message_.messageInfo.systemInfo[2] = new SystemInfoType();
            message_.messageInfo.systemInfo[2].key = curLine[30]; //<relevant tag="30" maxlength="10">システム情報_キー</relevant>
            message_.messageInfo.systemInfo[2].value = curLine[31]; //<relevant tag="31" maxlength="5000">システム情報_値</relevant>

            // The header is attached only after it is fully built; result_ itself already exists
            // from the start of this method.
            result_.StandardBusinessDocumentHeader = header_;
            // Starting with an empty list rather than null lets CreateGC append the first list
            // node with Redim.
            message_.listOfReceivingNotification = new ListOfReceivingNotificationType[0];
            result_.message = message_;
        }
    }
}
