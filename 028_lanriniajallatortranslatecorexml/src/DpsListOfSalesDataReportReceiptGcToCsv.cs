/*
 * Flattens a department store sales data report receipt document into rows by nesting loops over
 * lists, receipts and line items. For each line item, CreateHeader allocates a new array in aLine_
 * and writes the header and message columns, CreateCSVLine adds the list, receipt and line item
 * fields, and CreateCSV keeps the array reference. The header logic matches the receiving
 * notification converter above. Shared fields such as buyer, seller, item ID, buyer price and
 * seller location use the same column numbers there, so both produce rows of one layout.
 * Unassigned columns remain null.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_salesdatareportreceipt;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0 {
    /// <summary>
    /// Converts a department store sales data report receipt message into CSV rows, one row of 431
    /// columns per line item. Rows are built in the per-thread static field, so calls on
    /// different threads each fill their own rows.
    /// </summary>
    public class DpsListOfSalesDataReportReceiptGcToCsv {
        #region メンバー
        /// <summary>
        /// CSV情報
        /// </summary>
        [ThreadStatic]
        private static String[] aLine_;
        #endregion

        #region メソッド

        /// <summary>
        /// Rows follow document order. One list with three receipts of two line items each yields
        /// six rows, each carrying the same header values in columns 0 to 31. Only line items
        /// create rows: a receipt whose lineItem array is empty contributes nothing, and its own
        /// fields appear nowhere. Every array walked must be non-null.
        /// </summary>
        public static String[][] CreateCSV(StandardBusinessDocument pBusinessDocument) {

            List<String[]> listLine = new List<String[]>();

            // Root要素の繰り返し
            for (int listOfSalesDataReportReceiptCount = 0; listOfSalesDataReportReceiptCount < pBusinessDocument.message.listOfSalesDataReportReceipt.Length; listOfSalesDataReportReceiptCount++) {
                // リスト情報を保持
                var listSalesDataReportReceipt = pBusinessDocument.message.listOfSalesDataReportReceipt[listOfSalesDataReportReceiptCount];

                for (int salesDataReportReceiptCount = 0; salesDataReportReceiptCount < listSalesDataReportReceipt.salesDataReportReceipt.Length; salesDataReportReceiptCount++) {
                    //売上データ取引情報
                    var salesDataReportReceipt = listSalesDataReportReceipt.salesDataReportReceipt[salesDataReportReceiptCount];

                    // 売上データ取引情報明細の繰り返し
                    for (int salesDataReportReceiptLineItemCount = 0; salesDataReportReceiptLineItemCount < salesDataReportReceipt.lineItem.Length; salesDataReportReceiptLineItemCount++) {
                        // 売上データ取引情報明細を保持
                        var salesDataReportReceiptLineItem = salesDataReportReceipt.lineItem[salesDataReportReceiptLineItemCount];

                        // Must precede CreateCSVLine for each line item. It replaces aLine_ with a
                        // new array, so every stored row is a distinct object and no value from
                        // the previous line item carries over.
                        CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
                        // CSV明細のセット
                        CreateCSVLine(listSalesDataReportReceipt, salesDataReportReceipt, salesDataReportReceiptLineItem);

                        // Stores the reference without copying. The row is not touched again once
                        // the next CreateHeader call swaps in a new array.
                        listLine.Add(aLine_);
                    }
                }
            }

            // The result has exactly one row per line item across all lists and receipts.
            return listLine.ToArray();
        }

        /// <summary>
        /// 明細情報をセットする
        /// </summary>
        /// <param name="pListOfSalesDataReportReceipt"></param>
        /// <param name="pSalesDataReportReceipt"></param>
        /// <param name="pSalesDataReportReceiptLineItem"></param>
        private static void CreateCSVLine(ListOfSalesDataReportReceiptType pListOfSalesDataReportReceipt, SalesDataReportReceiptType pSalesDataReportReceipt, SalesDataReportReceiptLineItemType pSalesDataReportReceiptLineItem) {

            // 売上データ取引情報
            #region 契約
            if (pListOfSalesDataReportReceipt.contentVersion != null) aLine_[40] = pListOfSalesDataReportReceipt.contentVersion.version;
            if (pListOfSalesDataReportReceipt.documentStructureVersion != null) aLine_[41] = pListOfSalesDataReportReceipt.documentStructureVersion.version;
            // 拡張情報
            if (pListOfSalesDataReportReceipt.extensionInformation != null) {
                aLine_[42] = pListOfSalesDataReportReceipt.extensionInformation.@namespace;
                aLine_[43] = pListOfSalesDataReportReceipt.extensionInformation.version;
            }
            #endregion
            #region 購入者
            // Buyer and seller are required here, as in the receiving converter. ownershipLocation
            // below is required too, while cancellationLocation and sellerLocation are optional
            // and leave 66, 67, 47 and 50 null when absent.
            aLine_[52] = pListOfSalesDataReportReceipt.buyer.gln;
            aLine_[56] = pListOfSalesDataReportReceipt.buyer.code;
            aLine_[53] = pListOfSalesDataReportReceipt.buyer.name;
            #endregion
            #region 販売者
            aLine_[44] = pListOfSalesDataReportReceipt.seller.gln;
            aLine_[46] = pListOfSalesDataReportReceipt.seller.code;
            aLine_[45] = pListOfSalesDataReportReceipt.seller.name;
            #endregion
            #region 保有場所
            aLine_[58] = pSalesDataReportReceipt.ownershipLocation.gln;
            aLine_[59] = pSalesDataReportReceipt.ownershipLocation.name;
            #endregion
            #region 取消実施場所
            if (pSalesDataReportReceipt.cancellationLocation != null) {
                aLine_[66] = pSalesDataReportReceipt.cancellationLocation.gln;
                aLine_[67] = pSalesDataReportReceipt.cancellationLocation.name;
            }
            #endregion
            #region 販売者の拠点
            if (pSalesDataReportReceipt.sellerLocation != null) {
                aLine_[47] = pSalesDataReportReceipt.sellerLocation.gln;
                aLine_[50] = pSalesDataReportReceipt.sellerLocation.code;
            }
            #endregion
            #region 拡張情報
            // The receipt extension goes to 341 and the line item extension to 342. In the
            // receiving converter, 342 holds the notification level instead, so the meaning of the
            // extension columns depends on the message type.
            if (pSalesDataReportReceipt.@extension != null) aLine_[341] = pSalesDataReportReceipt.@extension.ToString();

            #endregion
            // 売上データ取引情報明細
            #region 売上データ取引情報明細
            // 商品の通し番号
            aLine_[117] = pSalesDataReportReceiptLineItem.number;
            // 取引明細
            aLine_[113] = pSalesDataReportReceiptLineItem.tradeSummary.declaredCode;
            // The line item's tradeSummary, its posInfo and tradeTermInfo are dereferenced without
            // checks, so every line item must carry all three.
            aLine_[114] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.tradeClassificationCode;
            aLine_[139] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.terminalNumber;
            aLine_[138] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.receiptNumber;
            // The sales date and sales time go to separate columns. The date is formatted
            // yyyy-MM-dd and the time HH:mm:ss on a 24-hour clock, so the other part of each value
            // is dropped.
            aLine_[298] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.salesDate.ToString("yyyy-MM-dd");
            aLine_[299] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.salesTime.ToString("HH:mm:ss"); 
            aLine_[310] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.salespersonID;
            aLine_[115] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.targetClassification;
            aLine_[116] = pSalesDataReportReceiptLineItem.tradeSummary.posInfo.targetSubClassification;
            // 条件売買情報
            aLine_[75] = pSalesDataReportReceiptLineItem.tradeSummary.tradeTermInfo.sellingLocationCode;
            // Columns 75 and 145 come from each line item's tradeTermInfo here, while the
            // receiving converter takes them from the receiving level.
            aLine_[145] = pSalesDataReportReceiptLineItem.tradeSummary.tradeTermInfo.buyerCategoryNumber;
            aLine_[79] = pSalesDataReportReceiptLineItem.tradeSummary.tradeTermInfo.buyingClassificationCode;
            aLine_[80] = pSalesDataReportReceiptLineItem.tradeSummary.tradeTermInfo.buyingClassificationName;
            // バイヤ取引条件情報
            if (pSalesDataReportReceiptLineItem.tradeSummary.tradeBuyerInfo != null) {
                aLine_[149] = pSalesDataReportReceiptLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                aLine_[178] = pSalesDataReportReceiptLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                aLine_[148] = pSalesDataReportReceiptLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
            }
            // 売上数量
            aLine_[261] = pSalesDataReportReceiptLineItem.tradeSummary.salesQuantity.ToString();
            // 販売価格
            if (pSalesDataReportReceiptLineItem.tradeSummary.retailPrice != null) {
                // Each tax variant is written only when it is non-null. Unit retail price goes to
                // 205 exclusive and 214 inclusive, and the totals below go to 247 and 248.
                if (pSalesDataReportReceiptLineItem.tradeSummary.retailPrice.taxExclusivePrice != null) {
                    aLine_[205] = pSalesDataReportReceiptLineItem.tradeSummary.retailPrice.taxExclusivePrice.ToString();
                }
                if (pSalesDataReportReceiptLineItem.tradeSummary.retailPrice.taxInclusivePrice != null) {
                    aLine_[214] = pSalesDataReportReceiptLineItem.tradeSummary.retailPrice.taxInclusivePrice.ToString();
                }
            }
		    // 販売価格合計金額
            if (pSalesDataReportReceiptLineItem.tradeSummary.retailPriceTotal != null) {
                if (pSalesDataReportReceiptLineItem.tradeSummary.retailPriceTotal.taxExclusivePrice != null) {
                    aLine_[247] = pSalesDataReportReceiptLineItem.tradeSummary.retailPriceTotal.taxExclusivePrice.ToString();
                }
                if (pSalesDataReportReceiptLineItem.tradeSummary.retailPriceTotal.taxInclusivePrice != null) {
                    aLine_[248] = pSalesDataReportReceiptLineItem.tradeSummary.retailPriceTotal.taxInclusivePrice.ToString();
                }
            }
            // 割引情報
            if (pSalesDataReportReceiptLineItem.tradeSummary.discount != null) {
                // Discount by amount goes to 246 and by rate to 245. A line carrying both fills
                // both columns, and neither overrides the other.
                if (pSalesDataReportReceiptLineItem.tradeSummary.discount.discountForAmount != null) {
                    aLine_[246] = pSalesDataReportReceiptLineItem.tradeSummary.discount.discountForAmount.ToString();
                }
                if (pSalesDataReportReceiptLineItem.tradeSummary.discount.discountForRate != null) {
                    aLine_[245] = pSalesDataReportReceiptLineItem.tradeSummary.discount.discountForRate.ToString();
                }
            }
            // 正規販売フラグ
            aLine_[100] = pSalesDataReportReceiptLineItem.tradeSummary.properSaleCode;
            // 従業員購入フラグ
            aLine_[110] = pSalesDataReportReceiptLineItem.tradeSummary.employeesSalesCode;
            // 売上区分情報
            aLine_[112] = pSalesDataReportReceiptLineItem.tradeSummary.salesClassificationCode;

            // 商品ID情報
            if (pSalesDataReportReceiptLineItem.tradeItemID != null) {
                aLine_[140] = pSalesDataReportReceiptLineItem.tradeItemID.tradeItemCode;
                aLine_[142] = pSalesDataReportReceiptLineItem.tradeItemID.supplierItemCode;
                aLine_[143] = pSalesDataReportReceiptLineItem.tradeItemID.supplierItemSubCode;
                aLine_[154] = pSalesDataReportReceiptLineItem.tradeItemID.brandName;
                // 属性 SBCS
                aLine_[157] = pSalesDataReportReceiptLineItem.tradeItemID.brandName_sbcs;
            }
            // カラー
            if (pSalesDataReportReceiptLineItem.color != null) {
                // Color places the standard code one column after the maker code (maker 160,
                // standard 161), then the description and its SBCS form at 162 and 163. Size
                // repeats this pattern at 164 to 167.
                aLine_[161] = pSalesDataReportReceiptLineItem.color.standardCode;
                aLine_[160] = pSalesDataReportReceiptLineItem.color.makerCode;
                aLine_[162] = pSalesDataReportReceiptLineItem.color.description;
                aLine_[163] = pSalesDataReportReceiptLineItem.color.description_sbcs;
            }
            // サイズ
            if (pSalesDataReportReceiptLineItem.size != null) {
                aLine_[165] = pSalesDataReportReceiptLineItem.size.standardCode;
                aLine_[164] = pSalesDataReportReceiptLineItem.size.makerCode;
                aLine_[166] = pSalesDataReportReceiptLineItem.size.description;
                aLine_[167] = pSalesDataReportReceiptLineItem.size.description_sbcs;
            }
            // バイヤ価格
            if (pSalesDataReportReceiptLineItem.buyerPrice != null) {
                // Uses the same columns 212 and 206 as the receiving converter's buyer price, with
                // the same per-variant null checks.
                if (pSalesDataReportReceiptLineItem.buyerPrice.taxExclusivePrice != null) {
                    aLine_[212] = pSalesDataReportReceiptLineItem.buyerPrice.taxExclusivePrice.ToString();
                }
                if (pSalesDataReportReceiptLineItem.buyerPrice.taxInclusivePrice != null) {
                    aLine_[206] = pSalesDataReportReceiptLineItem.buyerPrice.taxInclusivePrice.ToString();
                }
            }
            // 陳列場所
            if (pSalesDataReportReceiptLineItem.displaySpace != null) {
                // displaySpace is optional. Only its selling location type code is kept, in column
                // 111.
                aLine_[111] = pSalesDataReportReceiptLineItem.displaySpace.sellingLocationTypeCode;
            }
            // 拡張情報
            if (pSalesDataReportReceiptLineItem.@extension != null) aLine_[342] = pSalesDataReportReceiptLineItem.@extension.ToString();
            
            #endregion

        }

        /// <summary>
        /// ヘッダ情報をセットする
        /// </summary>
        /// <param name="pHeader"></param>
        /// <param name="pMessage"></param>
        protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage) {
            // A new array per call is what separates the rows. Without it, every row that
            // CreateCSV adds would alias one array. On a thread that has not yet called this,
            // aLine_ is null, so CreateCSVLine depends on this running first.
            aLine_ = new String[431];

            // If the header is null, columns 0 to 17 stay null. Columns 21 to 31 are still filled,
            // so the message, its entityIdentification and its messageInfo must exist.
            if (pHeader != null) {
                aLine_[0] = pHeader.HeaderVersion;
                #region 送信者
                // Reads only element 0 of Sender and Receiver, so each must have at least one
                // entry. Value lands before Authority, in columns 1/2 and 3/4.
                Partner sender = pHeader.Sender[0];
                aLine_[2] = sender.Identifier.Authority;
                aLine_[1] = sender.Identifier.Value;
                #endregion

                #region 受信者
                Partner receiver = pHeader.Receiver[0];
                aLine_[4] = receiver.Identifier.Authority;
                aLine_[3] = receiver.Identifier.Value;
                #endregion

                aLine_[5] = pHeader.DocumentIdentification.Standard;
                aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
                aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
                aLine_[8] = pHeader.DocumentIdentification.Type;
                aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
                // The creation timestamp is written with a 24-hour clock and no fractional
                // seconds.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");

                #region ビジネススコープ

                // BusinessScope may be null or any length. A Test scope fills 12 to 14, and a
                // later Test scope replaces an earlier one.
                if (pHeader.BusinessScope != null) {
                    //ビジネススコープの途中の要素は飛ぶことが考えられるので回数分ループする
                    for (int intCount = 0; intCount < pHeader.BusinessScope.Length; intCount++) {
                        // ビジネススコープのインスタンスIDでCSVの出力場所を決める
                        Scope scope = pHeader.BusinessScope[intCount];

                        switch (scope.InstanceIdentifier) {
                            case "Test":
                                aLine_[12] = scope.Type;
                                aLine_[13] = scope.InstanceIdentifier;
                                aLine_[14] = scope.Identifier;

                                break;
                            // Any identifier other than Test shares columns 15 to 17 with
                            // FinalReceiver, so when several such scopes appear the last one wins,
                            // but none overwrites FinalReceiver.
                            case "FinalReceiver":
                                aLine_[15] = scope.Type;
                                aLine_[16] = scope.InstanceIdentifier;
                                aLine_[17] = scope.Identifier;

                                break;
                            default:
                                // Worked example: scopes X, FinalReceiver, Y leave FinalReceiver
                                // in 15 to 17 because column 16 already holds it when Y arrives.
                                // Scopes X, Y end with Y. FinalReceiver arriving last also wins,
                                // since its case writes unconditionally.
                                if (aLine_[16] != "FinalReceiver") {
                                    aLine_[15] = scope.Type;
                                    aLine_[16] = scope.InstanceIdentifier;
                                    aLine_[17] = scope.Identifier;
                                }

                                break;
                        }
                    }
                }
                #endregion
            }

            // システム付帯情報
            #region システム付帯情報
            // 作成情報管理者
            aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
            // メッセージ情報
            #region メッセージ情報
            // 送信者の所在
            aLine_[22] = pMessage.messageInfo.senderStationAddress;
            // 最終受信者の所在
            aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
            // 直近受信者の所在
            aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
            // 伝票枚数
            aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
            // システム情報
            #region システム情報
            if (pMessage.messageInfo.systemInfo != null) {

                // Maps positions rather than keys. Entries 0, 1 and 2 fill the pairs 26/27, 28/29
                // and 30/31, and any later entries are skipped by the switch. With two entries,
                // columns 30 and 31 stay null.
                for (int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++) {
                    SystemInfoType systemInfoObject = pMessage.messageInfo.systemInfo[i];
                    switch (i) {
                        case 0:
                            aLine_[26] = systemInfoObject.key;
                            aLine_[27] = systemInfoObject.value;
                            break;
                        case 1:
                            aLine_[28] = systemInfoObject.key;
                            aLine_[29] = systemInfoObject.value;
                            break;
                        case 2:
                            aLine_[30] = systemInfoObject.key;
                            aLine_[31] = systemInfoObject.value;
                            break;
                    }
                }
            }
            #endregion
            #endregion

            #endregion
        }
        #endregion
    }
}
