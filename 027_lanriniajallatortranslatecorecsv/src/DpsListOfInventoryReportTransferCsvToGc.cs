/*
 * Turns an array of CSV rows into one inventory-report-transfer StandardBusinessDocument tree.
 * Each row is a string array that must hold at least 343 fields. CreateGC builds the header and
 * message shell from the first row through createHeader, which stores the new document in a
 * per-thread static field. It then walks the rows in order. Every row becomes one line item, and
 * keys built by concatenating selected fields decide, by comparison with the previous row, when a
 * row opens a new list or a new transfer group. The Redim overloads grow each child array by one
 * element per append, and the create methods fill each level from fixed column positions.
 */
using System;
using System.Linq;
using System.Text;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// Holds only static members. All state lives in result_, which CreateGC and createHeader share
    /// on the calling thread.
    /// </summary>
    public class DpsListOfInventoryReportTransferCsvToGc
    {
        /// <summary>
        /// ThreadStatic gives each thread its own document, so conversions running on separate
        /// threads do not write into each other's tree. The field starts null on every thread until
        /// createHeader assigns it. Each later call replaces it, so a document returned earlier is
        /// not touched by the next conversion.
        /// </summary>
        [ThreadStatic]
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StandardBusinessDocument result_;

        /// <summary>
        /// Needs at least one row: an empty array fails at csvData[0] with
        /// IndexOutOfRangeException. A row shorter than 343 fields fails the same way in the key
        /// builders, since the highest index read is 342. The returned object is the one held in
        /// result_.
        /// </summary>
        public static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // Holds whichever row is being mapped; the first row feeds the header and also the
            // first list, transfer and line item.
            string[] curLine;

            //ヘッダ作成
            curLine = csvData[0];
            // Must run before anything else here. It creates result_ and gives
            // message.listOfInventoryReportTransfer an empty, non-null array, which the following
            // lines dereference and pass to Redim.
            createHeader(curLine);
            // Overwrites the type that createHeader copied from field 8 with a fixed value, so
            // whatever the CSV holds in that field never reaches the output.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_InventoryReportTransfer";

            //リスト作成
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType cur_list = createListOfInventoryReportTransferType(curLine);
            // Redim stores the reference to cur_list. Later reassignments of
            // cur_list.inventoryReportTransfer therefore still show up in the document through
            // this array.
            result_.message.listOfInventoryReportTransfer = Redim(result_.message.listOfInventoryReportTransfer, cur_list);

            //納品番号作成
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType cur_deli = createInventoryReportTransferType(curLine);
            // Same reference sharing one level down: lines later appended to cur_deli.lineItem
            // stay visible through this array.
            cur_list.inventoryReportTransfer = Redim(cur_list.inventoryReportTransfer, cur_deli);

            //明細作成
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType cur_item = createLineItemType(curLine);
            // The first row always yields the first line item of the first transfer of the first
            // list.
            cur_deli.lineItem = Redim(cur_deli.lineItem, cur_item);


            // Seeds the comparison with the first row's keys, so the loop, which starts at row 1,
            // can tell whether each following row continues the current group.
            string lastKey_list = getKey_List(csvData[0]);
            string lastKey_deli = getKeyInventoryReportTransfer(csvData[0]);
            string lastKey_item = getKeyLineItem(csvData[0]);

            // With a single row the document holds exactly one list, one transfer and one line
            // item.
            if (csvData.Length == 1)
            {
                return result_;
            }
            // Trace with three rows whose list keys are L1, L1, L2 and transfer keys D1, D2, D3.
            // Row 0 built L1/D1 and an item. Row 1 keeps L1, opens D2 under L1 and adds an item to
            // D2. Row 2 opens L2 and then D3 under L2, and adds an item to D3.
            for (int i = 1; i < csvData.Length; i++)
            {
                // Rows are read strictly in array order; nothing here sorts or regroups them.
                curLine = csvData[i];

                // Groups are detected only by comparing with the previous row, so rows of one
                // group must be contiguous. A key that reappears after a different key starts a
                // second, separate group.
                string curKey_list = getKey_List(curLine);
                string curKey_deli = getKeyInventoryReportTransfer(curLine);
                string curKey_item = getKeyLineItem(curLine);
                
                //リストブレイク処理
                if (!lastKey_list.Equals(curKey_list))
                {
                    //キーを最新化
                    lastKey_list = curKey_list;

                    //リスト作成
                    cur_list = createListOfInventoryReportTransferType(curLine);
                    // The list check runs before the transfer check. A transfer opened on this
                    // same row is therefore appended to the new cur_list, not to the previous one.
                    result_.message.listOfInventoryReportTransfer = Redim(result_.message.listOfInventoryReportTransfer, cur_list);
                }
                //納品ブレイク処理
                if (!lastKey_deli.Equals(curKey_deli))
                {
                    //キーを最新化
                    lastKey_deli = curKey_deli;

                    //納品作成
                    cur_deli = createInventoryReportTransferType(curLine);
                    // A new transfer starts with an empty lineItem array, so the item created just
                    // below becomes its first entry.
                    cur_list.inventoryReportTransfer = Redim(cur_list.inventoryReportTransfer, cur_deli);
                }

                //明細作成
                cur_item = createLineItemType(curLine);
                // Every row appends exactly one line item to the current transfer, whatever its
                // own item key is. The total number of line items therefore equals the number of
                // rows.
                cur_deli.lineItem = Redim(cur_deli.lineItem, cur_item);
            }

            // Returns the per-thread document; the next CreateGC on this thread replaces result_
            // with a new object.
            return result_;
        }
        /**
         * リスト特定キー作成
         */
        private static String getKey_List(String[] csvData)
        {
            // Concatenates the party fields with no separator. These six columns are exactly the
            // ones createListOfInventoryReportTransferType copies into buyer and seller, so a list
            // groups rows whose parties match. For example, fields 52='490', 56='01', 53='X',
            // 44='491', 46='02' and 45='Y' give the key '49001X49102Y'.
            StringBuilder builder = new StringBuilder();
            builder.Append(csvData[52]); //ピッキング情報取-納品者企業識別子
            builder.Append(csvData[56]); //ピッキング情報取-納品者識別子
            builder.Append(csvData[53]); //ピッキング情報取-納品者名称
            builder.Append(csvData[44]); //ピッキング情報受-発行者企業識別子
            builder.Append(csvData[46]); //ピッキング情報受-発行者識別子
            builder.Append(csvData[45]); //ピッキング情報受-発行者名称
            return builder.ToString();
    }
        /**
         * 納品番号特定キー作成
         */
        private static String getKeyInventoryReportTransfer(String[] csvData)
        {
            // Prepends the whole list key, so the transfer key also changes with the party fields.
            // It then adds the nine columns createInventoryReportTransferType copies, plus field
            // 341, which is compared here but not copied into the transfer.
            StringBuilder builder = new StringBuilder();
            builder.Append(getKey_List(csvData));
            builder.Append(csvData[62]); //ピッキング情報-送信員識別子
            builder.Append(csvData[63]); //ピッキング情報-送信名称
            builder.Append(csvData[64]); //ピッキング情報-受信員識別子
            builder.Append(csvData[65]); //ピッキング情報-受信名称
            builder.Append(csvData[121]); //ピッキング情報-伝票番号
            builder.Append(csvData[239]); //ピッキング情報-合計金額-売価金額計
            builder.Append(csvData[234]); //ピッキング情報-合計金額-原価金額計
            builder.Append(csvData[48]); //ピッキング情報-自社（納品者）-企業識別子(正規コード)
            builder.Append(csvData[49]); //ピッキング情報-自社（納品者）-部門識別子(正規コード)
            builder.Append(csvData[341]); //ピッキング情報-拡張-[警告]商談あり
            return builder.ToString();
        }

        /**
         * 商品識別用(明細）の変化するキー
         */
        private static String getKeyLineItem(String[] csvData)
        {
            // Prepends the transfer key, then adds every column createLineItemType reads, plus
            // field 342, which createLineItemType does not copy.
            StringBuilder builder = new StringBuilder();
            builder.Append(getKeyInventoryReportTransfer(csvData)); //納品番号で一意になる値
            builder.Append(csvData[117]); //明細番号
            builder.Append(csvData[131]); //トレード明細行番号
            builder.Append(csvData[76]); //トレード情報-送信側-[売場コード]
            builder.Append(csvData[146]); //トレード情報-送信側-[バイヤ]区分コード
            builder.Append(csvData[152]); //トレード情報-送信側-バイヤ商品コード
            builder.Append(csvData[179]); //トレード情報-送信側-[正規コード]バイヤ商品副コード
            builder.Append(csvData[150]); //トレード情報-送信側-[正規コード]取引先コード
            builder.Append(csvData[77]); //トレード情報-受信側-[売場コード]
            builder.Append(csvData[147]); //トレード情報-受信側-[バイヤ]区分コード
            builder.Append(csvData[153]); //トレード情報-受信側-バイヤ商品コード
            builder.Append(csvData[180]); //トレード情報-受信側-[正規コード]バイヤ商品副コード
            builder.Append(csvData[151]); //トレード情報-受信側-[正規コード]取引先コード
            builder.Append(csvData[79]); //トレード明細情報-[バイヤ]分類コード
            builder.Append(csvData[97]); //トレード明細情報-[メーカ]事由コード
            builder.Append(csvData[283]); //棚卸振替等情報-[明細]-棚卸日
            builder.Append(csvData[263]); //棚卸振替等情報-[明細]-棚卸重量面積数量
            builder.Append(csvData[140]); //商品識別情報-商品コード
            builder.Append(csvData[142]); //商品識別情報-[正規コード]商品コード
            builder.Append(csvData[143]); //商品識別情報-[正規コード]商品副コード
            builder.Append(csvData[154]); //商品識別情報-[バイヤ]ブランド
            builder.Append(csvData[157]); //商品識別情報-[バイヤ]ブランド(SBCS拡張)
            builder.Append(csvData[160]); //商品識別情報-色-[メーカ]商品コード
            builder.Append(csvData[162]); //商品識別情報-[バイヤ]色記述（色名）
            builder.Append(csvData[163]); //商品識別情報-[バイヤ]色記述（色名）(SBCS拡張)
            builder.Append(csvData[164]); //商品識別情報-サイズ-[メーカ]商品コード
            builder.Append(csvData[166]); //商品識別情報-サイズ-[バイヤ]サイズ
            builder.Append(csvData[167]); //商品識別情報-サイズ-[バイヤ]サイズ(SBCS拡張)
            builder.Append(csvData[212]); //価格情報（バイヤ）-価格-[消費税を除く]売価単価
            builder.Append(csvData[206]); //価格情報（バイヤ）-価格-[消費税込]売価単価
            builder.Append(csvData[211]); //価格情報（メーカ）-価格-[消費税を除く]売価単価
            builder.Append(csvData[204]); //価格情報（メーカ）-価格-[消費税込]売価単価
            builder.Append(csvData[198]); //正味額-送信側-原価単価[消費税除く]
            builder.Append(csvData[200]); //正味額-送信側-原価単価[消費税込]
            builder.Append(csvData[332]); //正味額-送信側-原価率
            builder.Append(csvData[199]); //正味額-受信側-原価単価[消費税除く]
            builder.Append(csvData[201]); //正味額-受信側-原価単価[消費税込]
            builder.Append(csvData[333]); //正味額-受信側-原価率
            builder.Append(csvData[342]); //明細-[明細毎情報の付加部分]-[警告]商談あり
            return builder.ToString();
        }
    
        /**
         * 配列動的生成
         */
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType newObj)
        {
            // 配列の長さを 1 つ長くして新しい配列の領域を確保する
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType[] newArray = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType[src.Length+1];

            // 新しい配列に古い配列の要素をコピー
            Array.Copy(src, newArray, src.Length);

            // あるべきものは入れてあげる
            newArray[src.Length] = newObj;

            // Each call allocates a new array one element longer and copies the old elements into
            // it. For example, a length-2 array becomes length 3 with newObj at index 2. Appending
            // n items one at a time therefore copies O(n²) elements in total. src must not be
            // null, which is why the parent objects start their child arrays at length 0.
            return newArray;
        }
        /**
         * 配列動的生成
         */
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType newObj)
        {
            // 配列の長さを 1 つ長くして新しい配列の領域を確保する
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType[] newArray = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType[src.Length+1];

            // 新しい配列に古い配列の要素をコピー
            Array.Copy(src, newArray, src.Length);

            // あるべきものは入れてあげる
            newArray[src.Length] = newObj;

            // Same one-element growth for transfers. src itself is not changed, so the caller has
            // to assign the returned array back to the parent's field.
            return newArray;
        }
        /**
        * 配列動的生成
        */
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType[] Redim(lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType[] src, lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType newObj)
        {
            // 配列の長さを 1 つ長くして新しい配列の領域を確保する
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType[] newArray = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType[src.Length+1];

            // 新しい配列に古い配列の要素をコピー
            Array.Copy(src, newArray, src.Length);

            // あるべきものは入れてあげる
            newArray[src.Length] = newObj;

            // Same one-element growth for line items. The result must be assigned back to
            // cur_deli.lineItem or the new item is lost.
            return newArray;
        }
        /**
         * pkgDcmtList
         */
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType createListOfInventoryReportTransferType(string[] curLine)
        {
            // Fills one list from the row that opened it. Fields 40 to 43 (versions and extension)
            // are not part of the list key. Later rows of the same list that differ only there
            // keep the first row's values.
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType ret = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType();
            ret.contentVersion = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.VersionType();
            // Copied as plain text with no check; an empty field gives an empty version string
            // rather than a missing element.
            ret.contentVersion.version = curLine[40]; //ピッキング情報-データベージョン
            ret.documentStructureVersion = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.VersionType();
            ret.documentStructureVersion.version = curLine[41]; //ピッキング情報-ドキュメント構造バージョン
            ret.extensionInformation = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ExtensionInformationType();
            ret.extensionInformation.@namespace = curLine[42]; //ピッキング情報-拡張ネームスペース
            ret.extensionInformation.version = curLine[43]; //ピッキング情報-拡張バージョン
            //納品者
            ret.buyer = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.PartyIdentificationWithJdsaType();
            ret.buyer.code = curLine[56]; //ピッキング情報取-納品者識別子
            ret.buyer.gln = curLine[52]; //ピッキング情報取-納品者企業識別子
            ret.buyer.name = curLine[53]; //ピッキング情報取-納品者名称
            //発行者
            ret.seller = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.PartyIdentificationType();
            ret.seller.code = curLine[46]; //ピッキング情報受-発行者識別子
            ret.seller.gln = curLine[44]; //ピッキング情報受-発行者企業識別子
            ret.seller.name = curLine[45]; //ピッキング情報受-発行者名称

            // An empty, non-null array, so the Redim call in CreateGC has a source it can read
            // Length from.
            ret.inventoryReportTransfer = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType[0];

            return ret;
        }
        /**
         * pkgDcmt
         */
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType createInventoryReportTransferType(string[] curLine)
        {
            // Reads only the row that opened the transfer. The total amounts in fields 239 and 234
            // are copied as unparsed text, and both are part of the transfer key, so rows with
            // differing totals split into separate transfers.
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType ret = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferType();

            //送受信
            ret.appropriationSection = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TransferAppropriationSectionType();
            //送信員
            ret.appropriationSection.sender = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StoreIdentificationType();
            ret.appropriationSection.sender.gln = curLine[62]; //ピッキング情報-送信員識別子
            ret.appropriationSection.sender.name = curLine[63]; //ピッキング情報-送信名称
            //受信員
            ret.appropriationSection.receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StoreIdentificationType();
            ret.appropriationSection.receiver.gln = curLine[64]; //ピッキング情報-受信員識別子
            ret.appropriationSection.receiver.name = curLine[65]; //ピッキング情報-受信名称

            //トレードID
            ret.tradeID = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferTradeIdentificationType();
            // The slip number is also part of the transfer key; a change in field 121 between
            // neighbouring rows opens a new transfer.
            ret.tradeID.transferTradeNumber = curLine[121]; //ピッキング情報-伝票番号

            //合計金額
            ret.totalAmount = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TradeTotalAmountType();
            ret.totalAmount.sellingPriceTotal = curLine[239]; //ピッキング情報-合計金額-売価金額計
            ret.totalAmount.netPriceTotal = curLine[234]; //ピッキング情報-合計金額-原価金額計
            //発注者
            ret.seller = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TransferSellerLocationType();
            //納品者商品部門
            ret.seller.sender = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.OfficeIdentificationType();
            ret.seller.sender.gln = curLine[48]; //自社（納品者）-企業識別子(正規コード)
            //納品先商品部門
            ret.seller.receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.OfficeIdentificationType();
            ret.seller.receiver.gln = curLine[49]; //自社（納品者）-部門識別子(正規コード)

            // Created empty; nothing from the row is written into the extension.
            ret.extension = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ExtensionType();

            // Starts empty so CreateGC can pass it straight to Redim when appending line items.
            ret.lineItem = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType[0];

            return ret;
        }

        /**
         * 明細
         */
        private static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType createLineItemType(string[] curLine)
        {
            // Maps one row to one line item. Text fields are copied as they stand. Only the
            // inventory date, the quantity and the six net-price values are parsed, and each parse
            // throws FormatException on non-empty text it cannot read.
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType ret = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferLineItemType();
            
            //明細番号
            ret.number = curLine[117]; //明細番号

            //トレード明細
            ret.tradeSpecifics = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferTradeLineSummaryType();
            // The line number is copied as text; it is not checked for uniqueness within the
            // transfer.
            ret.tradeSpecifics.transferLineNumber = curLine[131]; //トレード明細行番号

            //トレードサマリ
            {
            // The bare braces around this section only group the assignments visually; they
            // declare no variables and change no scope.
            ret.tradeSummary = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferTradeSummaryDetailType();
            //送信側
            {
            ret.tradeSummary.sender = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferTradeBuyerInformationType();
            //送信側取引条件サマリ詳細
            {
            ret.tradeSummary.sender.tradeTermInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ReportTradeTermInformationType();
            ret.tradeSummary.sender.tradeTermInfo.sellingLocationCode = curLine[76]; //トレード情報-送信側-[売場コード]
            ret.tradeSummary.sender.tradeTermInfo.buyerCategoryNumber = curLine[146]; //トレード情報-送信側-[バイヤ]区分コード
            }
            //送信側トレードバイヤ情報
            {
            ret.tradeSummary.sender.tradeBuyerInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TradeBuyerInformationType();
            ret.tradeSummary.sender.tradeBuyerInfo.buyerItemCode = curLine[152]; //トレード情報-送信側-バイヤ商品コード
            ret.tradeSummary.sender.tradeBuyerInfo.buyerItemSubCode = curLine[179]; //トレード情報-送信側-[正規コード]バイヤ商品副コード
            ret.tradeSummary.sender.tradeBuyerInfo.tradeTermCode = curLine[150]; //トレード情報-送信側-[正規コード]取引先コード
            }
            }
            //受信側
            {
            ret.tradeSummary.receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferTradeBuyerInformationType();
            //受信側取引条件サマリ詳細
            {
            ret.tradeSummary.receiver.tradeTermInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ReportTradeTermInformationType();
            ret.tradeSummary.receiver.tradeTermInfo.sellingLocationCode = curLine[77]; //トレード情報-受信側-[売場コード]
            ret.tradeSummary.receiver.tradeTermInfo.buyerCategoryNumber = curLine[147]; //トレード情報-受信側-[バイヤ]区分コード
            }
            //受信側トレードバイヤ情報
            {
            ret.tradeSummary.receiver.tradeBuyerInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TradeBuyerInformationType();
            ret.tradeSummary.receiver.tradeBuyerInfo.buyerItemCode = curLine[153]; //トレード情報-受信側-バイヤ商品コード
            ret.tradeSummary.receiver.tradeBuyerInfo.buyerItemSubCode = curLine[180]; //トレード情報-受信側-[正規コード]バイヤ商品副コード
            ret.tradeSummary.receiver.tradeBuyerInfo.tradeTermCode = curLine[151]; //トレード情報-受信側-[正規コード]取引先コード
            }
            }
            ret.tradeSummary.buyingClassificationCode = curLine[79]; //トレード明細情報-[バイヤ]分類コード
            ret.tradeSummary.transferReasonCode = curLine[97]; //トレード明細情報-[メーカ]事由コード
            }

            //棚卸振替等情報-[明細]
            ret.inventoryInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryTransferInformationType();
            // Date and quantity are parsed only when non-empty; otherwise they keep their type
            // defaults. DateTime.Parse and Decimal.Parse follow the current culture. For example,
            // '1,5' reads as 1.5 where the comma is the decimal separator, but as 15 under en-US,
            // where the comma is a thousands separator.
            if (!String.IsNullOrEmpty(curLine[283])) ret.inventoryInfo.date = DateTime.Parse(curLine[283]);//棚卸振替等情報-[明細]-棚卸日
            if (!String.IsNullOrEmpty(curLine[263])) ret.inventoryInfo.quantity = Decimal.Parse(curLine[263]);//棚卸振替等情報-[明細]-棚卸重量面積数量
            //商品識別情報
            ret.tradeItemID = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TradeItemIdentificationType();
            // Item identity fields are copied as text and are all part of the item key, as are the
            // colour and size fields below.
            ret.tradeItemID.tradeItemCode = curLine[140]; //商品識別情報-商品コード
            ret.tradeItemID.supplierItemCode = curLine[142]; //商品識別情報-[正規コード]商品コード
            ret.tradeItemID.supplierItemSubCode = curLine[143]; //商品識別情報-[正規コード]商品副コード
            ret.tradeItemID.brandName = curLine[154]; //商品識別情報-[バイヤ]ブランド
            ret.tradeItemID.brandName_sbcs = curLine[157]; //商品識別情報-[バイヤ]ブランド(SBCS拡張)
            ret.color = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TradeItemColorDescriptionWithStandardType();
            ret.color.makerCode = curLine[160]; //商品識別情報-色-[メーカ]商品コード
            ret.color.description = curLine[162]; //商品識別情報-[バイヤ]色記述（色名）
            ret.color.description_sbcs = curLine[163]; //商品識別情報-[バイヤ]色記述（色名）(SBCS拡張)
            ret.size = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.TradeItemSizeDescriptionWithStandardType();
            ret.size.makerCode = curLine[164]; //商品識別情報-サイズ-[メーカ]商品コード
            ret.size.description = curLine[166]; //商品識別情報-サイズ-[バイヤ]サイズ
            ret.size.description_sbcs = curLine[167]; //商品識別情報-サイズ-[バイヤ]サイズ(SBCS拡張)

            //価格情報（バイヤ）
            ret.buyerPrice = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.PriceInformationType();
            ret.buyerPrice.taxExclusivePrice = curLine[212]; //価格情報（バイヤ）-価格-[消費税を除く]売価単価
            ret.buyerPrice.taxInclusivePrice = curLine[206]; //価格情報（バイヤ）-価格-[消費税込]売価単価
            //価格情報（メーカ）
            ret.makerPrice = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.PriceInformationType();
            ret.makerPrice.taxExclusivePrice = curLine[211]; //価格情報（メーカ）-価格-[消費税を除く]売価単価
            ret.makerPrice.taxInclusivePrice = curLine[204]; //価格情報（メーカ）-価格-[消費税込]売価単価

            //正味額
            ret.netPrice = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.InventoryReportTransferNetAmountType();
            //送信側
            {
            // Each sender value pairs with a Specified flag that is true only when the field held
            // text and was parsed. An empty field can therefore be told apart from a parsed zero,
            // since the value itself stays 0 in both cases.
            ret.netPrice.sender = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.NetAmountWithCostRateType();
            if (!String.IsNullOrEmpty(curLine[198])) //正味額-送信側-原価単価[消費税除く]
            {
                ret.netPrice.sender.taxExclusivePrice = Decimal.Parse(curLine[198]);
                ret.netPrice.sender.taxExclusivePriceSpecified = true;
            }
            else
            {
                ret.netPrice.sender.taxExclusivePriceSpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[200])) //正味額-送信側-原価単価[消費税込]
            {
                ret.netPrice.sender.taxInclusivePrice = Decimal.Parse(curLine[200]);
                ret.netPrice.sender.taxInclusivePriceSpecified = true;
            }
            else
            {
                ret.netPrice.sender.taxInclusivePriceSpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[332])) //正味額-送信側-原価率
            {
                ret.netPrice.sender.costRate = Decimal.Parse(curLine[332]);
                ret.netPrice.sender.costRateSpecified = true;
            }
            else
            {
                ret.netPrice.sender.costRateSpecified = false;
            }
            }
            //受信側
            {
            // The receiver side repeats the sender pattern with fields 199, 201 and 333, next to
            // the sender's 198, 200 and 332.
            ret.netPrice.receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.NetAmountWithCostRateType();
            if (!String.IsNullOrEmpty(curLine[199])) //正味額-受信側-原価単価[消費税除く]
            {
                ret.netPrice.receiver.taxExclusivePrice = Decimal.Parse(curLine[199]);
                ret.netPrice.receiver.taxExclusivePriceSpecified = true;
            }
            else
            {
                ret.netPrice.receiver.taxExclusivePriceSpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[201])) //正味額-受信側-原価単価[消費税込]
            {
                ret.netPrice.receiver.taxInclusivePrice = Decimal.Parse(curLine[201]);
                ret.netPrice.receiver.taxInclusivePriceSpecified = true;
            }
            else
            {
                ret.netPrice.receiver.taxInclusivePriceSpecified = false;
            }
            if (!String.IsNullOrEmpty(curLine[333])) //正味額-受信側-原価率
            {
                ret.netPrice.receiver.costRate = Decimal.Parse(curLine[333]);
                ret.netPrice.receiver.costRateSpecified = true;
            }
            else
            {
                ret.netPrice.receiver.costRateSpecified = false;
            }
            }

            // Created empty, like the transfer's extension; no row data goes into it.
            ret.extension = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ExtensionType();

            return ret;
        }

        /**
         * SBLヘッダ作成
         */
        public static void createHeader(String[] curLine)
        {
            // Replaces this thread's document, discarding any tree built before. Because the
            // method is public, calling it on its own also resets result_ for any later steps.
            result_ = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StandardBusinessDocument();

            //ヘッダ
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StandardBusinessDocumentHeader sbdh = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.StandardBusinessDocumentHeader();
            // Header fields come only from the first row; the loop in CreateGC never touches the
            // header again.
            sbdh.HeaderVersion = curLine[0]; //[ヘッダ部]ヘッダバージョン
            //送信者
            sbdh.Sender = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Partner[1];
            sbdh.Sender[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Partner();
            sbdh.Sender[0].Identifier = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.PartnerIdentification();
            sbdh.Sender[0].Identifier.Authority = curLine[2]; //[ヘッダ部]-送信元規格者識別子
            sbdh.Sender[0].Identifier.Value = curLine[1]; //[ヘッダ部]-送信元企業識別子
            //送信先
            sbdh.Receiver = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Partner[1];
            sbdh.Receiver[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Partner();
            sbdh.Receiver[0].Identifier = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.PartnerIdentification();
            sbdh.Receiver[0].Identifier.Authority = curLine[4]; //[ヘッダ部]-送信先規格者識別子
            sbdh.Receiver[0].Identifier.Value = curLine[3]; //[ヘッダ部]-送信先企業識別子
            //ドキュメント識別情報
            sbdh.DocumentIdentification = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.DocumentIdentification();
            sbdh.DocumentIdentification.Standard = curLine[5]; //[ヘッダ部]-[ドキュメント識別情報]-規格
            sbdh.DocumentIdentification.TypeVersion = curLine[6]; //[ヘッダ部]-[ドキュメント識別情報]-ドキュメント型バージョン
            sbdh.DocumentIdentification.InstanceIdentifier = curLine[7]; //[ヘッダ部]-[ドキュメント識別情報]-ドキュメントインスタンス識別子
            sbdh.DocumentIdentification.Type = curLine[8]; //[ヘッダ部]-[ドキュメント識別情報]-ドキュメント型
            // Only the exact lowercase strings 'true' and 'false' are recognised. Any other value,
            // including 'True' or an empty field, leaves MultipleType at its default.
            if (curLine[9].Equals("true"))
            {
                sbdh.DocumentIdentification.MultipleType = true; //[ヘッダ部]-[ドキュメント識別情報]-[Multiple]多重型
            }
            else if (curLine[9].Equals("false"))
            {
                sbdh.DocumentIdentification.MultipleType = false;
            }
            // Parsed with no emptiness check, so an empty or unreadable creation time throws
            // FormatException and aborts the whole conversion before any list is built.
            sbdh.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]); //[ヘッダ部]-[ドキュメント識別情報]-[Creation]作成日
            //ビジネススコープ
            sbdh.BusinessScope = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Scope[3];

            sbdh.BusinessScope[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Scope();
            // Slot 0 uses a fixed type and instance identifier and takes only its identifier from
            // field 14.
            if (!String.IsNullOrEmpty(curLine[14]))
            {
                sbdh.BusinessScope[0].Type = "Communication";
                sbdh.BusinessScope[0].InstanceIdentifier = "Test";
                sbdh.BusinessScope[0].Identifier = curLine[14]; //[ヘッダ部]-[ビジネススコープ]-[Test]テスト
            }

            sbdh.BusinessScope[1] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Scope();
            // Slot 1 follows the same pattern as slot 0, with its own fixed instance identifier
            // and field 17 as the identifier.
            if (!String.IsNullOrEmpty(curLine[17]))
            {
                sbdh.BusinessScope[1].Type = "Communication";
                sbdh.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                sbdh.BusinessScope[1].Identifier = curLine[17];//[ヘッダ部]-[ビジネススコープ]-[Final Receiver]最終受信者
            }

            sbdh.BusinessScope[2] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.Scope();
            // Slot 2 is gated on field 20 alone. Fields 18 and 19 are copied only when field 20 is
            // non-empty, so a type given without an identifier is dropped.
            if (!String.IsNullOrEmpty(curLine[20]))
            {
                sbdh.BusinessScope[2].Type = curLine[18]; //[ヘッダ部]-[ビジネススコープ]-[Type]型
                sbdh.BusinessScope[2].InstanceIdentifier = curLine[19]; //[ヘッダ部]-[ビジネススコープ]-[Instance Identifier]インスタンス識別子
                sbdh.BusinessScope[2].Identifier = curLine[20]; //[ヘッダ部]-[ビジネススコープ]-[Identifier]識別子
            }

            //メッセージ
            lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.MessageType mt = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.MessageType();
            //EI
            mt.entityIdentification = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.EntityIdentificationType();
            mt.entityIdentification.uniqueCreatorIdentification = curLine[21]; //[メッセージ]-[EI]-一意作成識別子
            //MI
            mt.messageInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.MessageInformationType();
            mt.messageInfo.senderStationAddress = curLine[22]; //[メッセージ]-[MI]-発信元局アドレス
            mt.messageInfo.ultimateReceiverStationAddress = curLine[23]; //[メッセージ]-[MI]-最終受信先局アドレス
            mt.messageInfo.immediateReceiverStationAddress = curLine[24]; //[メッセージ]-[MI]-直接受信先局アドレス
            mt.messageInfo.numberOfTradingDocuments = curLine[25]; //[メッセージ]-[MI]-交換ドキュメント数
            //M-システム情報
            mt.messageInfo.systemInfo = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.SystemInfoType[3];
            mt.messageInfo.systemInfo[0] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.SystemInfoType();
            mt.messageInfo.systemInfo[0].key = curLine[26]; //[メッセージ]-[MI]-[システム情報]-キー
            mt.messageInfo.systemInfo[0].value = curLine[27]; //[メッセージ]-[MI]-[システム情報]-値
            mt.messageInfo.systemInfo[1] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.SystemInfoType();
            mt.messageInfo.systemInfo[1].key = curLine[28]; //[メッセージ]-[MI]-[システム情報]-キー
            mt.messageInfo.systemInfo[1].value = curLine[29]; //[メッセージ]-[MI]-[システム情報]-値
            mt.messageInfo.systemInfo[2] = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.SystemInfoType();
            mt.messageInfo.systemInfo[2].key = curLine[30]; //[メッセージ]-[MI]-[システム情報]-キー
            mt.messageInfo.systemInfo[2].value = curLine[31]; //[メッセージ]-[MI]-[システム情報]-値

            result_.StandardBusinessDocumentHeader = sbdh;

            // Must be an empty, non-null array, because CreateGC passes it straight to Redim to
            // append the first list.
            mt.listOfInventoryReportTransfer = new lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryreporttransfer.ListOfInventoryReportTransferType[0];
            result_.message = mt;

        }
    }
}
