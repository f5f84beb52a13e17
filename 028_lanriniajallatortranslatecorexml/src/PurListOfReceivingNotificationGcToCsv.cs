/*
 * Flattens a receiving-notification business document into CSV rows, each a string array of 431
 * slots, one row per line item. CreateCSV walks the list, receiving, notification and line-item
 * arrays in nested order. For each line item it first calls CreateHeader, which allocates a new
 * row in the thread-static aLine_ and fills the header and message columns. It then calls
 * CreateCSVLine, which writes the fields of the four enclosing levels into that same row. The call
 * order matters, because CreateCSVLine has no row of its own and writes into whatever CreateHeader
 * last allocated; columns never assigned stay null.
 */
using System;
using System.Collections.Generic;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_receivingnotification;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    /// <summary>
    /// 変換処理の実行クラス
    /// </summary>
    public class PurListOfReceivingNotificationGcToCsv
    {
        /// <summary>
        /// Row buffer shared across calls; CreateHeader replaces it with a new array for every line
        /// item, so a row added to the list is never written again; each thread has its own buffer.
        /// </summary>
        [ThreadStatic]
        private static string[] aLine_;
        
        /// <summary>
        /// CSV変換の実行を行います。
        /// </summary>
        /// <param name="pBusinessDocument">標準XMLのオブジェクト</param>
        /// <returns>CSVデータ(string型配列の配列)</returns>
        public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
        {
            // 行(string型配列)をList(string型配列)に格納する
            List<string[]> aList = new List<string[]>();

            // ListOfReceivingNotification
            for (int i = 0; i < pBusinessDocument.message.listOfReceivingNotification.Length; i++)
            {
                // The arrays at each nesting level are read without null checks, so each must be
                // present. An empty array simply yields no rows for that branch, and a document
                // with no line items returns an empty array.
                ListOfReceivingNotificationType aListOfReceivingNotification = pBusinessDocument.message.listOfReceivingNotification[i];

                // Receiving
                for (int j = 0; j < aListOfReceivingNotification.receiving.Length; j++)
                {
                    ReceivingType aReceiving = aListOfReceivingNotification.receiving[j];

                    // ReceivingNotification
                    for (int k = 0; k < aReceiving.receivingNotification.Length; k++)
                    {
                        ReceivingNotificationType aReceivingNotification = 
                            aReceiving.receivingNotification[k];

                        // ReceivingNotificationLineItem
						// H要素の出力
						for (int l = 0; l < aReceivingNotification.lineItem.Length; l++)
						{
							// Each line item becomes exactly one row. For example, a notification
							// with three line items produces three rows that repeat the same
							// header, list, receiving and notification columns.
							ReceivingNotificationLineItemType aReceivingNotificationLineItem =
								aReceivingNotification.lineItem[l];

							// CSV行の生成
							CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
							// This must follow CreateHeader, because it writes into the row that
							// call just allocated; before the first CreateHeader on a thread,
							// aLine_ is null.
							CreateCSVLine(aListOfReceivingNotification, aReceiving, aReceivingNotification, aReceivingNotificationLineItem);
							// Listに格納
							aList.Add(aLine_);
						}
                    }
                }
            }
            // Rows come back in the order the nested loops visit them: outer list first, then
            // receiving, notification and line item.
            return aList.ToArray();
        }

        /// <summary>
        /// CSVの行を生成します。
        /// </summary>
        /// <param name="pListOfReceivingNotification"></param>
        /// <param name="pReceiving"></param>
        /// <param name="pReceivingNotification"></param>
        /// <param name="pReceivingNotificationLineItem"></param>
        private static void CreateCSVLine(ListOfReceivingNotificationType pListOfReceivingNotification, ReceivingType pReceiving,
            ReceivingNotificationType pReceivingNotification, ReceivingNotificationLineItemType pReceivingNotificationLineItem)
        {
            // ListOfReceivingNotification
            if(pListOfReceivingNotification.contentVersion != null)
            {
                // Optional blocks are guarded by null checks, and when one is absent its columns
                // stay null in the freshly allocated row.
                aLine_[40] = pListOfReceivingNotification.contentVersion.version;
            }
            if(pListOfReceivingNotification.documentStructureVersion != null)
            {
                aLine_[41] = pListOfReceivingNotification.documentStructureVersion.version;
            }
            if(pListOfReceivingNotification.extensionInformation != null)
            {
                aLine_[42] = pListOfReceivingNotification.extensionInformation.@namespace;
                aLine_[43] = pListOfReceivingNotification.extensionInformation.version;
            }
            // Buyer and seller are dereferenced without checks, so the document must carry both.
            // Assignment order does not follow column order: each value goes to a fixed slot of
            // the layout, for example the buyer code to 56 and the buyer name to 53.
            aLine_[52] = pListOfReceivingNotification.buyer.gln;
            aLine_[56] = pListOfReceivingNotification.buyer.code;
            aLine_[53] = pListOfReceivingNotification.buyer.name;
            aLine_[44] = pListOfReceivingNotification.seller.gln;
            aLine_[46] = pListOfReceivingNotification.seller.code;
            aLine_[45] = pListOfReceivingNotification.seller.name;

            
            // Receiving
            aLine_[68] = pReceiving.shipTo.gln;
            // shipTo, receiver, tradeSummary and deliverySchedule on the receiving are likewise
            // read unchecked and must be present, unlike sellerLocation and extension below.
            aLine_[69] = pReceiving.shipTo.name;
            aLine_[70] = pReceiving.receiver.gln;
            aLine_[71] = pReceiving.receiver.name;
            aLine_[75] = pReceiving.tradeSummary.sellingLocationCode;
            aLine_[145] = pReceiving.tradeSummary.buyerCategoryNumber;
            // The delivery check date is written as a four-digit year, two-digit month and
            // two-digit day joined by hyphens, with no time part.
            aLine_[288] = pReceiving.deliverySchedule.deliveryCheckDate.ToString("yyyy-MM-dd");
            if(pReceiving.sellerLocation != null)
            {
                aLine_[47] = pReceiving.sellerLocation.gln;
                aLine_[50] = pReceiving.sellerLocation.code;
            }
            if(pReceiving.extension != null)
            {
                // Extensions are stored as the text their ToString returns. The receiving,
                // notification and line-item levels use separate slots 341, 342 and 343, so they
                // never overwrite one another.
                aLine_[341] = pReceiving.extension.ToString();
            }

            // ReceivingNotification
            if(pReceivingNotification.tradeSummary != null)
            {
                // The notification's trade numbers are written only when its tradeSummary exists.
                // Slot numbers follow the CSV layout, not the order of the fields here: the order
                // number goes to 130 and the shipping number to 123.
                aLine_[130] = pReceivingNotification.tradeSummary.orderTradeNumber;
                aLine_[132] = pReceivingNotification.tradeSummary.purchaseTradeNumber;
                aLine_[123] = pReceivingNotification.tradeSummary.shippingTradeNumber;
            }
            if(pReceivingNotification.extension != null)
            {
                aLine_[342] = pReceivingNotification.extension.ToString();
            }

            // ReceivingNotificationLineItem
            aLine_[117] = pReceivingNotificationLineItem.number;
            // The line-item trade summary is optional. tradeBuyerInfo inside it has its own check,
            // so a summary without buyer info still fills slots 137, 122, 133 and 79.
            if(pReceivingNotificationLineItem.tradeSummary != null)
            {
                aLine_[137] = pReceivingNotificationLineItem.tradeSummary.orderLineNumber;
                aLine_[122] = pReceivingNotificationLineItem.tradeSummary.purchaseLineNumber;
                aLine_[133] = pReceivingNotificationLineItem.tradeSummary.shippingLineNumber;
                if(pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo != null)
                {
                    aLine_[149] = pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                    aLine_[178] = pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                    aLine_[148] = pReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
                }
                aLine_[79] = pReceivingNotificationLineItem.tradeSummary.buyingClassificationCode;
            }
            if(pReceivingNotificationLineItem.tradeItemID != null)
            {
                aLine_[140] = pReceivingNotificationLineItem.tradeItemID.tradeItemCode;
                aLine_[142] = pReceivingNotificationLineItem.tradeItemID.supplierItemCode;
                aLine_[143] = pReceivingNotificationLineItem.tradeItemID.supplierItemSubCode;
                aLine_[154] = pReceivingNotificationLineItem.tradeItemID.brandName;
                aLine_[157] = pReceivingNotificationLineItem.tradeItemID.brandName_sbcs;
            }
            if (pReceivingNotificationLineItem.buyerPrice != null)
            {
                // buyerPrice values are checked for null directly, while netPrice below uses
                // Specified flags instead.
                if (pReceivingNotificationLineItem.buyerPrice.taxExclusivePrice != null)
                {
                    aLine_[212] = pReceivingNotificationLineItem.buyerPrice.taxExclusivePrice.ToString();
                }
                if (pReceivingNotificationLineItem.buyerPrice.taxInclusivePrice != null)
                {
                    aLine_[206] = pReceivingNotificationLineItem.buyerPrice.taxInclusivePrice.ToString();
                }
            }
            if (pReceivingNotificationLineItem.netPrice != null)
            {
                // A value is written only when its Specified flag is true; otherwise the column
                // stays null rather than holding the field's default value.
                if (pReceivingNotificationLineItem.netPrice.taxExclusivePriceSpecified == true)
                {
                    aLine_[187] = pReceivingNotificationLineItem.netPrice.taxExclusivePrice.ToString();
                }
                if (pReceivingNotificationLineItem.netPrice.taxInclusivePriceSpecified == true)
                {
                    aLine_[183] = pReceivingNotificationLineItem.netPrice.taxInclusivePrice.ToString();
                }
            }
            if (pReceivingNotificationLineItem.orderQuantity != null)
            {
                // Order and shipping quantities are each optional and land in slots 259 and 270;
                // their numeric value is written through ToString.
                aLine_[259] = pReceivingNotificationLineItem.orderQuantity.quantity.ToString();
            }
            if (pReceivingNotificationLineItem.shippingQuantity != null)
            {
                aLine_[270] = pReceivingNotificationLineItem.shippingQuantity.quantity.ToString();
            }
            if (pReceivingNotificationLineItem.receiptQuantity != null)
            {
                // Inspection and accepted quantities are gated independently, so a receipt
                // quantity may fill slot 271, slot 272, both or neither.
                if (pReceivingNotificationLineItem.receiptQuantity.inspectionQuantitySpecified == true)
                {
                aLine_[271] = pReceivingNotificationLineItem.receiptQuantity.inspectionQuantity.ToString();
                }
                if (pReceivingNotificationLineItem.receiptQuantity.acceptedQuantitySpecified == true)
                {
                    aLine_[272] = pReceivingNotificationLineItem.receiptQuantity.acceptedQuantity.ToString();
                }
            }
            if(pReceivingNotificationLineItem.extension != null)
            {
                aLine_[343] = pReceivingNotificationLineItem.extension.ToString();
            }
        }

        /// <summary>
        /// ヘッダ情報をCSVの行に書き込みます。
        /// </summary>
        /// <param name="pHeader">標準XMLのStandardBusinessDocumentHeaderのオブジェクト</param>
        /// <param name="pMessage">標準XMLのMessageTypeのオブジェクト</param>
        protected static void CreateHeader(StandardBusinessDocumentHeader pHeader, MessageType pMessage)
        {
            // CSVを格納する配列を生成
            aLine_ = new string[431];

            // Without a header, slots 0 to 17 stay null, but the message columns below are still
            // filled.
            if (pHeader != null)
            {
                // StandardBusinessDocumentHeader
                aLine_[0] = pHeader.HeaderVersion;

                // Only the first sender and the first receiver are used, and an empty Sender or
                // Receiver array throws IndexOutOfRangeException. Note that Authority goes to the
                // higher slot and Value to the lower one.
                Partner aSender = pHeader.Sender[0];
                aLine_[2] = aSender.Identifier.Authority;
                aLine_[1] = aSender.Identifier.Value;

                Partner aReceiver = pHeader.Receiver[0];
                aLine_[4] = aReceiver.Identifier.Authority;
                aLine_[3] = aReceiver.Identifier.Value;

                aLine_[5] = pHeader.DocumentIdentification.Standard;
                aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
                aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
                aLine_[8] = pHeader.DocumentIdentification.Type;
                aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
                // The creation time uses the 24-hour clock and keeps seconds, while the dates
                // elsewhere in the row carry no time.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");
                if(pHeader.BusinessScope != null)
                {
                    for(int i = 0; i < pHeader.BusinessScope.Length; i++)
                    {
                        Scope aBusinessScope = pHeader.BusinessScope[i];
                        // Scope entries are routed by InstanceIdentifier; every scope other than
                        // the test scope lands in slots 15 to 17, so when several do, the last one
                        // wins, but none overwrites the final receiver scope.
                        switch (aBusinessScope.InstanceIdentifier)
                        {
                            case "Test":
                                aLine_[12] = aBusinessScope.Type;
                                aLine_[13] = aBusinessScope.InstanceIdentifier;
                                aLine_[14] = aBusinessScope.Identifier;
                                break;
                            case "FinalReceiver":
                                aLine_[15] = aBusinessScope.Type;
                                aLine_[16] = aBusinessScope.InstanceIdentifier;
                                aLine_[17] = aBusinessScope.Identifier;
                                break;
                            default:
                                // Example: for scopes in the order Test, FinalReceiver, Other,
                                // Test fills 12 to 14 and FinalReceiver fills 15 to 17. Other is
                                // then skipped because slot 16 already holds "FinalReceiver". In
                                // the order Other, FinalReceiver, the later entry simply
                                // overwrites the earlier one.
                                if (aLine_[16] != "FinalReceiver")
                                {
                                    aLine_[15] = aBusinessScope.Type;
                                    aLine_[16] = aBusinessScope.InstanceIdentifier;
                                    aLine_[17] = aBusinessScope.Identifier;
                                }
                                break;
                        }
                    }
                }
        
            }

            // MessageType
            aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
            // Unlike the header, the message is not null-checked, so pMessage, its
            // entityIdentification and its messageInfo must all be present.
            aLine_[22] = pMessage.messageInfo.senderStationAddress;
            aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
            aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
            aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
            if(pMessage.messageInfo.systemInfo != null)
            {
                for (int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++)
                {
                    SystemInfoType aSystemInfo = pMessage.messageInfo.systemInfo[i];
                    // Only the first three systemInfo entries get columns, as key/value pairs at
                    // 26-27, 28-29 and 30-31. With five entries, the fourth and fifth reach the
                    // default case and are dropped.
                    switch (i)
                    {
                        case 0:
                            aLine_[26] = aSystemInfo.key;
                            aLine_[27] = aSystemInfo.value;
                            break;
                        case 1:
                            aLine_[28] = aSystemInfo.key;
                            aLine_[29] = aSystemInfo.value;
                            break;
                        case 2:
                            aLine_[30] = aSystemInfo.key;
                            aLine_[31] = aSystemInfo.value;
                            break;
                        default:
                            // Inside the switch, continue only advances the for loop, so later
                            // entries are skipped one by one without touching the row.
                            continue;
                    }
                }
            }
            
        }
    }
}
