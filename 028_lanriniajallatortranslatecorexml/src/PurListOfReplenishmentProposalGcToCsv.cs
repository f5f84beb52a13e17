/*
 * Flattens a purchase replenishment-proposal document into rows of 431 string slots, using the
 * same column layout as the consignment converter but over the purchase_replenishmentproposal
 * types. CreateCSV nests list, proposal and line item loops. For each line item it calls
 * CreateHeader, which creates the row in thread-static aLine_ and fills columns 0 to 31 from the
 * envelope and message. It then calls CreateCSVLine to write the list, proposal and item values
 * into fixed columns from 40 to 342. The row reference is then kept, so the three methods share
 * data only through aLine_ and the two helpers must be called in that order.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0;
using CommonGc = lanrinia.jallator.translate.common.department.v1_0.gc.purchase_replenishmentproposal;

/**
 * 部門共通_発注商品提案リスト_GC仕様のXMLを
 * CSVの形式に変換するクラス
 * 
 * <ul>
 * <p>明細1件ごとにヘッダ情報と明細情報を持つCSV1行を作成する。</p>
 * <p>
 * ヘッダ部分に関してはマッピングテーブル通りに作成を行った。<br />
 * NULLの場合は進行不可とはせずCSVを変換し、csvの該当項目を空白にする。<br />
 * また、ヘッダ情報のSender、Receiverは先頭の1つのみを格納している。<br />
 * </p>
 * <p>
 * BusinessScopeのフィールドはInstanceIdentifierごとに固定配置で代入している。
 * システム情報は先頭から3個までを代入している。
 * </p>
 * </ul>
 */
namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    /// <summary>
    /// Converts a purchase replenishment-proposal document into CSV rows, one row per line item.
    /// Every row repeats the header, message, list and proposal fields, so a document with N line
    /// items gives N rows. All state lives in one per-thread static buffer, so calls on different
    /// threads do not share it.
    /// </summary>
    public class PurListOfReplenishmentProposalGcToCsv{
        /// <summary>
        /// CSV1行分のバッファ
        /// </summary>
        [ThreadStatic]
        private static string[] aLine_;

        /// <summary>
        /// Rows come out in document order, list by list, then proposal by proposal, then line item
        /// by line item. For example, lists holding 1, 0 and 4 line items in total give 5 rows.
        /// With no line items at all the result is an empty array. A null collection at any level
        /// throws from its foreach. Any exception from the helpers leaves the caller with no rows
        /// at all.
        /// </summary>
        public static string[][] CreateCSV( CommonGc.StandardBusinessDocument pBusinessDocument ){

            List<String[]> lCsvLines = new List<String[]>();

            foreach( CommonGc.ListOfReplenishmentProposalType lListOfReplenishmentProposal in pBusinessDocument.message.listOfReplenishmentProposal ){

                foreach( CommonGc.ReplenishmentProposalType lReplenishmentProposal in lListOfReplenishmentProposal.replenishmentProposal ){

                    // The header is rebuilt per line item rather than once per document, because
                    // CreateHeader is where the new row array is created. CreateCSVLine has to
                    // follow it: on its own it would write into the previous row, or into a null
                    // array on the thread's first call.
                    foreach( CommonGc.ReplenishmentProposalLineItemType lReplenishmentProposalLineItem in lReplenishmentProposal.lineItem ){

                        //ヘッダ作成
                        CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message);

                        //明細作成と改行
                        CreateCSVLine( 
                            lListOfReplenishmentProposal, 
                            lReplenishmentProposal, 
                            lReplenishmentProposalLineItem );

                        // Only the reference is kept. This is safe because the next CreateHeader
                        // assigns aLine_ a new array instead of clearing this one. If one array
                        // were reused, every entry in the list would be the same array holding the
                        // final item's values.
                        lCsvLines.Add( aLine_ );
                    }
                }
            }
            return lCsvLines.ToArray();
        }

        /// <summary>
        /// Writes values from the list, the proposal and the line item into the current row, so
        /// list and proposal values appear again in each of their items' rows. Null-checked groups
        /// leave their columns null when absent. The unchecked groups throw NullReferenceException
        /// if missing: buyer, seller, both tradeSummary objects, tradeTermInfo, sellerLocation,
        /// shipTo, receiver, taxInfo, orderQuantity and proposalQuantity.
        /// </summary>
        private static void CreateCSVLine( CommonGc.ListOfReplenishmentProposalType pListOfReplenishmentProposal, 
                                           CommonGc.ReplenishmentProposalType pReplenishmentProposal, 
                                           CommonGc.ReplenishmentProposalLineItemType pReplenishmentProposalLineItem ) {
            // --- 使用バージョン
            if( null != pListOfReplenishmentProposal.contentVersion ){
                aLine_[40] = pListOfReplenishmentProposal.contentVersion.version;
            }
            if( null != pListOfReplenishmentProposal.documentStructureVersion ){
                aLine_[41] = pListOfReplenishmentProposal.documentStructureVersion.version;
            }
            // 管理情報(拡張情報（固有情報）)
            if( null != pListOfReplenishmentProposal.extensionInformation ){
                aLine_[42] = pListOfReplenishmentProposal.extensionInformation.@namespace;
                aLine_[43] = pListOfReplenishmentProposal.extensionInformation.version;
            }

            // --- 取引先 
            // Buyer
            aLine_[52] = pListOfReplenishmentProposal.buyer.gln;
            // Positions follow the fixed layout rather than field order. Buyer gln, name and code
            // go to 52, 53 and 56, and seller gln, name and code go to 44, 45 and 46.
            aLine_[56] = pListOfReplenishmentProposal.buyer.code;
            aLine_[53] = pListOfReplenishmentProposal.buyer.name;

            // Seller
            aLine_[44] = pListOfReplenishmentProposal.seller.gln;
            aLine_[46] = pListOfReplenishmentProposal.seller.code;
            aLine_[45] = pListOfReplenishmentProposal.seller.name;

            // --- 取引情報 
            // TradeSummaryType
            aLine_[128] = pReplenishmentProposal.tradeSummary.proposalTradeNumber;
            aLine_[129] = pReplenishmentProposal.tradeSummary.aggregationOrderNumber;
            aLine_[132] = pReplenishmentProposal.tradeSummary.purchaseTradeNumber;
            aLine_[123] = pReplenishmentProposal.tradeSummary.shippingTradeNumber;
            // TradeTermInfoType
            aLine_[75] = pReplenishmentProposal.tradeSummary.tradeTermInfo.sellingLocationCode;
            aLine_[145] = pReplenishmentProposal.tradeSummary.tradeTermInfo.buyerCategoryNumber;
            aLine_[79] = pReplenishmentProposal.tradeSummary.tradeTermInfo.buyingClassificationCode;
            aLine_[80] = pReplenishmentProposal.tradeSummary.tradeTermInfo.buyingClassificationName;
            // シッピング配置提案日 
            if( pReplenishmentProposal.tradeSummary.shippingProposalDateSpecified ) {
                // The Specified flag, not a null check, gates column 291, which stays null when
                // the flag is false. The desired order date on the next line has no flag and
                // always fills column 284.
                aLine_[291] = pReplenishmentProposal.tradeSummary.shippingProposalDate.ToString( "yyyy-MM-dd" );
            }
            // 要望発注日
            aLine_[284] = pReplenishmentProposal.tradeSummary.desiredOrderDate.ToString( "yyyy-MM-dd" );
            aLine_[109] = pReplenishmentProposal.tradeSummary.orderPatternCode;
            aLine_[339] = pReplenishmentProposal.tradeSummary.proposalTradeNote;

            // --- 納品関連
            // セラー関連 
            aLine_[47] = pReplenishmentProposal.sellerLocation.gln;
            aLine_[50] = pReplenishmentProposal.sellerLocation.code;
            // 売場関連
            if( null != pReplenishmentProposal.displaySpace ) {
                // An absent displaySpace leaves columns 72, 73, 74 and 111 null as a group.
                aLine_[111] = pReplenishmentProposal.displaySpace.sellingLocationTypeCode;
                aLine_[72] = pReplenishmentProposal.displaySpace.locationCode;
                aLine_[73] = pReplenishmentProposal.displaySpace.locationName;
                aLine_[74] = pReplenishmentProposal.displaySpace.floorName;
            }
            // 運送関連の要素
            if( null != pReplenishmentProposal.logistics ) {
                aLine_[96] = pReplenishmentProposal.logistics.packagingTypeCode;
            }
            // 納入先情報関連
            aLine_[68] = pReplenishmentProposal.shipTo.gln;
            aLine_[69] = pReplenishmentProposal.shipTo.name;
            aLine_[70] = pReplenishmentProposal.receiver.gln;
            aLine_[71] = pReplenishmentProposal.receiver.name;
            // Unlike shipTo and receiver, shipFrom may be absent. Its code is placed at column
            // 335, well away from its gln at 51.
            if( null != pReplenishmentProposal.shipFrom ) {
                aLine_[51] = pReplenishmentProposal.shipFrom.gln;
                aLine_[335] = pReplenishmentProposal.shipFrom.code;
            }

            // --- 金額情報
            // 消費税設定
            aLine_[251] = pReplenishmentProposal.taxInfo.taxTypeCode;
            aLine_[253] = pReplenishmentProposal.taxInfo.taxRate.ToString();
            // 総合計金額関連
            if( null != pReplenishmentProposal.totalAmount ) {
                // The three totals are independent. Any one missing leaves just its own column
                // (231, 230 or 243) null, and the rest are still written.
                if( null != pReplenishmentProposal.totalAmount.sellingPriceTotal ) {
                    aLine_[231] = pReplenishmentProposal.totalAmount.sellingPriceTotal.ToString();
                }
                if( null != pReplenishmentProposal.totalAmount.netPriceTotal ) {
                    aLine_[230] = pReplenishmentProposal.totalAmount.netPriceTotal.ToString();
                }
                if( null != pReplenishmentProposal.totalAmount.taxTotal ) {
                    aLine_[243] = pReplenishmentProposal.totalAmount.taxTotal.ToString();
                }
            }
            // 明細数量関連
            if( null != pReplenishmentProposal.totalQuantity ) {
                aLine_[258] = pReplenishmentProposal.totalQuantity.itemTotal.ToString();
            }
            // メーカー拡張情報
            if( null != pReplenishmentProposal.@extension ) {
                aLine_[341] = pReplenishmentProposal.@extension.ToString();
            }

            // --- 明細
            // 明細ID,取引ID
            aLine_[117] = pReplenishmentProposalLineItem.number;
            // The line-item tradeSummary has no null check here or before tradeBuyerInfo below, so
            // it is required even when tradeBuyerInfo is omitted.
            aLine_[136] = pReplenishmentProposalLineItem.tradeSummary.proposalLineNumber;
            aLine_[122] = pReplenishmentProposalLineItem.tradeSummary.purchaseLineNumber;
            aLine_[133] = pReplenishmentProposalLineItem.tradeSummary.shippingLineNumber;

            // 明細 - 取引先商品情報
            if( null != pReplenishmentProposalLineItem.tradeSummary.tradeBuyerInfo ) {
                // A missing tradeBuyerInfo leaves columns 148, 149 and 178 null.
                aLine_[149] = pReplenishmentProposalLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                aLine_[178] = pReplenishmentProposalLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                aLine_[148] = pReplenishmentProposalLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
            }

            // 商品識別
            if( null != pReplenishmentProposalLineItem.tradeItemID ) {
                aLine_[140] = pReplenishmentProposalLineItem.tradeItemID.tradeItemCode;
                aLine_[142] = pReplenishmentProposalLineItem.tradeItemID.supplierItemCode;
                aLine_[143] = pReplenishmentProposalLineItem.tradeItemID.supplierItemSubCode;
                aLine_[154] = pReplenishmentProposalLineItem.tradeItemID.brandName;
                aLine_[157] = pReplenishmentProposalLineItem.tradeItemID.brandName_sbcs;
            }

            // 色
            if( null != pReplenishmentProposalLineItem.color ) {
                aLine_[161] = pReplenishmentProposalLineItem.color.standardCode;
                aLine_[160] = pReplenishmentProposalLineItem.color.makerCode;
                aLine_[162] = pReplenishmentProposalLineItem.color.description;
                aLine_[163] = pReplenishmentProposalLineItem.color.description_sbcs;
            }

            // サイズ
            if( null != pReplenishmentProposalLineItem.size ) {
                aLine_[165] = pReplenishmentProposalLineItem.size.standardCode;
                aLine_[164] = pReplenishmentProposalLineItem.size.makerCode;
                aLine_[166] = pReplenishmentProposalLineItem.size.description;
                aLine_[167] = pReplenishmentProposalLineItem.size.description_sbcs;
            }

            // 販売価格
            if( null != pReplenishmentProposalLineItem.buyerPrice ) {
                if( null != pReplenishmentProposalLineItem.buyerPrice.taxExclusivePrice ) {
                    aLine_[212] = pReplenishmentProposalLineItem.buyerPrice.taxExclusivePrice.ToString();
                }
                if( null != pReplenishmentProposalLineItem.buyerPrice.taxInclusivePrice ) {
                    aLine_[206] = pReplenishmentProposalLineItem.buyerPrice.taxInclusivePrice.ToString();
                }
            }

            // 仕切価格
            if( null != pReplenishmentProposalLineItem.netPrice ) {
                // Net prices depend on Specified flags. A false flag keeps column 187 or 183 null
                // regardless of the stored number, while a true flag with 0 writes "0".
                if( pReplenishmentProposalLineItem.netPrice.taxExclusivePriceSpecified ) {
                    aLine_[187] = pReplenishmentProposalLineItem.netPrice.taxExclusivePrice.ToString();
                }
                if( pReplenishmentProposalLineItem.netPrice.taxInclusivePriceSpecified ) {
                    aLine_[183] = pReplenishmentProposalLineItem.netPrice.taxInclusivePrice.ToString();
                }
            }

            // 数量
            aLine_[255] = pReplenishmentProposalLineItem.orderQuantity.unitMultiple;
            aLine_[256] = pReplenishmentProposalLineItem.orderQuantity.insertionQuantity;
            // proposalQuantity is required and is always converted. inventoryQuantity on the next
            // line is optional and only then fills column 281.
            aLine_[276] = pReplenishmentProposalLineItem.proposalQuantity.quantity.ToString();
            if( null != pReplenishmentProposalLineItem.inventoryQuantity ) {
                aLine_[281] = pReplenishmentProposalLineItem.inventoryQuantity.quantity.ToString();
            }

            // メーカー拡張情報
            if( null != pReplenishmentProposalLineItem.@extension ) {
                // The line-level extension goes to column 342 as its ToString result, next to the
                // proposal-level one in 341.
                aLine_[342] = pReplenishmentProposalLineItem.@extension.ToString();
            }
        }

        /// <summary>
        ///  ヘッダ部分を作成する
        /// </summary>
        /// <param name="pHeader"> ヘッダー設定を行うオブジェクト。GC仕様を取り扱う</param>
        /// <param name="pMessage"> メッセージ情報を定義したオブジェクトを格納</param>
        protected static void CreateHeader( CommonGc.StandardBusinessDocumentHeader pHeader, CommonGc.MessageType pMessage ){
            // Each row starts here as a new array. Unassigned columns stay null rather than empty.
            // Columns 11, 18 to 20 and 32 to 39 are never written by either method, and neither is
            // anything beyond 342.
            aLine_ = new string[ 431 ];
            CommonGc.Partner lPartner;
            CommonGc.Scope lScope;

            // A null pHeader leaves columns 0 to 17 null, while the message columns below are
            // still filled.
            if( null != pHeader ) {
                aLine_[0] = pHeader.HeaderVersion;
                // Sender
                lPartner = pHeader.Sender[ 0 ];
                // Only element 0 of Sender was read, and likewise for Receiver. An empty array
                // fails on that index and stops the conversion. Authority goes to column 2 and
                // Value to column 1; the Receiver pair uses 4 and 3 in the same reversed order.
                aLine_[2] = lPartner.Identifier.Authority;
                aLine_[1] = lPartner.Identifier.Value;
                
                // Receiver
                lPartner = pHeader.Receiver[ 0 ];
                aLine_[4] = lPartner.Identifier.Authority;
                aLine_[3] = lPartner.Identifier.Value;
                /*
                 * Document Identification
                 */ 
                aLine_[5] = pHeader.DocumentIdentification.Standard;
                aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
                aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
                aLine_[8] = pHeader.DocumentIdentification.Type;
                aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
                // The creation time keeps 24-hour time to the second, with no fraction or time
                // zone.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString( "yyyy-MM-dd HH:mm:ss" );

                if( null != pHeader.BusinessScope ) {

                    // Scopes are matched on InstanceIdentifier. "Test" goes to columns 12 to 14,
                    // and every other value shares columns 15 to 17. When several scopes map to
                    // the same slot, the last one in the array wins, but no other value
                    // overwrites "FinalReceiver".
                    for( int i = 0; i < pHeader.BusinessScope.Length; i++ ) {
                        lScope = pHeader.BusinessScope[ i ];
                        // The match is exact and case-sensitive on value. A null
                        // InstanceIdentifier goes to default.
                        switch( lScope.InstanceIdentifier ) {
                            case "Test":
                                aLine_[12] = lScope.Type;
                                aLine_[13] = lScope.InstanceIdentifier;
                                aLine_[14] = lScope.Identifier;
                                break;
                            
                            case "FinalReceiver":
                                aLine_[15] = lScope.Type;
                                aLine_[16] = lScope.InstanceIdentifier;
                                aLine_[17] = lScope.Identifier;
                                break;
                            
                            default:
                                // This != is string value equality. Example: for scopes [Other,
                                // FinalReceiver], step 0 fills 15 to 17 with Other and step 1
                                // replaces them with FinalReceiver. For [FinalReceiver, Other],
                                // step 1 sees "FinalReceiver" in column 16 and skips.
                                if( aLine_[16] != "FinalReceiver" ) {
                                    aLine_[15] = lScope.Type;
                                    aLine_[16] = lScope.InstanceIdentifier;
                                    aLine_[17] = lScope.Identifier;
                                }
                                break;
                        }
                    }
                }
            }

            // message  ※本来はstandard_business_document_headerにないがアルゴリズムの都合ここに設定する
            /*
             *  Entity Identification
             * 
             */
            aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
            // pMessage, entityIdentification and messageInfo are dereferenced without checks, so a
            // missing one throws even when pHeader was null.
            aLine_[22] = pMessage.messageInfo.senderStationAddress;
            aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
            aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
            aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;

            /*
             * システム情報（本来はDocument_Identificationにシステムインフォがない。）
             * 
             */
            if( null != pMessage.messageInfo.systemInfo ) {
                // システム情報は先頭から3個までを設定する
                for( int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++ ) {
                    // Entry i fills key column 26 + 2i and value column 27 + 2i for i from 0 to 2;
                    // for example, i = 2 goes to 30 and 31. Later entries reach default and are
                    // ignored.
                    CommonGc.SystemInfoType piMessage = pMessage.messageInfo.systemInfo[ i ];
                    switch( i ) {
                        case 0:
                            aLine_[26] = piMessage.key;
                            aLine_[27] = piMessage.value;
                            break;
                        case 1:
                            aLine_[28] = piMessage.key;
                            aLine_[29] = piMessage.value;
                            break;

                        case 2:
                            aLine_[30] = piMessage.key;
                            aLine_[31] = piMessage.value;
                            break;

                        default:
                            break;
                    }
                }
            }
        }
    }
}
