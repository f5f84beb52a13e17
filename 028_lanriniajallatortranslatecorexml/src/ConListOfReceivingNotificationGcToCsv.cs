/*
 * Flattens a receiving notification document into rows by nesting loops over lists, receivings,
 * notifications and line items, and produces one row for each line item. For each line item,
 * CreateHeader first allocates a new 431-slot array in the thread-static aLine_ and fills the
 * header and message columns 0 to 31. CreateCSVLine then writes the fields of the four enclosing
 * levels into that same array, and CreateCSV stores the reference. Because the row lives in a
 * static field, this call order is required for every row. Columns that are never assigned stay
 * null rather than empty.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_receivingnotification;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0 {
    /// <summary>
    /// Converts a consignment receiving notification message into CSV rows, one 431 column row per
    /// notification line item, built in the per-thread static field.
    /// </summary>
    public class ConListOfReceivingNotificationGcToCsv {
        #region メンバー
        /// <summary>
        /// CSV情報
        /// </summary>
        [ThreadStatic]
        private static String[] aLine_;
        #endregion

        #region メソッド

        /// <summary>
        /// Rows come out in document order, line item by line item. Each row carries its own copy
        /// of the header columns, so two lists, each holding one receiving with one notification of
        /// three line items, give six rows whose columns 0 to 31 hold the same values. Every array
        /// walked here must be non-null. An empty array adds no rows, and a document without line
        /// items returns an empty array.
        /// </summary>
        public static String[][] CreateCSV(StandardBusinessDocument pBusinessDocument) {

            // Holds row references, so the final count equals the total number of line items
            // across all levels.
            List<String[]> listLine = new List<String[]>();

            // Root要素の繰り返し
            // 受領通知リスト
            #region 売上データ取引情報
            for (int listOfReceivingNotificationCount = 0; listOfReceivingNotificationCount < pBusinessDocument.message.listOfReceivingNotification.Length; listOfReceivingNotificationCount++) {
                // リスト情報を保持
                var listOfReceivingNotification = pBusinessDocument.message.listOfReceivingNotification[listOfReceivingNotificationCount];
                // 受領情報
                #region 契約情報
                for (int receivingCount = 0; receivingCount < listOfReceivingNotification.receiving.Length; receivingCount++) {
                    //受領情報
                    var receiving = listOfReceivingNotification.receiving[receivingCount];

                    // 受領通知情報
                    #region インスト取引情報
                    for (int receivingNotificationCount = 0; receivingNotificationCount < receiving.receivingNotification.Length; receivingNotificationCount++) {
                        //受領通知情報
                        var receivingNotification = receiving.receivingNotification[receivingNotificationCount];

                        // 受領通知明細
                        #region インスト取引情報明細
                        for (int receivingNotificationLineItemCount = 0; receivingNotificationLineItemCount < receivingNotification.lineItem.Length; receivingNotificationLineItemCount++) {
                            // 受領通知明細を保持
                            var receivingNotificationLineItem = receivingNotification.lineItem[receivingNotificationLineItemCount];

                            // Runs once per line item, not once per document, because it allocates
                            // the array that becomes this row. If it were moved out of the loop,
                            // every list entry would point at one array and all rows would show
                            // the last line item. It also clears anything the previous line item
                            // set.
                            CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);

                            // CSV明細のセット
                            CreateCSVLine(listOfReceivingNotification, receiving, receivingNotification, receivingNotificationLineItem);

                            // Adds the array reference, not a copy. This is correct only because
                            // the next CreateHeader call swaps in a new array before anything
                            // writes again.
                            listLine.Add(aLine_);
                        }
                        #endregion
                    }
                    #endregion
                }
                #endregion
            }
            #endregion
            // Converts the collected references into the jagged result, keeping insertion order.
            return listLine.ToArray();
        }

        /// <summary>
        /// 明細情報をセットする
        /// </summary>
        /// <param name="pListOfReceivingNotification"></param>
        /// <param name="pReceiving"></param>
        /// <param name="pReceivingNotification"></param>
        /// <param name="pReceivingNotificationLineItem"></param>
        private static void CreateCSVLine(ListOfReceivingNotificationType pListOfReceivingNotification, ReceivingType pReceiving, ReceivingNotificationType pReceivingNotification, ReceivingNotificationLineItemType pReceivingNotificationLineItem) {

            // 受領通知リスト
            #region 取引情報

            #region 契約
            if (pListOfReceivingNotification.contentVersion != null) aLine_[40] = pListOfReceivingNotification.contentVersion.version;
            if (pListOfReceivingNotification.documentStructureVersion != null) aLine_[41] = pListOfReceivingNotification.documentStructureVersion.version;
            // 拡張情報
            if (pListOfReceivingNotification.extensionInformation != null) {
                aLine_[42] = pListOfReceivingNotification.extensionInformation.@namespace;
                aLine_[43] = pListOfReceivingNotification.extensionInformation.version;
            }
            #endregion

            #region 購入者
            // Buyer and seller are read without null checks, so both must be present. The column
            // numbers follow a fixed layout rather than source order, for example buyer gln 52,
            // name 53 and code 56. The sales data converter below uses the same numbers.
            aLine_[52] = pListOfReceivingNotification.buyer.gln;
            aLine_[56] = pListOfReceivingNotification.buyer.code;
            aLine_[53] = pListOfReceivingNotification.buyer.name;
            #endregion

            #region 販売者
            aLine_[44] = pListOfReceivingNotification.seller.gln;
            aLine_[46] = pListOfReceivingNotification.seller.code;
            aLine_[45] = pListOfReceivingNotification.seller.name;
            #endregion

            #region 送り先
            // shipTo, receiver, tradeSummary and deliverySchedule on the receiving element are
            // dereferenced unguarded, so each must exist. sellerLocation and extension below are
            // optional.
            aLine_[68] = pReceiving.shipTo.gln;
            aLine_[69] = pReceiving.shipTo.name;
            #endregion

            #region 受取人
            aLine_[70] = pReceiving.receiver.gln;
            aLine_[71] = pReceiving.receiver.name;
            #endregion
        
            #region 出荷
            // Here columns 75 and 145 come from the receiving level. The sales data converter
            // fills the same columns from each line item's tradeTermInfo.
            aLine_[75] = pReceiving.tradeSummary.sellingLocationCode;
            aLine_[145] = pReceiving.tradeSummary.buyerCategoryNumber;
            #endregion
            #region 配送スケジュール情報
            // Only the date part is written, in yyyy-MM-dd form, so any time of day in the value
            // is dropped.
            aLine_[288] = pReceiving.deliverySchedule.deliveryCheckDate.ToString("yyyy-MM-dd");
            #endregion
        
            #region 販売者の拠点
            if (pReceiving.sellerLocation != null) {
                aLine_[47] = pReceiving.sellerLocation.gln;
                aLine_[50] = pReceiving.sellerLocation.code;
            }
            #endregion
            
            #region 拡張情報
            // Extensions of the three levels land in separate columns: 341 for the receiving, 342
            // for the notification and 343 for the line item. The extension object's own ToString
            // decides the text.
            if (pReceiving.@extension != null) aLine_[341] = pReceiving.@extension.ToString();
            #endregion
            
            // 受領通知情報
            #region インスト取引情報

            // 取引情報
            #region 取引情報
            if (pReceivingNotification.tradeSummary != null) {
                // Without a notification tradeSummary, columns 130, 132 and 123 stay null for
                // every row of that notification.
                aLine_[130] = pReceivingNotification.tradeSummary.orderTradeNumber;
                aLine_[132] = pReceivingNotification.tradeSummary.purchaseTradeNumber;
                aLine_[123] = pReceivingNotification.tradeSummary.shippingTradeNumber;
            }
            #endregion
            #region 拡張情報
            if (pReceivingNotification.@extension != null) aLine_[342] = pReceivingNotification.@extension.ToString();
            #endregion
            #endregion

            // 受領通知明細
            #region インスト取引情報明細

            #region 取引情報
            aLine_[117] = pReceivingNotificationLineItem.number;
            // The line item tradeSummary is optional. When it is absent, columns 137, 122 and 133,
            // the buyer info columns 149, 178 and 148, and column 79 all stay null.
            if (pReceivingNotificationLineItem.tradeSummary != null) {
                aLine_[137] = pReceivingNotificationLineItem.tradeSummary.orderLineNumber;
                aLine_[122] = pReceivingNotificationLineItem.tradeSummary.purchaseLineNumber;
                aLine_[133] = pReceivingNotificationLineItem.tradeSummary.shippingLineNumber;

                #region バイヤ取引情報
                if (pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo != null) {
                    aLine_[149] = pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                    aLine_[178] = pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                    aLine_[148] = pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
                }
                #endregion
                #region 条件売買情報
                // 条件売買情報
                aLine_[79] = pReceivingNotificationLineItem.tradeSummary.buyingClassificationCode;
                #endregion
            }
            #endregion
            // 商品ID情報
            #region 商品ID情報
            if (pReceivingNotificationLineItem.tradeItemID != null) {
                aLine_[140] = pReceivingNotificationLineItem.tradeItemID.tradeItemCode;
                aLine_[142] = pReceivingNotificationLineItem.tradeItemID.supplierItemCode;
                aLine_[143] = pReceivingNotificationLineItem.tradeItemID.supplierItemSubCode;
                aLine_[154] = pReceivingNotificationLineItem.tradeItemID.brandName;
                aLine_[157] = pReceivingNotificationLineItem.tradeItemID.brandName_sbcs;
            }
            #endregion
            #region バイヤ価格
            if (pReceivingNotificationLineItem.buyerPrice != null) {
                // Buyer prices are tested against null, unlike netPrice below, which uses
                // Specified flags. A missing price leaves 212 or 206 null.
                if (pReceivingNotificationLineItem.buyerPrice.taxExclusivePrice != null) aLine_[212] = pReceivingNotificationLineItem.buyerPrice.taxExclusivePrice.ToString();
                if (pReceivingNotificationLineItem.buyerPrice.taxInclusivePrice != null) aLine_[206] = pReceivingNotificationLineItem.buyerPrice.taxInclusivePrice.ToString();
            }
            #endregion
            #region 単価
            if (pReceivingNotificationLineItem.netPrice != null) {
                // 空要素がある場合には、SpecifiedをFalseとしていることがあるため、Falseの場合には出力しない。
                if (pReceivingNotificationLineItem.netPrice.taxExclusivePriceSpecified) aLine_[187] = pReceivingNotificationLineItem.netPrice.taxExclusivePrice.ToString();
                // When a Specified flag is false, the value field still holds its type's default.
                // Without the check, a missing element would be written as that default instead of
                // leaving the column null.
                if (pReceivingNotificationLineItem.netPrice.taxInclusivePriceSpecified) aLine_[183] = pReceivingNotificationLineItem.netPrice.taxInclusivePrice.ToString();
            }
            #endregion
            #region 数量

            // 発注数
            if (pReceivingNotificationLineItem.orderQuantity != null) {
                // The order and shipping quantities have no Specified check, so whenever the
                // element exists its quantity is written, even if it is the default value.
                aLine_[259] = pReceivingNotificationLineItem.orderQuantity.quantity.ToString();
            }

            // 発送数
            if (pReceivingNotificationLineItem.shippingQuantity != null) {
                aLine_[270] = pReceivingNotificationLineItem.shippingQuantity.quantity.ToString();
            }
            // 受取数
            if (pReceivingNotificationLineItem.receiptQuantity != null) {
                // 空要素がある場合には、SpecifiedをFalseとしていることがあるため、Falseの場合には出力しない。
                if (pReceivingNotificationLineItem.receiptQuantity.inspectionQuantitySpecified) aLine_[271] = pReceivingNotificationLineItem.receiptQuantity.inspectionQuantity.ToString();
                // The two flags are checked independently. A receipt quantity with only
                // acceptedQuantitySpecified true fills 272 and leaves 271 null.
                if (pReceivingNotificationLineItem.receiptQuantity.acceptedQuantitySpecified) aLine_[272] = pReceivingNotificationLineItem.receiptQuantity.acceptedQuantity.ToString();
            }

            #endregion
            #region 拡張情報
            if (pReceivingNotificationLineItem.@extension != null) aLine_[343] = pReceivingNotificationLineItem.@extension.ToString();
            #endregion
            #endregion
            #endregion
        }

        /// <summary>
        /// ヘッダ情報をセットする
        /// </summary>
        /// <param name="pHeader"></param>
        /// <param name="pMessage"></param>
        protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage) {
            // Creating the array here is what starts a new row, and it wipes every column back to
            // null. On a thread where this has not yet run, aLine_ is null and CreateCSVLine's
            // first index write would throw NullReferenceException. Valid indexes are 0 to 430.
            aLine_ = new String[431];

            // A null header leaves columns 0 to 17 null, but the message columns 21 to 31 are
            // still written. pMessage, its entityIdentification and its messageInfo must therefore
            // be non-null.
            if (pHeader != null) {
                aLine_[0] = pHeader.HeaderVersion;
                #region 送信者
                // Only the first sender and first receiver are read, so each array needs at least
                // one element and extra partners are ignored. Value goes to the lower column and
                // Authority to the next: sender 1 and 2, receiver 3 and 4.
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
                // The creation time is written with a 24-hour clock and no fractional seconds.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");

                #region ビジネススコープ

                // BusinessScope is optional. Test scopes fill columns 12 to 14, and a second Test
                // scope overwrites the first.
                if (pHeader.BusinessScope != null) {
                    //ビジネススコープの途中の要素は飛ぶことが考えられるので回数分ループする
                    for (int intCount = 0; intCount < pHeader.BusinessScope.Length; intCount++) {
                        // ビジネススコープのインスタンスIDでCSVの出力場所を決める
                        Scope scope = pHeader.BusinessScope[intCount];

                        // Scopes are placed by identifier; any value except Test falls into the
                        // FinalReceiver columns 15 to 17, last one winning, but no other scope
                        // overwrites a FinalReceiver scope.
                        switch (scope.InstanceIdentifier) {
                            case "Test":
                                aLine_[12] = scope.Type;
                                aLine_[13] = scope.InstanceIdentifier;
                                aLine_[14] = scope.Identifier;

                                break;
                            case "FinalReceiver":
                                aLine_[15] = scope.Type;
                                aLine_[16] = scope.InstanceIdentifier;
                                aLine_[17] = scope.Identifier;

                                break;
                            default:
                                // Worked example: scopes X, FinalReceiver, Y leave FinalReceiver
                                // in 15 to 17, because Y sees column 16 already set. Scopes X, Y
                                // leave Y. Scopes Y, FinalReceiver also end with FinalReceiver,
                                // since that case writes unconditionally.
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

                // Only the first three systemInfo entries are mapped, as key and value pairs into
                // 26/27, 28/29 and 30/31. With five entries, the fourth and fifth are read but
                // written nowhere. With one entry, columns 28 to 31 stay null.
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
