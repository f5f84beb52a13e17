/*
 * Converts department-store return CSV rows, each a string array of positional columns, into one
 * StandardBusinessDocument. CreateGC first calls createHeader, which builds a fresh document and
 * its header and message from row 0. CreateGC then walks the rows in order: it opens a new list
 * when the buyer or seller columns change, opens a new notification when the notification key
 * changes, and appends one line item for every row. The document under construction lives in a
 * thread-static field that createHeader replaces, so each CreateGC call starts over for its
 * thread. Child arrays grow one element at a time through the Redim overloads.
 */
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_returnnotification;
using System;
using System.Linq;
using System.Text;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// 百貨店返品マスタCSVからGC電文XML(返品マスタC)へ変換するクラス
    /// </summary>
    public class ConListOfReturnNotificationCsvToGc
    {
        /// <summary>
        /// GCをスタンダードビジネスドキュメントで管理する
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// データから、GCを作成する。
        /// </summary>
        /// <param name="csvData">CSVデータ</param>
        /// <returns>GCのデータ</returns>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // CSVの一行目(スタンダードビジネスドキュメント)を取得する。
            string[] curLine = csvData[0];
            // ヘッダーの作成
            createHeader(curLine);

            // Replaces the Type that createHeader copied from column 8, so the document type is
            // fixed whatever the CSV holds there.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Consignment_ReturnNotification";

            // ListOfConReturnNotificationTypeの作成
            ListOfConReturnNotificationType listOfConReturnNotification = createListOfConReturnNotificationType(curLine);
            // Row 0 always yields the first list, notification and line item. Each is appended to
            // the empty array its parent was created with, and the locals keep pointing at the
            // newest elements so later rows attach to them.
            result_.message.listOfConReturnNotification = Redim(result_.message.listOfConReturnNotification, listOfConReturnNotification);

            // ConReturnNotificationType(返品マスタ情報)の作成
            ConReturnNotificationType ConReturnNotification = createConReturnNotificationType(curLine);
            listOfConReturnNotification.conReturnNotification = Redim(listOfConReturnNotification.conReturnNotification, ConReturnNotification);

            // ConReturnNotificationLineItemType(返品マスタ情報明細)の作成
            ConReturnNotificationLineItemType lineItem = createLineItemType(curLine);
            ConReturnNotification.lineItem = Redim(ConReturnNotification.lineItem, lineItem);

            // KeyListの作成
            string KeyList = getKey_List(csvData[0]);
            // KeyConReturnNoticeの作成
            string keyConReturnNotification = getKeyConReturnNotification(csvData[0]);
            // KeyLineItemの作成
            string keyLineItem = getKeyLineItem(csvData[0]);

            // CSVの行数が1ならば、GCを返す。
            if (csvData.Length == 1)
            {
                // With a single row the result holds exactly one list, one notification and one
                // line item.
                return result_;
            }

            // CSVの2行目以降を取得する。
            for (int i = 1; i < csvData.Length; i++)
            {
                // CSVより一行ずつ取得する。
                curLine = csvData[i];

                // KeyLsitを作成する。
                string keyList = getKey_List(curLine);
                // KeyConReturnNotificationを作成する。
                string keyConReturnNotificationWk = getKeyConReturnNotification(curLine);
                // KeyLineItemを作成する。
                string keyLineItemWk = getKeyLineItem(curLine);

                // KeyListに変わりが無いかを確認する。
                if (!KeyList.Equals(keyList))
                {
                    // KeyListを上書きする。
                    KeyList = keyList;
                    // ListOfConReturnNotificationTypeの作成
                    listOfConReturnNotification = createListOfConReturnNotificationType(curLine);
                    // Each row is compared only with the previous one, so grouping relies on row
                    // order. For example, list keys L1, L1, L2, L1 produce three lists, and the
                    // last L1 row does not rejoin the first.
                    result_.message.listOfConReturnNotification = Redim(result_.message.listOfConReturnNotification, listOfConReturnNotification);
                }

                // ConReturnNotificationに変更が無いかを確認する。
                if (!keyConReturnNotification.Equals(keyConReturnNotificationWk))
                {
                    // ConReturnNotificationを上書きする。
                    keyConReturnNotification = keyConReturnNotificationWk;
                    // ConReturnNotificationType(返品マスタ情報)の作成
                    ConReturnNotification = createConReturnNotificationType(curLine);
                    // The notification is added to whichever list listOfConReturnNotification
                    // references now, which is the most recently opened one. Because this key
                    // begins with the list key text, a buyer or seller change usually also changes
                    // it, so a new list gets its own first notification.
                    listOfConReturnNotification.conReturnNotification = Redim(listOfConReturnNotification.conReturnNotification, ConReturnNotification);
                }

                // ConReturnNotificationLineItemType(返品マスタ情報明細)の作成
                lineItem = createLineItemType(curLine);
                // Every row adds one line item to the current notification, even a row identical
                // to the previous one, so the line item count equals the row count.
                ConReturnNotification.lineItem = Redim(ConReturnNotification.lineItem, lineItem);
            }

            // result_ is a per-thread static field, so calls on different threads keep separate
            // documents; the caller receives the same object that the next call on its thread
            // will replace.
            return result_;
        }

        /// <summary>
        /// Keyを作成する。
        /// buyer/gln、buyer/code、buyer/name、seller/gln、seller/code、seller/name
        /// </summary>
        /// <param name="csvData">csvデータ</param>
        /// <returns>Key</returns>
        private static string getKey_List(string[] csvData)
        {
            // The values are joined with no separator. The indexes match the buyer and seller
            // columns that createListOfConReturnNotificationType copies, so adjacent rows sharing
            // these six values stay in one list.
            StringBuilder Key = new StringBuilder();

            Key.Append(csvData[52]); // buyer/gln
            Key.Append(csvData[56]); // buyer/code
            Key.Append(csvData[53]); // buyer/name
            Key.Append(csvData[44]); // seller/gln
            Key.Append(csvData[46]); // seller/code
            Key.Append(csvData[45]); // seller/name

            return Key.ToString();
        }

        /// <summary>
        /// Keyを作成する。
        /// KeyList、tradeSummary/ownershipLocation/gln、tradeSummary/checkNumber、tradeSummary/tradeTermInfo/sellingLocationCode、
        /// tradeSummary/tradeTermInfo/buyerCategoryNumber、tradeSummary/redeliverDate、tradeSummary/redeliverReasonCode
        /// </summary>
        /// <param name="csvData">csvデータ</param>
        /// <returns>Key</returns>
        private static string getKeyConReturnNotification(string[] csvData)
        {
            // KeyConReturnNotificationを作成する。
            StringBuilder Key = new StringBuilder();

            // KeyConReturnNotificationにKeyListを追加する。
            Key.Append(getKey_List(csvData));
            // KeyConReturnNotificationにtradeSummary/ownershipLocation/glnを追加する。
            Key.Append(csvData[58]);
            // KeyConReturnNotificationにtradeSummary/checkNumberを追加する。
            Key.Append(csvData[127]);
            // KeyConReturnNotificationにtradeSummary/tradeTermInfo/sellingLocationCodeを追加する。
            Key.Append(csvData[75]);
            // KeyConReturnNotificationにtradeSummary/tradeTermInfo/buyerCategoryNumberを追加する。
            Key.Append(csvData[145]);
            // KeyConReturnNotificationにtradeSummary/redeliverDateを追加する。
            Key.Append(csvData[293]);
            // KeyConReturnNotificationにtradeSummary/redeliverReasonCodeを追加する。
            Key.Append(csvData[99]);
            // KeyConReturnNotificationにconReturnNoticeNumberを追加する。
            Key.Append(csvData[341]);

            // The key repeats the list key, then the columns that createConReturnNotificationType
            // copies, plus column 341, which that method does not copy. Adjacent rows that differ
            // only in column 341 therefore start separate notifications with identical trade
            // summaries.
            return Key.ToString();
        }

        /// <summary>
        /// Keyを作成する。
        /// KeyConReturnNotification、number、明細の各項目
        /// </summary>
        /// <param name="csvData">csvデータ</param>
        /// <returns>Key</returns>
        private static string getKeyLineItem(string[] csvData)
        {
            // The key builds on the notification key and adds the columns that createLineItemType
            // copies, plus column 342, which that method does not set.
            StringBuilder Key = new StringBuilder();

            Key.Append(getKeyConReturnNotification(csvData));
            Key.Append(csvData[117]); // number
            Key.Append(csvData[135]); // tradeSummary/checkLineNumber
            Key.Append(csvData[149]); // tradeSummary/tradeBuyerInfo/buyerItemCode
            Key.Append(csvData[178]); // tradeSummary/tradeBuyerInfo/buyerItemSubCode
            Key.Append(csvData[140]); // tradeItemId/tradeItemCode
            Key.Append(csvData[142]); // tradeItemId/supplierItemCode
            Key.Append(csvData[143]); // tradeItemId/supplierItemSubCode
            Key.Append(csvData[154]); // tradeItemId/brandName
            Key.Append(csvData[157]); // tradeItemId/brandName_sbcs
            Key.Append(csvData[160]); // color/makerCode
            Key.Append(csvData[162]); // color/description
            Key.Append(csvData[163]); // color/description_sbcs
            Key.Append(csvData[164]); // size/makerCode
            Key.Append(csvData[166]); // size/description
            Key.Append(csvData[167]); // size/description_sbcs
            Key.Append(csvData[278]); // returnQuantity/quantity
            Key.Append(csvData[342]); // returnQuantity/quantityType

            return Key.ToString();
        }

        /// <summary>
        /// ListOfConReturnNotificationTypeの配列を再構築する。
        /// </summary>
        /// <param name="src">もともとの配列</param>
        /// <param name="newObj"> 新しい要素</param>
        /// <returns>再構築した配列</returns>
        private static ListOfConReturnNotificationType[] Redim(ListOfConReturnNotificationType[] src, ListOfConReturnNotificationType newObj)
        {
            // 要素数を増やしながら配列を再構築する。
            ListOfConReturnNotificationType[] tmp = new ListOfConReturnNotificationType[src.Length + 1];

            // src must not be null, which holds because every create method starts its child array
            // at length zero. For example, src of length 2 gives tmp of length 3, with the two old
            // references copied and newObj at index 2.
            Array.Copy(src, tmp, src.Length);
            tmp[src.Length] = newObj;

            return tmp;
        }

        /// <summary>
        /// ConReturnNotificationTypeの配列を再構築する。
        /// </summary>
        /// <param name="src">もともとの配列</param>
        /// <param name="newObj"> 新しい要素</param>
        /// <returns>再構築した配列</returns>
        private static ConReturnNotificationType[] Redim(ConReturnNotificationType[] src, ConReturnNotificationType newObj)
        {
            // 要素数を増やしながら配列を再構築する。
            ConReturnNotificationType[] tmp = new ConReturnNotificationType[src.Length + 1];

            // Each append copies the whole array, so building n notifications in one list copies
            // about n²/2 references in total.
            Array.Copy(src, tmp, src.Length);
            tmp[src.Length] = newObj;

            return tmp;
        }

        /// <summary>
        /// LineItemTypeの配列を再構築する。
        /// </summary>
        /// <param name="src">もともとの配列</param>
        /// <param name="newObj"> 新しい要素</param>
        /// <returns>再構築した配列</returns>
        private static ConReturnNotificationLineItemType[] Redim(ConReturnNotificationLineItemType[] src, ConReturnNotificationLineItemType newObj)
        {
            // 要素数を増やしながら配列を再構築する。
            ConReturnNotificationLineItemType[] tmp = new ConReturnNotificationLineItemType[src.Length + 1];

            // This is the same append pattern for line items; the caller must store the returned
            // array back into the notification.
            Array.Copy(src, tmp, src.Length);
            tmp[src.Length] = newObj;

            return tmp;
        }

        /// <summary>
        /// listOfConReturnNotificationTypeを作成する。
        /// </summary>
        /// <param name="curLine">CSVの一行</param>
        /// <returns>listOfConReturnNotificationType</returns>
        private static ListOfConReturnNotificationType createListOfConReturnNotificationType(string[] curLine)
        {
            // Each call returns a new object, so two non-adjacent groups with the same buyer and
            // seller become separate list entries.
            ListOfConReturnNotificationType listOfConReturnNotificationType = new ListOfConReturnNotificationType();
            listOfConReturnNotificationType.contentVersion = new VersionType();
            // The version and extension columns are read from the row that opens the list; later
            // rows in the same group do not change them.
            listOfConReturnNotificationType.contentVersion.version = curLine[40]; // 電文部バージョン番号
            listOfConReturnNotificationType.documentStructureVersion = new VersionType();
            listOfConReturnNotificationType.documentStructureVersion.version = curLine[41]; // 電文部構成バージョン番号
            listOfConReturnNotificationType.extensionInformation = new ExtensionInformationType();
            listOfConReturnNotificationType.extensionInformation.@namespace = curLine[42]; //電文部拡張情報項目定義規約名
            listOfConReturnNotificationType.extensionInformation.version = curLine[43]; //電文部拡張情報項目定義規約のバージョン番号

            listOfConReturnNotificationType.buyer = new PartyIdentificationWithJdsaType();
            // These buyer and seller columns are the same ones getKey_List concatenates, so a
            // list's parties match every row grouped into it.
            listOfConReturnNotificationType.buyer.code = curLine[56]; //発注者コード
            listOfConReturnNotificationType.buyer.gln = curLine[52]; //発注者ＧＬＮ
            listOfConReturnNotificationType.buyer.name = curLine[53]; //発注者名

            listOfConReturnNotificationType.seller = new PartyIdentificationType();
            listOfConReturnNotificationType.seller.code = curLine[46]; //取引先コード
            listOfConReturnNotificationType.seller.gln = curLine[44]; //取引先ＧＬＮ
            listOfConReturnNotificationType.seller.name = curLine[45]; //取引先名

            // The array starts empty rather than null so that Redim can read its Length when
            // CreateGC appends the first notification.
            listOfConReturnNotificationType.conReturnNotification = new ConReturnNotificationType[0];

            return listOfConReturnNotificationType;
        }

        /// <summary>
        /// ConReturnNotificationTypeを作成する。
        /// </summary>
        /// <param name="curLine">CSVの一行</param>
        /// <returns>ConReturnNotificationType</returns>
        private static ConReturnNotificationType createConReturnNotificationType(string[] curLine)
        {
            // The trade summary fields come from the row that opens the notification, and later
            // rows grouped under it do not alter them.
            ConReturnNotificationType ConReturnNotificationType = new ConReturnNotificationType();
            ConReturnNotificationType.tradeSummary = new RedeliverTradeSummaryType();
            ConReturnNotificationType.tradeSummary.ownershipLocation = new StoreIdentificationType();
            ConReturnNotificationType.tradeSummary.ownershipLocation.gln = curLine[58];     //自社ＧＬＮ
            ConReturnNotificationType.tradeSummary.checkNumber = curLine[127];  //チェックナンバー
            ConReturnNotificationType.tradeSummary.tradeTermInfo = new DeliverTradeTermInformationType();
            ConReturnNotificationType.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75]; //売場コード
            ConReturnNotificationType.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145]; //商品部門コード
            // The date is parsed only when the column has text; otherwise redeliverDate keeps its
            // default. DateTime.Parse follows the current culture and throws FormatException on
            // unparseable text, which aborts the whole CreateGC call.
            if (!string.IsNullOrEmpty(curLine[293]))
            {
                ConReturnNotificationType.tradeSummary.redeliverDate = DateTime.Parse(curLine[293]); // 再配達希望日
            }
            ConReturnNotificationType.tradeSummary.redeliverReasonCode = curLine[99]; // 再配達理由コード

            // The extension object is created empty; no CSV column is copied into it.
            ConReturnNotificationType.extension = new ExtensionType();

            // Starting with an empty array lets CreateGC append the first line item through Redim.
            ConReturnNotificationType.lineItem = new ConReturnNotificationLineItemType[0];

            return ConReturnNotificationType;
        }

        /// <summary>
        /// LineItemTypeを作成する。
        /// </summary>
        /// <param name="curLine">CSVの一行</param>
        /// <returns>LineItemType</returns>
        private static ConReturnNotificationLineItemType createLineItemType(string[] curLine)
        {
            ConReturnNotificationLineItemType lineItem = new ConReturnNotificationLineItemType();

            // Values are copied as raw strings, without trimming or conversion, except for the
            // quantity below.
            lineItem.number = curLine[117]; // 返品マスタ情報明細番号

            lineItem.tradeSummary = new RedeliverTradeSummaryDetailType();
            lineItem.tradeSummary.checkLineNumber = curLine[135]; // チェック行番号
            lineItem.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            lineItem.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149]; // 顧客商品コード
            lineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178]; // 顧客商品サブコード

            // 商品情報
            lineItem.tradeItemID = new TradeItemIdentificationType();
            lineItem.tradeItemID.tradeItemCode = curLine[140]; // 商品コードＪＡＮ
            lineItem.tradeItemID.supplierItemCode = curLine[142]; // 商品コード
            lineItem.tradeItemID.supplierItemSubCode = curLine[143]; // 商品サブコード
            lineItem.tradeItemID.brandName = curLine[154]; // ブランド名
            lineItem.tradeItemID.brandName_sbcs = curLine[157]; // ブランド半角表記

            lineItem.color = new TradeItemColorDescriptionWithStandardType();
            lineItem.color.makerCode = curLine[160]; // 色メーカーコード
            lineItem.color.description = curLine[162]; // 色全角表記
            lineItem.color.description_sbcs = curLine[163]; // 色半角表記

            lineItem.size = new TradeItemSizeDescriptionWithStandardType();
            lineItem.size.makerCode = curLine[164]; // サイズメーカーコード
            lineItem.size.description = curLine[166]; // サイズ全角表記
            lineItem.size.description_sbcs = curLine[167]; // サイズ半角表記

            // The quantity holder is always created, so an empty column 278 still yields a
            // returnQuantity with a default quantity.
            lineItem.returnQuantity = new QuantityInformationType();
            // decimal.Parse uses the current culture, so "12" becomes 12m, while non-numeric text
            // throws and aborts the conversion. Column 342, part of the line item key, is not set
            // here.
            if (!string.IsNullOrEmpty(curLine[278])) {
                lineItem.returnQuantity.quantity = decimal.Parse(curLine[278]); // 返品数
            }

            // As with notifications, the extension is an empty object with no CSV data.
            lineItem.extension = new ExtensionType();

            return lineItem;
        }

        /// <summary>
        /// GCのヘッダー情報を埋める
        /// </summary>
        /// <param name="curLine">CSVの一行</param>
        public static void createHeader(string[] curLine)
        {
            // This replaces the calling thread's document, so it must run before anything reads
            // result_. Because it is public, calling it alone yields a document whose list array
            // is empty.
            result_ = new StandardBusinessDocument();
            StandardBusinessDocumentHeader header = new StandardBusinessDocumentHeader();

            // Columns 0 to 10 hold the header. For both Sender and Receiver, the value column
            // comes before its authority column (1 then 2, 3 then 4).
            header.HeaderVersion = curLine[0];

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

            header.DocumentIdentification = new DocumentIdentification();
            header.DocumentIdentification.Standard = curLine[5];
            header.DocumentIdentification.TypeVersion = curLine[6];
            header.DocumentIdentification.InstanceIdentifier = curLine[7];
            header.DocumentIdentification.Type = curLine[8];
            // Only the exact, case-sensitive texts "true" and "false" are recognized. Any other
            // value, for example "True" or an empty string, leaves MultipleType at its default.
            if (curLine[9].Equals("true"))
            {
                header.DocumentIdentification.MultipleType = true;
            }
            else if (curLine[9].Equals("false"))
            {
                header.DocumentIdentification.MultipleType = false;
            }
            // Column 10 is required: empty or malformed text makes DateTime.Parse throw
            // FormatException.
            header.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);

            // ScopeType[] Scope
            header.BusinessScope = new Scope[3];
            header.BusinessScope[0] = new Scope();
            if (!string.IsNullOrEmpty(curLine[14]))
            {
                // The type and instance are fixed texts; only the identifier comes from the CSV
                // (column 14 here, column 17 for the next scope).
                header.BusinessScope[0].Type = "Communication";
                header.BusinessScope[0].InstanceIdentifier = "Test";
                header.BusinessScope[0].Identifier = curLine[14];
            }

            header.BusinessScope[1] = new Scope();
            if (!string.IsNullOrEmpty(curLine[17]))
            {
                header.BusinessScope[1].Type = "Communication";
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                header.BusinessScope[1].Identifier = curLine[17];
            }

            header.BusinessScope[2] = new Scope();
            if (!string.IsNullOrEmpty(curLine[20]))
            {
                // The third scope takes type, instance and identifier from columns 18 to 20, but
                // only when column 20 has text.
                header.BusinessScope[2].Type = curLine[18];
                header.BusinessScope[2].InstanceIdentifier = curLine[19];
                header.BusinessScope[2].Identifier = curLine[20];
            }

            // MessageType stdMessage
            MessageType message = new MessageType();

            // ユニーク作成者識別
            message.entityIdentification = new EntityIdentificationType();
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];

            // MessageInformationType messageInfo
            message.messageInfo = new MessageInformationType();
            message.messageInfo.senderStationAddress = curLine[22];
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];
            message.messageInfo.immediateReceiverStationAddress = curLine[24];
            // The count is copied as text from column 25, not computed from the number of rows or
            // lists.
            message.messageInfo.numberOfTradingDocuments = curLine[25];
            // Three key/value pairs are always created from columns 26 to 31, even when those
            // columns are empty.
            message.messageInfo.systemInfo = new SystemInfoType[3];

            // システム区分1
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = curLine[26];
            message.messageInfo.systemInfo[0].value = curLine[27];

            // システム区分2
            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = curLine[28];
            message.messageInfo.systemInfo[1].value = curLine[29];

            // システム区分3
            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = curLine[30];
            message.messageInfo.systemInfo[2].value = curLine[31];

            // The header is attached only after it is fully built; the message follows below.
            result_.StandardBusinessDocumentHeader = header;
            // The empty array lets CreateGC append the first list through Redim without a null
            // check.
            message.listOfConReturnNotification = new ListOfConReturnNotificationType[0];
            result_.message = message;
        }
    }
}
