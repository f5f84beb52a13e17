/*
 * Turns a purchase return-notification document into CSV rows, each a string array of 431 slots,
 * one row per return line item. CreateCSV walks two levels, the list and then its notifications,
 * down to each line item. For every line item it calls CreateHeader, which allocates a new row in
 * the thread-static aLine_ and fills the header and message columns. It then calls CreateCSVLine,
 * which adds the list, notification and line-item fields to that row. CreateCSVLine depends on
 * that order, since it writes into the row CreateHeader last created; unassigned columns stay
 * null.
 */
using System;
using System.Collections.Generic;
using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_returnnotification;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    /// <summary>
    /// 変換処理の実行クラス
    /// </summary>
    public class PurListOfReturnNotificationGcToCsv
    {
        /// <summary>
        /// Per-thread row buffer; CreateHeader allocates a fresh array per line item, so stored rows
        /// are not overwritten, and each thread keeps its own buffer.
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

            // ListOfPurReturnNotification
            for (int i = 0; i < pBusinessDocument.message.listOfPurReturnNotification.Length; i++)
            {
                // The list, notification and line-item arrays are read without null checks and
                // must exist. An empty array at any level produces no rows for that branch.
                ListOfPurReturnNotificationType aListOfPurReturnNotification = 
                    pBusinessDocument.message.listOfPurReturnNotification[i];

                // PurReturnNotification
                for (int j = 0; j < aListOfPurReturnNotification.purReturnNotification.Length; j++)
                {
                    PurReturnNotificationType aPurReturnNotification = 
                        aListOfPurReturnNotification.purReturnNotification[j];

                    // PurReturnNotificationLineItem
                    // H要素の出力
                    for (int k = 0; k < aPurReturnNotification.lineItem.Length; k++)
                    {
                        // One row per line item: two line items under one notification give two
                        // rows carrying identical header, list and notification columns.
                        PurReturnNotificationLineItemType aPurReturnNotificationLineItem =
                            aPurReturnNotification.lineItem[k];

                        // CSV行の生成
                        CreateHeader(pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);
                        // This must come after CreateHeader, because CreateCSVLine writes into the
                        // row CreateHeader just allocated. On a thread where CreateHeader has not
                        // yet run, aLine_ is null.
                        CreateCSVLine(aListOfPurReturnNotification, aPurReturnNotification, aPurReturnNotificationLineItem);
                        // Listに格納
                        aList.Add(aLine_);
                    }
                }
            }
            // Rows keep the traversal order of the nested loops: list, then notification, then
            // line item.
            return aList.ToArray();
        }

        /// <summary>
        /// CSVの行を生成します。
        /// </summary>
        /// <param name="pListOfPurReturnNotification"></param>
        /// <param name="pPurReturnNotification"></param>
        /// <param name="pPurReturnNotificationLineItem"></param>
        private static void CreateCSVLine(ListOfPurReturnNotificationType pListOfPurReturnNotification,
            PurReturnNotificationType pPurReturnNotification, 
            PurReturnNotificationLineItemType pPurReturnNotificationLineItem)
        {
            // ListOfPurReturnNotification
            if (pListOfPurReturnNotification.contentVersion != null)
            {
                // The version and extension-information blocks are optional; when one is absent,
                // its columns stay null.
                aLine_[40] = pListOfPurReturnNotification.contentVersion.version;
            }
            if (pListOfPurReturnNotification.documentStructureVersion != null)
            {
                aLine_[41] = pListOfPurReturnNotification.documentStructureVersion.version;
            }
            if (pListOfPurReturnNotification.extensionInformation != null)
            {
                aLine_[42] = pListOfPurReturnNotification.extensionInformation.@namespace;
                aLine_[43] = pListOfPurReturnNotification.extensionInformation.version;
            }
            // Buyer and seller must be present because they are read without checks. Each value
            // goes to a fixed layout slot regardless of assignment order, for example the seller
            // name to 45 and the seller code to 46.
            aLine_[52] = pListOfPurReturnNotification.buyer.gln;
            aLine_[56] = pListOfPurReturnNotification.buyer.code;
            aLine_[53] = pListOfPurReturnNotification.buyer.name;
            aLine_[44] = pListOfPurReturnNotification.seller.gln;
            aLine_[46] = pListOfPurReturnNotification.seller.code;
            aLine_[45] = pListOfPurReturnNotification.seller.name;


            // PurReturnNotification
            aLine_[58] = pPurReturnNotification.tradeSummary.ownershipLocation.gln;
            // The notification's tradeSummary, with its ownershipLocation and tradeTermInfo, plus
            // taxInfo, sellerLocation and totalAmount are all dereferenced without checks. A
            // notification missing any of them throws NullReferenceException before its row is
            // added.
            aLine_[124] = pPurReturnNotification.tradeSummary.returnTradeNumber;
            if(pPurReturnNotification.tradeSummary.tradeTermInfo.sellingLocationCode != null)
            {
                aLine_[75] = pPurReturnNotification.tradeSummary.tradeTermInfo.sellingLocationCode;
            }
            aLine_[145] = pPurReturnNotification.tradeSummary.tradeTermInfo.buyerCategoryNumber;
            aLine_[79] = pPurReturnNotification.tradeSummary.tradeTermInfo.buyingClassificationCode;
            // The return date is written as year-month-day with hyphens and no time part.
            aLine_[294] = pPurReturnNotification.tradeSummary.returnDate.ToString("yyyy-MM-dd");
            if(pPurReturnNotification.tradeSummary.returnNote != null)
            {
                // The free-text return note goes to slot 322 only when present.
                aLine_[322] = pPurReturnNotification.tradeSummary.returnNote;
            }
            aLine_[251] = pPurReturnNotification.taxInfo.taxTypeCode;
            // The tax rate is stored as the text ToString produces for it.
            aLine_[253] = pPurReturnNotification.taxInfo.taxRate.ToString();
            aLine_[47] = pPurReturnNotification.sellerLocation.gln;
            if (pPurReturnNotification.sellerLocation.code != null)
            {
                aLine_[50] = pPurReturnNotification.sellerLocation.code;
            }
            // The totals are assigned as they are, without conversion, to slots 237, 229 and 242.
            aLine_[237] = pPurReturnNotification.totalAmount.sellingPriceTotal;
            aLine_[229] = pPurReturnNotification.totalAmount.netPriceTotal;
            aLine_[242] = pPurReturnNotification.totalAmount.taxTotal;
            if (pPurReturnNotification.extension != null)
            {
                // Only two extension slots are used here: 341 for the notification and 342 for the
                // line item.
                aLine_[341] = pPurReturnNotification.extension.ToString();
            }

            // PurReturnNotificationLineItem
            aLine_[117] = pPurReturnNotificationLineItem.number;
            // The line item's tradeSpecifics and tradeSummary are required. tradeBuyerInfo inside
            // the summary is optional, and each of its three fields is written only when non-null.
            aLine_[134] = pPurReturnNotificationLineItem.tradeSpecifics.returnLineNumber;
            aLine_[98] = pPurReturnNotificationLineItem.tradeSpecifics.returnReasonCode;
            if(pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo != null)
            {
                if(pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode != null)
                {
                    aLine_[149] = pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                }
                if(pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode != null)
                {
                    aLine_[178] = pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                }
                if(pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode != null)
                {
                    aLine_[148] = pPurReturnNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
                }
            }
            // costRate is written only when costRateSpecified is true; otherwise slot 330 stays
            // null rather than holding the field's default value.
            if (pPurReturnNotificationLineItem.tradeSummary.costRateSpecified == true)
            {
                aLine_[330] = pPurReturnNotificationLineItem.tradeSummary.costRate.ToString();
            }
            if (pPurReturnNotificationLineItem.tradeSummary.properSaleCode != null)
            {
                aLine_[100] = pPurReturnNotificationLineItem.tradeSummary.properSaleCode;
            }
            // The item identification is optional, and each of its five codes is checked on its
            // own, so a partial identification fills only the slots it has.
            if(pPurReturnNotificationLineItem.tradeItemID != null)
            {
                if(pPurReturnNotificationLineItem.tradeItemID.tradeItemCode != null)
                {
                    aLine_[140] = pPurReturnNotificationLineItem.tradeItemID.tradeItemCode;
                }
                if(pPurReturnNotificationLineItem.tradeItemID.supplierItemCode != null)
                {
                    aLine_[142] = pPurReturnNotificationLineItem.tradeItemID.supplierItemCode;
                }
                if(pPurReturnNotificationLineItem.tradeItemID.supplierItemSubCode != null)
                {
                    aLine_[143] = pPurReturnNotificationLineItem.tradeItemID.supplierItemSubCode;
                }
                if(pPurReturnNotificationLineItem.tradeItemID.brandName != null)
                {
                    aLine_[154] = pPurReturnNotificationLineItem.tradeItemID.brandName;
                }
                if(pPurReturnNotificationLineItem.tradeItemID.brandName_sbcs != null)
                {
                    aLine_[157] = pPurReturnNotificationLineItem.tradeItemID.brandName_sbcs;
                }
            }
            // Color fields go to slots 160, 162 and 163, each only when present.
            if(pPurReturnNotificationLineItem.color != null)
            {
                if(pPurReturnNotificationLineItem.color.makerCode != null)
                {
                    aLine_[160] = pPurReturnNotificationLineItem.color.makerCode;
                }
                if(pPurReturnNotificationLineItem.color.description != null)
                {
                    aLine_[162] = pPurReturnNotificationLineItem.color.description;
                }
                if(pPurReturnNotificationLineItem.color.description_sbcs != null)
                {
                    aLine_[163] = pPurReturnNotificationLineItem.color.description_sbcs;
                }
            }
            // Size follows the same pattern as color, using slots 164, 166 and 167.
            if (pPurReturnNotificationLineItem.size != null)
            {
                if (pPurReturnNotificationLineItem.size.makerCode != null)
                {
                    aLine_[164] = pPurReturnNotificationLineItem.size.makerCode;
                }
                if (pPurReturnNotificationLineItem.size.description != null)
                {
                    aLine_[166] = pPurReturnNotificationLineItem.size.description;
                }
                if (pPurReturnNotificationLineItem.size.description_sbcs != null)
                {
                    aLine_[167] = pPurReturnNotificationLineItem.size.description_sbcs;
                }
            }
            if (pPurReturnNotificationLineItem.buyerPrice != null)
            {
                if (pPurReturnNotificationLineItem.buyerPrice.taxExclusivePrice != null)
                {
                    // Here buyerPrice values are stored as they are, whereas the netPrice values
                    // below are gated by Specified flags and converted with ToString.
                    aLine_[212] = pPurReturnNotificationLineItem.buyerPrice.taxExclusivePrice;
                }
                if (pPurReturnNotificationLineItem.buyerPrice.taxInclusivePrice != null)
                {
                    aLine_[206] = pPurReturnNotificationLineItem.buyerPrice.taxInclusivePrice;
                }
            }
            if (pPurReturnNotificationLineItem.netPrice != null)
            {
                // When a Specified flag is false, the matching column stays null instead of
                // showing the field's default value.
                if (pPurReturnNotificationLineItem.netPrice.taxExclusivePriceSpecified == true)
                {
                    aLine_[187] = pPurReturnNotificationLineItem.netPrice.taxExclusivePrice.ToString();
                }
                if (pPurReturnNotificationLineItem.netPrice.taxInclusivePriceSpecified == true)
                {
                    aLine_[183] = pPurReturnNotificationLineItem.netPrice.taxInclusivePrice.ToString();
                }
            }
            // returnQuantity is required, and its quantity is written through ToString to slot
            // 277.
            aLine_[277] = pPurReturnNotificationLineItem.returnQuantity.quantity.ToString();
            if(pPurReturnNotificationLineItem.extension != null)
            {
                aLine_[342] = pPurReturnNotificationLineItem.extension.ToString();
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

            // A missing header leaves slots 0 to 17 null; the message columns are filled
            // regardless.
            if (pHeader != null)
            {
                // StandardBusinessDocumentHeader
                aLine_[0] = pHeader.HeaderVersion;

                // Only element 0 of Sender and of Receiver is read, so an empty array throws
                // IndexOutOfRangeException. Authority goes to the higher slot and Value to the
                // lower one.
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
                // The creation time is formatted with a 24-hour hour and seconds, separated from
                // the date by a space.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");
                if (pHeader.BusinessScope != null)
                {
                    for (int i = 0; i < pHeader.BusinessScope.Length; i++)
                    {
                        Scope aBusinessScope = pHeader.BusinessScope[i];
                        // Every scope other than the test scope goes to slots 15 to 17, so the
                        // last such scope overwrites earlier ones, but other scopes never
                        // overwrite the final receiver scope.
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
                                // Trace: for scopes Other1, FinalReceiver, Other2, Other1 fills 15
                                // to 17, FinalReceiver overwrites it, and Other2 is skipped
                                // because slot 16 now reads "FinalReceiver".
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
            // pMessage and its messageInfo are used without null checks, so both must be present.
            aLine_[22] = pMessage.messageInfo.senderStationAddress;
            aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
            aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
            aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
            if (pMessage.messageInfo.systemInfo != null)
            {
                for (int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++)
                {
                    SystemInfoType aSystemInfo = pMessage.messageInfo.systemInfo[i];
                    // Only the first three systemInfo entries map to columns, as key/value pairs
                    // at 26-27, 28-29 and 30-31; any fourth or later entry falls to the default
                    // case.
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
                            // Here continue just moves the for loop to the next entry, leaving the
                            // row unchanged.
                            continue;
                    }
                }
            }

        }
    }
}
