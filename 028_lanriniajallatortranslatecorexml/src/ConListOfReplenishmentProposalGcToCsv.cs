/*
 * Turns a consignment replenishment-proposal document into a jagged string array that a CSV writer
 * can emit row by row. CreateCSV walks the document three levels deep: each list, then each
 * proposal in it, then each line item in that proposal. For every line item it first calls
 * CreateHeader, which allocates a fresh 431-slot row in the thread-static aLine_ and fills the
 * envelope and message columns 0 to 31. It then calls CreateCSVLine, which writes list-, proposal-
 * and line-item values into fixed columns between 40 and 342 of that same row. The row reference
 * is then appended to the result, so the helpers pass data only through aLine_ and must run in
 * that order.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using lanrinia.jallator.translate.common.department.v1_0;
using CommonGc = lanrinia.jallator.translate.common.department.v1_0.gc.consignment_replenishmentproposal;


/**
 * 部門共通_消化補充提案リスト_GC仕様のXMLを
 * CSVの形式に変換するクラス
 * 
 * <p>
 * 明細1件ごとにヘッダ情報と明細情報を持つCSV1行を作成する。<br />
 * </p>
 * 
 * <p> 変換規則上、Nullの項目は入らないものとし、進行していい。
 * Nullのフィールドは空文字として処理を行う。<br />
 * </p>
 */
namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
    /// <summary>
    /// Converts a consignment replenishment-proposal document into CSV rows, one row per line item.
    /// It uses the same column layout as the purchase variant but the
    /// consignment_replenishmentproposal types. All state lives in one per-thread static buffer, so
    /// calls on different threads do not share it.
    /// </summary>
    public class ConListOfReplenishmentProposalGcToCsv
    {
        /// <summary>
        /// CSV1行分のバッファ
        /// </summary>
        [ThreadStatic]
        private static string[] aLine_;

        /// <summary>
        /// Returns rows in document order: list first, then proposal, then line item. For example,
        /// one list holding two proposals with 3 and 2 line items gives 5 rows, each repeating the
        /// same columns 0 to 31. A document with no line items yields an empty array. A null
        /// collection at any of the three levels makes its foreach throw. An exception from either
        /// helper escapes before the return, so the caller gets no partial rows.
        /// </summary>
        public static string[][] CreateCSV( CommonGc.StandardBusinessDocument pBusinessDocument )
        {

            List<String[]> lCsvLines = new List<String[]>();

            foreach( CommonGc.ListOfReplenishmentProposalType lListOfReplenishmentProposal in pBusinessDocument.message.listOfReplenishmentProposal )
            {

                foreach( CommonGc.ReplenishmentProposalType lReplenishmentProposal in lListOfReplenishmentProposal.replenishmentProposal )
                {

                    // CreateHeader runs again for every line item because it is the step that
                    // allocates the row. CreateCSVLine only writes into whatever aLine_ points to.
                    // Without a CreateHeader call first, it would overwrite the previous row's
                    // array, or hit a null array on the thread's first call.
                    foreach( CommonGc.ReplenishmentProposalLineItemType lReplenishmentProposalLineItem in lReplenishmentProposal.lineItem )
                    {

                        // ヘッダ作成
                        CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );

                        // 明細作成と改行
                        CreateCSVLine(
                            lListOfReplenishmentProposal,
                            lReplenishmentProposal,
                            lReplenishmentProposalLineItem );

                        // The array is stored without copying. This works because the next
                        // CreateHeader replaces aLine_ with a new array rather than clearing this
                        // one. If one array were reused, every stored row would be the same object
                        // and would hold the last item's values.
                        lCsvLines.Add( aLine_ );
                    }
                }
            }
            return lCsvLines.ToArray();
        }

        /// <summary>
        /// Fills the current row from three nesting levels at once, so list and proposal values are
        /// repeated in every row of their line items. Optional groups are null-checked, and their
        /// columns stay null when the group is absent. The groups read without a check throw
        /// NullReferenceException when missing: buyer, seller, the proposal tradeSummary and its
        /// tradeTermInfo, sellerLocation, shipTo, receiver, taxInfo, the line-item tradeSummary,
        /// orderQuantity and proposalQuantity.
        /// </summary>
        private static void CreateCSVLine( CommonGc.ListOfReplenishmentProposalType pListOfReplenishmentProposal,
                                           CommonGc.ReplenishmentProposalType pReplenishmentProposal,
                                           CommonGc.ReplenishmentProposalLineItemType pReplenishmentProposalLineItem )
        {
            // --- 使用バージョン
            if( null != pListOfReplenishmentProposal.contentVersion )
            {
                aLine_[40] = pListOfReplenishmentProposal.contentVersion.version;
            }
            if( null != pListOfReplenishmentProposal.documentStructureVersion )
            {
                aLine_[41] = pListOfReplenishmentProposal.documentStructureVersion.version;
            }
            // 管理情報(拡張情報（固有情報）)
            if( null != pListOfReplenishmentProposal.extensionInformation )
            {
                aLine_[42] = pListOfReplenishmentProposal.extensionInformation.@namespace;
                aLine_[43] = pListOfReplenishmentProposal.extensionInformation.version;
            }


            // --- 取引先
            // Buyer
            aLine_[52] = pListOfReplenishmentProposal.buyer.gln;
            // Column positions come from the fixed row layout, not from assignment order. Buyer
            // gln, name and code land in 52, 53 and 56, while seller gln, name and code land in
            // 44, 45 and 46.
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
            if( pReplenishmentProposal.tradeSummary.shippingProposalDateSpecified )
            {
                // Here the Specified flag decides, not a null check. When the flag is false,
                // column 291 stays null whatever the date field holds. The desired order date just
                // below has no such flag and is always formatted into column 284.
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
                // When displaySpace is absent, columns 72 to 74 and 111 all stay null together.
                aLine_[111] = pReplenishmentProposal.displaySpace.sellingLocationTypeCode;
                aLine_[72] = pReplenishmentProposal.displaySpace.locationCode;
                aLine_[73] = pReplenishmentProposal.displaySpace.locationName;
                aLine_[74] = pReplenishmentProposal.displaySpace.floorName;
            }
            // 運送関連の要素
            if( null != pReplenishmentProposal.logistics )
            {
                aLine_[96] = pReplenishmentProposal.logistics.packagingTypeCode;
            }
            // 納入先情報関連
            aLine_[68] = pReplenishmentProposal.shipTo.gln;
            aLine_[69] = pReplenishmentProposal.shipTo.name;
            aLine_[70] = pReplenishmentProposal.receiver.gln;
            aLine_[71] = pReplenishmentProposal.receiver.name;
            // shipFrom is optional, unlike shipTo and receiver just above. Its code goes far out
            // to column 335, apart from its gln in 51.
            if( null != pReplenishmentProposal.shipFrom) {
                aLine_[51] = pReplenishmentProposal.shipFrom.gln;
                aLine_[335] = pReplenishmentProposal.shipFrom.code;
            }

            // --- 金額情報
            // 消費税設定
            aLine_[251] = pReplenishmentProposal.taxInfo.taxTypeCode;
            aLine_[253] = pReplenishmentProposal.taxInfo.taxRate.ToString();
            // 総合計金額関連
            if( null != pReplenishmentProposal.totalAmount ) {
                // Each total is checked on its own. A missing selling-price total leaves only
                // column 231 null, while 230 and 243 are still filled if present.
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
                // The proposal-level extension goes to column 341 as whatever its ToString
                // returns. The line-item extension uses column 342 further down, so the two never
                // collide.
                aLine_[341] = pReplenishmentProposal.@extension.ToString();
            }

            // --- 明細
            // 明細ID,取引ID
            aLine_[117] = pReplenishmentProposalLineItem.number;
            // The line-item tradeSummary is read without a null check, both here and for
            // tradeBuyerInfo below, so it must be present even when tradeBuyerInfo is not.
            aLine_[136] = pReplenishmentProposalLineItem.tradeSummary.proposalLineNumber;
            aLine_[122] = pReplenishmentProposalLineItem.tradeSummary.purchaseLineNumber;
            aLine_[133] = pReplenishmentProposalLineItem.tradeSummary.shippingLineNumber;

            // 明細 - 取引先商品情報
            if( null != pReplenishmentProposalLineItem.tradeSummary.tradeBuyerInfo ) {
                // When tradeBuyerInfo is null, columns 148, 149 and 178 stay null.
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
                // Net prices are gated on Specified flags, not on null. A flag of false leaves
                // column 187 or 183 null even if the price field holds a number, and a flag of
                // true with a value of 0 writes "0".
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
            // proposalQuantity is converted unconditionally. By contrast, inventoryQuantity below
            // is optional and fills column 281 only when present.
            aLine_[276] = pReplenishmentProposalLineItem.proposalQuantity.quantity.ToString();

            if( null != pReplenishmentProposalLineItem.inventoryQuantity ) {
                aLine_[281] = pReplenishmentProposalLineItem.inventoryQuantity.quantity.ToString();
            }

            // メーカー拡張情報
            if( null != pReplenishmentProposalLineItem.@extension ) {
                aLine_[342] = pReplenishmentProposalLineItem.@extension.ToString();
            }

        }

        /// <summary>
        ///  ヘッダ部分を作成する
        /// </summary>
        /// <param name="pHeader"> ヘッダー設定を行うオブジェクト。CONを取り扱う</param>
        /// <param name="pMessage"> メッセージ情報を定義したオブジェクトを格納</param>
        protected static void CreateHeader( CommonGc.StandardBusinessDocumentHeader pHeader, CommonGc.MessageType pMessage )
        {
            // Allocating here is what starts each row. Any column no later step assigns stays
            // null, not an empty string. Columns 11, 18 to 20 and 32 to 39 are never assigned by
            // either method, and nothing above 342 is written, so those slots are null in every
            // row.
            aLine_ = new string[ 431 ];
            CommonGc.Partner lPartner;
            CommonGc.Scope lScope;

            // When pHeader is null, columns 0 to 17 stay null and only the message columns are
            // filled.
            if( null != pHeader ) {
                aLine_[0] = pHeader.HeaderVersion;

                // Sender
                lPartner = pHeader.Sender[ 0 ];
                // Only element 0 of Sender was taken, and the same holds for Receiver below. An
                // empty array fails on that index and aborts the whole conversion. Authority goes
                // to column 2 and Value to column 1, the reverse of reading order; the Receiver
                // pair uses 4 and 3 the same way.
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
                // The creation time is written to seconds in 24-hour form, with no fraction or
                // offset.
                aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString( "yyyy-MM-dd HH:mm:ss" );
                
                if( null != pHeader.BusinessScope ) {
                    // "Test" scopes go to columns 12 to 14, and every other InstanceIdentifier
                    // goes to 15 to 17. When scopes repeat, the last one overwrites the earlier
                    // ones, but other scopes never overwrite a "FinalReceiver" scope.
                    for( int i = 0; i < pHeader.BusinessScope.Length; i++ ){
                        lScope = pHeader.BusinessScope[ i ];
                        // The switch compares InstanceIdentifier by exact, case-sensitive value. A
                        // null identifier falls through to default.
                        switch( lScope.InstanceIdentifier )
                        {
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
                                // Comparing two strings with != uses string value equality.
                                // Example: with scopes [FinalReceiver, Other], step 0 sets column
                                // 16 to "FinalReceiver" and step 1 is skipped. Reversing the order
                                // to [Other, FinalReceiver] ends the same way, because the
                                // FinalReceiver case overwrites unconditionally.
                                if( "FinalReceiver" != aLine_[16] ) {
                                    aLine_[15] = lScope.Type;
                                    aLine_[16] = lScope.InstanceIdentifier;
                                    aLine_[17] = lScope.Identifier;
                                }
                                break;
                        }
                    }
                }
            }

            /*
             * Entity Identification
             * 
             */
            aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
            // These columns are filled even when pHeader is null. pMessage, its
            // entityIdentification and its messageInfo are read without checks, so any of them
            // being null throws.
            aLine_[22] = pMessage.messageInfo.senderStationAddress;
            aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
            aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
            aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;

            /*
             * システム情報 
             * 
             */
            if( null != pMessage.messageInfo.systemInfo ) {
                // システム情報は先頭から3個までを設定する
                for( int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++ ) {
                    // Entry i maps to key column 26 + 2i and value column 27 + 2i for i from 0 to
                    // 2; for example, i = 1 goes to 28 and 29. Entries from index 3 on are still
                    // iterated but fall to default and are dropped.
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
