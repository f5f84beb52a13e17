/**
 * ListOfPriceTagのCSVデータ->GCへの変換クラス
 */
using System;
using System.Text;

using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_pricetag;
using lanrinia.jallator.translate.core.csv2xml;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    /// <summary>
    /// ListOfPriceTagCSVData->GC データ変換クラス
    /// </summary>
    public class DpsListOfPriceTagCsvToGc
    {
        /// <summary>変換結果</summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// <summary>
        /// データ変換処理
        /// </summary>
        /// <returns>GCデータ。変換失敗時はnull</returns>
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
            // ヘッダ行
            string[] curLine = csvData[0];
            // ヘッダ情報を取得する
            createHeader(curLine);
            // タイプの値を設定する
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_PriceTag";
            // リストを作る
            var listOfPriceTag = createListOfPriceTagType(curLine);
            // The first CSV row is a data row like all the others. It seeds one list, one price
            // tag and one line item before any break comparison runs. Redim returns a new array
            // one element longer, so the field must be reassigned. createHeader left
            // listOfPriceTag as an empty array, so after this line it holds exactly one element.
            result_.message.listOfPriceTag = Redim(result_.message.listOfPriceTag, listOfPriceTag);
            // ブレーク単位に値毎にレコードを作成する
            // 値票
            var priceTag = createPriceTagType(curLine);
            // The price tag goes into the list object already stored in result_, so appends made
            // through the local listOfPriceTag reach the result without storing it again.
            listOfPriceTag.priceTag = Redim(listOfPriceTag.priceTag, priceTag);
            // 値票明細
            var lineItem = createLineItemType(curLine);
            priceTag.lineItem = Redim(priceTag.lineItem, lineItem);
            //break用値を作る
            var key_List = getKey_List(csvData[0]);
            // Break keys are built from the same first row. Each key is the listed column values
            // joined in order with no separator. The price tag and line item keys both begin with
            // the list key.
            var key_PriceTag = getKey_PriceTag(csvData[0]);
            var key_lineItem = getKey_lineItem(csvData[0]);

            // With a single row, the result holds one list, which holds one price tag, which holds
            // one line item.
            if (csvData.Length == 1)
            {
                //1行しかない場合は次にいかない
                return result_;
            }
            // The loop starts at 1 because row 0 has already been converted. Each row is compared
            // only with the row before it, so the input must already be grouped. For example, list
            // keys A, B, A in that order produce three separate lists, not two.
            for (int i = 1; i < csvData.Length; i++) {
                curLine = csvData[i];

                //break用値を作る
                var curKey_List = getKey_List(curLine);
                var curKey_PriceTag = getKey_PriceTag(curLine);
                var curKey_lineItem = getKey_lineItem(curLine);

                // String Equals compares the two concatenated keys ordinally. When they differ,
                // the new list becomes the target of the price tag step that follows.
                if (!key_List.Equals(curKey_List)) {
                    key_List = curKey_List;
                    // update process
                    listOfPriceTag = createListOfPriceTagType(curLine);
                    result_.message.listOfPriceTag = Redim(result_.message.listOfPriceTag, listOfPriceTag);
                    //create
                }
                // This check runs after the list check so that, on a list change, the new price
                // tag is appended to the new list. The price tag key starts with the list key, so
                // a list change normally also starts a new price tag here.
                if (!key_PriceTag.Equals(curKey_PriceTag)) {
                    key_PriceTag = curKey_PriceTag;
                    // update process
                    priceTag = createPriceTagType(curLine);
                    listOfPriceTag.priceTag = Redim(listOfPriceTag.priceTag, priceTag);
                    //create
                }
                // Every row after the first yields exactly one line item under the current price
                // tag. For example, rows with (list, tag) keys (A,x), (A,y), (B,y) give two lists.
                // The first list has tags x and y with one item each, and the second has one tag
                // with one item: three items for three rows.
                lineItem = createLineItemType(curLine);
                priceTag.lineItem = Redim(priceTag.lineItem, lineItem);
            }
            // Returns the object held in this thread's result_. The next call on the thread
            // assigns a fresh document to the field, so a document returned earlier is not
            // modified by it.
            return result_;
        }
        // マスタキー
        private static string getKey_List(string[] csvData) {
            // These six columns are the buyer and seller code, GLN and name that
            // createListOfPriceTagType copies into the list record. A change in any of them
            // therefore starts a new list.
            return new StringBuilder()
                .Append(csvData[52])        // 納品先事業所GLN
                .Append(csvData[56])        // 納品先事業所コード（10桁）
                .Append(csvData[53])        // 納品先事業所名（全角20字）
                .Append(csvData[44])        // 送り先事業所GLN
                .Append(csvData[46])        // 送り先事業所コード（発注担当者コード等）
                .Append(csvData[45])        // 送り先事業所名（全角20字）
                .ToString();
        }
        // ヘッダーキー
        private static string getKey_PriceTag(string[] csvData) {
            // Apart from the list key prefix, these are mostly the columns createPriceTagType
            // copies into a price tag. Consecutive rows that differ in any of them fall under
            // different price tags.
            return new StringBuilder()
                .Append(getKey_List(csvData))   // マスタキー
                .Append(csvData[102])       // 注文関連コード
                .Append(csvData[130])       // 注文取引通番
                .Append(csvData[132])       // 発注書取引通番
                .Append(csvData[75])        // 取引条件情報_納品先事業所コード
                .Append(csvData[145])       // 取引単位番号（バイヤーカテゴリ番号）
                .Append(csvData[79])       // バイイング分類コード（部門コード等）
                .Append(csvData[80])       // バイイング分類名称（部門名全角20字等）
                .Append(csvData[285])       // 注文日
                .Append(csvData[287])       // 納品日
                .Append(csvData[315])       // 注文情報_備考
                .Append(csvData[47])        // 取引先情報_事業所GLN
                .Append(csvData[50])        // 取引先情報_事業所コード
                .Append(csvData[95])        // 物流関連情報_ＡＳＮ取次者コード
                .Append(csvData[92])        // 物流関連情報_ＡＳＮ識別コード
                .Append(csvData[96])        // 物流関連情報_包装形態コード
                .Append(csvData[68])        // 店舗管理情報_納品場所GLN（店躯ｺｰﾄﾞ）
                .Append(csvData[69])        // 店舗管理情報_納品場所名（全角半角混在20字）
                .Append(csvData[70])        // 店舗管理情報_受領場所GLN（１７桁）
                .Append(csvData[71])        // 店舗管理情報_定番センターGLN
                .Append(csvData[51])        // 輸送関連情報_事業所GLN
                .Append(csvData[335])       // 輸送関連情報_事業所コード
                .Append(csvData[251])       // 税金情報_課税区分
                .Append(csvData[252])       // 税金情報_英語表記
                .Append(csvData[253])       // 税金情報_税率
                .Append(csvData[341])       // 最終小売請求単価の税区分
                .ToString();
        }
        // 明細キー
        private static string getKey_lineItem(string[] csvData) {
            // Built from the list key followed by the columns createLineItemType reads, plus the
            // quantity columns, joined in the order shown.
            return new StringBuilder()
                .Append(getKey_List(csvData))   // マスタキー
                .Append(csvData[117])       // 商品情報行番号
                .Append(csvData[137])       // 発注行番号
                .Append(csvData[149])       // 規格単位・納入形態コード
                .Append(csvData[178])       // 規格・荷姿サブコード
                .Append(csvData[148])       // 取引条件番号（タイプ）
                .Append(csvData[100])       // 相対資格条件
                .Append(csvData[140])       // ＪＡＮコード
                .Append(csvData[142])       // 供給者商品番号
                .Append(csvData[143])       // 供給者商品サブコード
                .Append(csvData[154])       // ブランド名
                .Append(csvData[157])       // ブランド名(全角カナ)
                .Append(csvData[161])       // 色コード
                .Append(csvData[160])       // 色区分（メーカー別カラー表示区分）
                .Append(csvData[162])       // 色区分記述（色名）
                .Append(csvData[163])       // 色区分記述漢字名
                .Append(csvData[165])       // サイズ記号
                .Append(csvData[164])       // サイズ区分（メーカー別サイズ表示区分）
                .Append(csvData[166])       // サイズ表示欄
                .Append(csvData[167])       // サイズ表示欄漢字
                .Append(csvData[105])       // 値付形態
                .Append(csvData[107])       // 値付方式
                .Append(csvData[324])       // ﾊﾞｰｺｰﾄﾞ情報値 １
                .Append(csvData[323])       // ﾊﾞｰｺｰﾄﾞ情報値区分 １
                .Append(csvData[326])       // ﾊﾞｰｺｰﾄﾞ情報値 ２
                .Append(csvData[325])       // ﾊﾞｰｺｰﾄﾞ情報値区分 ２
                .Append(csvData[328])       // ﾊﾞｰｺｰﾄﾞ情報値 ３
                .Append(csvData[327])       // ﾊﾞｰｺｰﾄﾞ情報値区分 ３
                .Append(csvData[329])       // 印字情報　コメント
                .Append(csvData[212])       // 外税額
                .Append(csvData[206])       // 内税額
                .Append(csvData[259])       // 発注数量
                .Append(csvData[342])       // 最終小売請求数量
                .ToString();
        }
        /// <summary>
        /// ListOfPriceTagType型配列の最後にデータを追加したデータを取得する
        /// </summary>
        /// <returns>作成データ</returns>
        private static ListOfPriceTagType[] Redim(ListOfPriceTagType[] src, ListOfPriceTagType newObj)
        {
            // Each call allocates a new array and copies all of src, so appending n elements one
            // at a time costs on the order of n squared copies. src must not be null. Every
            // creator in this class starts its array empty to satisfy that.
            ListOfPriceTagType[] ret = new ListOfPriceTagType[src.Length + 1];
            Array.Copy(src, ret, src.Length);
            ret[src.Length] = newObj;
            return ret;
        }
        /// <summary>
        /// PriceTagType型配列の最後にデータを追加したデータを取得する
        /// </summary>
        /// <returns>作成データ</returns>
        private static PriceTagType[] Redim(PriceTagType[] src, PriceTagType newObj)
        {
            // Same append-by-copy rule as the list overload: the caller must store the returned
            // array, because src itself is not enlarged.
            PriceTagType[] ret = new PriceTagType[src.Length + 1];
            Array.Copy(src, ret, src.Length);
            ret[src.Length] = newObj;
            return ret;
        }
        /// <summary>
        /// PriceTagLineItemType型配列の最後にデータを追加したデータを取得する
        /// </summary>
        /// <returns>作成データ</returns>
        private static PriceTagLineItemType[] Redim(PriceTagLineItemType[] src, PriceTagLineItemType newObj)
        {
            // Same append-by-copy rule for line items. priceTag.lineItem starts as an empty array
            // from createPriceTagType, so Length is readable.
            PriceTagLineItemType[] ret = new PriceTagLineItemType[src.Length + 1];
            Array.Copy(src, ret, src.Length);
            ret[src.Length] = newObj;
            return ret;
        }
        /// <summary>
        /// リスト_値票レコードを作成する
        /// </summary>
        ///<param name="curLine">csvデータ</param>
        /// <returns>作成データ</returns>
        private static ListOfPriceTagType createListOfPriceTagType(string[] curLine) {
            //document定義
            var csvRecord = new ListOfPriceTagType();
            // The version and extension values come from the row that opens this list. Later rows
            // in the same group do not update them.
            csvRecord.contentVersion = new VersionType();
            csvRecord.contentVersion.version = curLine[40];            // コンテントバージョン番号
            csvRecord.documentStructureVersion = new VersionType();
            csvRecord.documentStructureVersion.version = curLine[41];  // 文書構造バージョン番号
            csvRecord.extensionInformation = new ExtensionInformationType();
            csvRecord.extensionInformation.@namespace = curLine[42];                // 機能拡張情報の名前空間
            csvRecord.extensionInformation.version = curLine[43];                   // バージョン番号

            // The buyer uses columns 56, 52 and 53, and the seller uses 46, 44 and 45. These are
            // the same columns getKey_List concatenates, so every row in one list carries these
            // values.
            csvRecord.buyer = new PartyIdentificationWithJdsaType();
            csvRecord.buyer.code = curLine[56];                                     // 納品先事業所コード（10桁）
            csvRecord.buyer.gln = curLine[52];                                      // 納品先事業所GLN
            csvRecord.buyer.name = curLine[53];                                     // 納品先事業所名（全角20字）

            csvRecord.seller = new PartyIdentificationType();
            csvRecord.seller.code = curLine[46];                                     // 送り先事業所コード（発注担当者コード等）
            csvRecord.seller.gln = curLine[44];                                      // 送り先事業所GLN
            csvRecord.seller.name = curLine[45];                                     // 送り先事業所名（全角20字）

            // Starting with an empty array instead of null lets Redim read Length when the first
            // price tag is added.
            csvRecord.priceTag = new PriceTagType[0];

            return csvRecord;
        }
        /// <summary>
        /// 値票レコードを作成する
        /// </summary>
        ///<param name="curLine">csvデータ</param>
        /// <returns>作成データ</returns>
        private static PriceTagType createPriceTagType(string[] curLine)
        {
            //document定義
            var csvRecord = new PriceTagType();

            // Every field of the price tag record is taken from the row that opens the price tag
            // group.
            csvRecord.tradeSummary = new PriceTagTradeSummaryType();
            csvRecord.tradeSummary.orderAssociatedCode = curLine[102];              // 注文関連コード
            csvRecord.tradeSummary.orderTradeNumber = curLine[130];                 // 注文取引通番
            csvRecord.tradeSummary.purchaseTradeNumber = curLine[132];              // 発注書取引通番                
            csvRecord.tradeSummary.tradeTermInfo = new TradeTermInformationType();
            csvRecord.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75]; // 取引条件情報_納品先事業所コード 
            csvRecord.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];// 取引単位番号（バイヤーカテゴリ番号）
            csvRecord.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];            // バイイング分類コード（部門コード等）
            csvRecord.tradeSummary.tradeTermInfo.buyingClassificationName = curLine[80];            // バイイング分類名称（部門名全角20字等）
            // An empty order date column leaves orderDate unassigned and sets its flag to false. A
            // non-empty value that DateTime.Parse cannot read throws FormatException. Parsing
            // follows the current culture.
            if(!string.IsNullOrEmpty(curLine[285])) {
                csvRecord.tradeSummary.orderDate = DateTime.Parse(curLine[285]);   // 注文日
                csvRecord.tradeSummary.orderDateSpecified = true;
            }
            else {
                csvRecord.tradeSummary.orderDateSpecified = false;
            }
            // The delivery date from column 287 follows the same rule: the flag is true only when
            // a value was parsed.
            if(!string.IsNullOrEmpty(curLine[287])) {
                csvRecord.tradeSummary.deliveryRequestDate = DateTime.Parse(curLine[287]);   // 納品日
                csvRecord.tradeSummary.deliveryRequestDateSpecified = true;
            }
            else {
                csvRecord.tradeSummary.deliveryRequestDateSpecified = false;
            }
            csvRecord.tradeSummary.orderNote = curLine[315];                        // 注文情報_備考  

            csvRecord.sellerLocation = new OfficeIdentificationType();
            csvRecord.sellerLocation.gln = curLine[47];                             // 取引先情報_事業所GLN    
            csvRecord.sellerLocation.code = curLine[50];                            // 取引先情報_事業所コード 

            csvRecord.logistics = new LogisticalInformationType();
            csvRecord.logistics.asnAgentCode = curLine[95];                         // 物流関連情報_ＡＳＮ取次者コード
            csvRecord.logistics.asnDictateCode = curLine[92];                       // 物流関連情報_ＡＳＮ識別コード  
            csvRecord.logistics.packagingTypeCode = curLine[96];                    // 物流関連情報_包装形態コード    

            csvRecord.shipTo = new StoreIdentificationType();
            csvRecord.shipTo.gln = curLine[68];                                     // 店舗管理情報_納品場所GLN（店躯ｺｰﾄﾞ）
            csvRecord.shipTo.name = curLine[69];                                    // 店舗管理情報_納品場所名（全角半角混在20字）

            csvRecord.receiver = new StoreIdentificationType();
            csvRecord.receiver.gln = curLine[70];                                   // 店舗管理情報_受領場所GLN（１７桁）
            csvRecord.receiver.name = curLine[71];                                  // 店舗管理情報_定番センターGLN

            csvRecord.shipFrom = new OfficeIdentificationType();
            csvRecord.shipFrom.gln = curLine[51];                                   // 輸送関連情報_事業所GLN
            csvRecord.shipFrom.code = curLine[335];                                  // 輸送関連情報_事業所コード

            csvRecord.taxInfo = new TaxInformationWithNameType();
            csvRecord.taxInfo.taxTypeCode = curLine[251];                           // 税金情報_課税区分  
            csvRecord.taxInfo.taxName = curLine[252];                               // 税金情報_英語表記  
            // An empty tax rate column leaves taxRate unassigned. decimal.Parse throws
            // FormatException on non-numeric text and reads the number using the current culture.
            if(!string.IsNullOrEmpty(curLine[253])) {
                csvRecord.taxInfo.taxRate = decimal.Parse(curLine[253]);                           // 税金情報_税率      
            }
            // The extension is always set to a new, empty ExtensionType, whatever the row holds.
            csvRecord.extension = new ExtensionType();

            // An empty line item array lets CreateGC's first Redim on priceTag.lineItem read
            // Length.
            csvRecord.lineItem = new PriceTagLineItemType[0];
            return csvRecord;
        }
        /// <summary>
        /// 値票明細レコードを作成する
        /// </summary>
        ///<param name="curLine">csvデータ</param>
        /// <returns>作成データ</returns>
        private static PriceTagLineItemType createLineItemType(string[] curLine)
        {
            //document定義
            var csvRecord = new PriceTagLineItemType();

            // Line item fields are copied as strings from the current row. Only the order quantity
            // below is converted to a number.
            csvRecord.number = curLine[117];                                        // 商品情報行番号
            csvRecord.tradeSummary = new PriceTagTradeSummaryDetailType();
            csvRecord.tradeSummary.orderLineNumber = curLine[137];                  // 発注行番号
            csvRecord.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            csvRecord.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];     // 規格単位・納入形態コード
            csvRecord.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];  // 規格荷姿・サブコード    
            csvRecord.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];     // 取引条件番号（タイプ）
            csvRecord.tradeSummary.properSaleCode = curLine[100];                   // 資格条件

            csvRecord.tradeItemID = new TradeItemIdentificationType();
            csvRecord.tradeItemID.tradeItemCode = curLine[140];                     // ＪＡＮコード
            csvRecord.tradeItemID.supplierItemCode = curLine[142];                  // 供給者商品番号
            csvRecord.tradeItemID.supplierItemSubCode = curLine[143];               // 供給者商品サブコード
            csvRecord.tradeItemID.brandName = curLine[154];                         // ブランド名
            csvRecord.tradeItemID.brandName_sbcs = curLine[157];                    // ブランド名（漢字）

            csvRecord.color = new TradeItemColorDescriptionWithStandardType();
            csvRecord.color.standardCode = curLine[161];                            // 色区分（垂直）  
            csvRecord.color.makerCode = curLine[160];                               // 色区分（水平）  
            csvRecord.color.description = curLine[162];                             // 色区分記述
            csvRecord.color.description_sbcs = curLine[163];                        // 色記述（漢字）

            csvRecord.size = new TradeItemSizeDescriptionWithStandardType();
            csvRecord.size.standardCode = curLine[165];                             // サイズ区分（垂直）    
            csvRecord.size.makerCode = curLine[164];                                // サイズ区分（水平　　　
            csvRecord.size.description = curLine[166];                              // サイズ表示欄
            csvRecord.size.description_sbcs = curLine[167];                         // サイズ表示欄（漢字）

            csvRecord.priceTagFormat = new PriceTagFormatType();
            csvRecord.priceTagFormat.priceTagFormCode = curLine[105];               // 値付形態                       
            csvRecord.priceTagFormat.priceTagMethodCode = curLine[107];             // 値付方式                       

            csvRecord.printInfo = new PriceTagPrintInformationType();
            // Three slots are always allocated, and each is filled only when its value column is
            // non-empty, so unfilled slots stay null. For example, if only column 326 has a value,
            // the array is [null, entry "02", null]. The number follows the slot position, not how
            // many entries are filled.
            csvRecord.printInfo.barCodeInfo = new BarCodePrintInformationTypeText[3];
            if(!string.IsNullOrEmpty(curLine[324])) {
                csvRecord.printInfo.barCodeInfo[0] = new BarCodePrintInformationTypeText();
                csvRecord.printInfo.barCodeInfo[0].number = "01";                   // 印字情報ﾊﾞｰｺｰﾄﾞ情報 １
                csvRecord.printInfo.barCodeInfo[0].Value = curLine[324];           // ﾊﾞｰｺｰﾄﾞ情報値
            }
            if(!string.IsNullOrEmpty(curLine[326])) {
                csvRecord.printInfo.barCodeInfo[1] = new BarCodePrintInformationTypeText();
                csvRecord.printInfo.barCodeInfo[1].number = "02";                   // 印字情報ﾊﾞｰｺｰﾄﾞ情報 ２
                csvRecord.printInfo.barCodeInfo[1].Value = curLine[326];           // ﾊﾞｰｺｰﾄﾞ情報値
            }
            if(!string.IsNullOrEmpty(curLine[328])) {
                csvRecord.printInfo.barCodeInfo[2] = new BarCodePrintInformationTypeText();
                csvRecord.printInfo.barCodeInfo[2].number = "03";                   // 印字情報ﾊﾞｰｺｰﾄﾞ情報 ３
                csvRecord.printInfo.barCodeInfo[2].Value = curLine[328];           // ﾊﾞｰｺｰﾄﾞ情報値
            }
            // The commercial message is copied even when the column is empty.
            csvRecord.printInfo.commercialMessage = curLine[329];

            csvRecord.buyerPrice = new PriceInformationType();
            csvRecord.buyerPrice.taxExclusivePrice = curLine[212];                  // 外税額
            csvRecord.buyerPrice.taxInclusivePrice = curLine[206];                  // 内税額

            // Without a quantity value, orderQuantity stays unassigned. decimal.Parse throws
            // FormatException on non-numeric text.
            if(!string.IsNullOrEmpty(curLine[259])) {               
                csvRecord.orderQuantity = new QuantityInformationType();
                csvRecord.orderQuantity.quantity = decimal.Parse(curLine[259]);     // 発注数量
            }
            // fixed value area

            csvRecord.extension = new ExtensionType();

            return csvRecord;
        }


        /// <summary>
        /// Header情報を作る
        /// </summary>
        /// <param name="curLine">処理行</param>
        public static void createHeader(string[] curLine)
        {
            // This replaces the per-thread static result, so CreateGC must call this before
            // touching result_.
            result_ = new StandardBusinessDocument();

            // The header and message information come only from columns 0 to 31 of the row passed
            // in.
            var header = new StandardBusinessDocumentHeader();
            header.HeaderVersion = curLine[0];                      // ヘッダーバージョン

            header.Sender = new Partner[1];
            header.Sender[0] = new Partner ();
            header.Sender[0].Identifier = new PartnerIdentification();
            header.Sender[0].Identifier.Authority = curLine[2];     // 送信者ＤＵＮＳ共通コードタイプ
            header.Sender[0].Identifier.Value = curLine[1];         // 送信者ＤＵＮＳ共通コード
 
            header.Receiver = new Partner[1];
            header.Receiver[0] = new Partner();
            header.Receiver[0].Identifier = new PartnerIdentification();
            header.Receiver[0].Identifier.Authority = curLine[4];            // 受信者ＤＵＮＳ共通コードタイプ
            header.Receiver[0].Identifier.Value = curLine[3];                // 受信者ＤＵＮＳ共通コード

            header.DocumentIdentification = new DocumentIdentification();
            header.DocumentIdentification.Standard = curLine[5];             // 標準
            header.DocumentIdentification.TypeVersion = curLine[6];          // タイプバージョン
            header.DocumentIdentification.InstanceIdentifier = curLine[7];   // インスタンス識別子
            // CreateGC overwrites this Type with a fixed string right after createHeader returns,
            // so on that path column 8 does not reach the result.
            header.DocumentIdentification.Type = curLine[8];                 // タイプ
            // The match is case-sensitive. Any value other than exactly "true" or "false", such as
            // "True" or an empty string, leaves MultipleType at its default.
            if(curLine[9].Equals("true")){
                header.DocumentIdentification.MultipleType = true;           // 複数タイプ
            } else if(curLine[9].Equals("false")) {
                header.DocumentIdentification.MultipleType = false;          // 複数タイプ
            }
            // Unlike the optional dates in createPriceTagType, the creation time is parsed
            // unconditionally. An empty or malformed column 10 throws and ends the conversion.
            header.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);               // 作成日付時刻

            // All three scopes are always created. A scope whose identifier column is empty stays
            // an empty Scope in the array rather than being removed. Scopes 0 and 1 get fixed Type
            // and InstanceIdentifier text.
            header.BusinessScope = new Scope[3];
            header.BusinessScope[0] = new Scope();
            if(!string.IsNullOrEmpty(curLine[14])) {
                header.BusinessScope[0].Type = "Communication";
                header.BusinessScope[0].InstanceIdentifier = "Test";
                header.BusinessScope[0].Identifier = curLine[14];                // 範囲識別子
            }
            header.BusinessScope[1] = new Scope();
            if(!string.IsNullOrEmpty(curLine[17])) {
                header.BusinessScope[1].Type = "Communication";
                header.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                header.BusinessScope[1].Identifier = curLine[17];                // 範囲識別子
            }
            header.BusinessScope[2] = new Scope();
            // Columns 18 and 19 are copied only when column 20 is non-empty. If column 20 is
            // empty, they are ignored even when they hold values.
            if(!string.IsNullOrEmpty(curLine[20])) {
                header.BusinessScope[2].Type = curLine[18];                      // サービス種類
                header.BusinessScope[2].InstanceIdentifier = curLine[19];        // サービス用途
                header.BusinessScope[2].Identifier = curLine[20];                // サービスシステム番号
            }
            var message = new MessageType();
            message.entityIdentification = new EntityIdentificationType();
            message.entityIdentification.uniqueCreatorIdentification = curLine[21]; // 作成者発行一意識別子

            message.messageInfo = new MessageInformationType();
            message.messageInfo.senderStationAddress = curLine[22];                // 送信業務アドレス
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];      // 最終受信者業務アドレス
            message.messageInfo.immediateReceiverStationAddress = curLine[24];     // 直接受信者業務アドレス
            message.messageInfo.numberOfTradingDocuments = curLine[25];            // 取引文書の数
            // The three key/value pairs are always created from columns 26 to 31, even when those
            // columns are empty.
            message.messageInfo.systemInfo = new SystemInfoType[3];
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = curLine[26];                           // システム付加情報のキー
            message.messageInfo.systemInfo[0].value = curLine[27];                         // システム付加情報の値
            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = curLine[28];
            message.messageInfo.systemInfo[1].value = curLine[29];
            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = curLine[30];
            message.messageInfo.systemInfo[2].value = curLine[31];

            result_.StandardBusinessDocumentHeader = header;
            // The list array starts empty so that CreateGC's first Redim on
            // result_.message.listOfPriceTag can read its Length.
            message.listOfPriceTag = new ListOfPriceTagType[0];
            // The message is attached last. CreateGC dereferences result_.message and the header's
            // DocumentIdentification immediately after this method returns.
            result_.message = message;
        }


    }
}
