/*
 * Flattens a department-store purchase record business document into CSV rows: one 431-column
 * string array per record line item, each repeating the values of every enclosing level. CreateCSV
 * walks five nested arrays (list, appropriation section, purchase record, trade line item, line
 * item). For each line item it calls CreateHeader, which allocates a new row in the per-thread
 * aLine_ field and fills the document-header and message columns 0 to 31. It then calls
 * CreateCSVLine, which adds the columns from the five levels. Only aLine_ links the two calls, so
 * their order per row matters, and columns no source value reaches stay null.
 */
namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
   /// <summary>
   /// Columns 341 to 344 hold extension text, assigned per level: 341 for the section, 342 for the
   /// record, 343 for the trade line item and 344 for the line item. The payment converter maps 341
   /// to 343 to its own, different levels.
   /// </summary>
   public class DpsListOfPurchaseRecordGcToCsv
   {
      /// <summary>
      /// Row being filled by the current CreateHeader/CreateCSVLine pair. It is per-thread static
      /// state, so calls to CreateCSV on different threads each fill their own rows.
      /// </summary>
      [System.ThreadStatic]
      static string[] aLine_ ;

      /// <summary>
      /// Rows come out in document order, grouped by list, section, record and trade line item. The
      /// row count is the total number of line items. For example, one section with two records
      /// whose trade line items hold 2 and 3 line items gives 5 rows. An empty array at any level
      /// adds no rows, and the message and every nested array must be non-null, since Length is
      /// read directly.
      /// </summary>
      public static string[][]   CreateCSV( common.department.v1_0.gc.departmentstore_purchaserecord.StandardBusinessDocument pBusinessDocument )
      {
         System.Collections.Generic.List<string[]> lReturn = new System.Collections.Generic.List<string[]>();

         for( int lNum1 = 0 ; lNum1 < pBusinessDocument.message.listOfPurchaseRecord.Length ; lNum1 ++ )
         {
            common.department.v1_0.gc.departmentstore_purchaserecord.ListOfPurchaseRecordType lConvertData
                  = pBusinessDocument.message.listOfPurchaseRecord[lNum1];
            for( int lNum2 = 0 ; lNum2 < lConvertData.appropriationSection.Length ; lNum2 ++ )
            { 
               common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordAppropriationSectionType 
                  lConvertData2 = lConvertData.appropriationSection[lNum2];
               for( int lNum3 = 0 ; lNum3 < lConvertData2.purchaseRecord.Length ; lNum3 ++ )
               { 
                  common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordType
                     lConvertData3 = lConvertData2.purchaseRecord[lNum3];
                  for( int lNum4 = 0 ; lNum4 < lConvertData3.tradeLineItem.Length ; lNum4 ++ )
                  {
                     common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordTradeLineItemType lConvertData4
                         = lConvertData3.tradeLineItem[lNum4];
                     for( int lNum5 = 0 ; lNum5 < lConvertData4.lineItem.Length ; lNum5 ++ )
                     {
                        common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordLineItemType lConvertData5
                            = lConvertData4.lineItem[lNum5];
                        // The header and message are re-read for every line item. That repetition
                        // gives each row its own array, which lReturn.Add below stores by
                        // reference.
                        CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );
                        CreateCSVLine( lConvertData, lConvertData2, lConvertData3, lConvertData4, lConvertData5);
                        lReturn.Add( aLine_ );
                     }
                  }
               }
            }
         }
         return lReturn.ToArray();
      }

      /// <summary>
      /// Fills the columns for the five levels into the row CreateHeader just allocated. Blocks
      /// behind a null or Specified check leave their columns null when absent. The unguarded
      /// objects must be present: buyer, seller, ownershipLocation, sellerLocation, the record's
      /// tradeSummary with tradeTermInfo, taxInfo, totalAmount, tradeSpecifics, and the trade line
      /// item's tradeSummary with amounts. No two levels write the same column, so reordering the
      /// blocks would not change a row.
      /// </summary>
      static void   CreateCSVLine(
          common.department.v1_0.gc.departmentstore_purchaserecord.ListOfPurchaseRecordType           pListOfPurchaseRecord
         ,common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordAppropriationSectionType      pAppropriationSection
         ,common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordType                          pPurchaseRecord
         ,common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordTradeLineItemType             pRecordTradeLineItem
         ,common.department.v1_0.gc.departmentstore_purchaserecord.PurchaseRecordLineItemType                  pRecordLineItem
      )
      {
         if( pListOfPurchaseRecord.contentVersion != null )
         {
            aLine_[40]  = pListOfPurchaseRecord.contentVersion.version;
         }
         if( pListOfPurchaseRecord.documentStructureVersion != null )
         {
            aLine_[41]  = pListOfPurchaseRecord.documentStructureVersion.version;
         }
         if( pListOfPurchaseRecord.extensionInformation != null )
         {
            aLine_[42]  = pListOfPurchaseRecord.extensionInformation.@namespace;
            aLine_[43]  = pListOfPurchaseRecord.extensionInformation.version;
         }
         aLine_[52]  = pListOfPurchaseRecord.buyer.gln;
         aLine_[56]  = pListOfPurchaseRecord.buyer.code;
         aLine_[53]  = pListOfPurchaseRecord.buyer.name;
         aLine_[44]  = pListOfPurchaseRecord.seller.gln;
         aLine_[46]  = pListOfPurchaseRecord.seller.code;
         aLine_[45]  = pListOfPurchaseRecord.seller.name;
         // Payer is optional at this level, whereas the payment converter reads it from
         // paymentInfo without a check. With no payer, columns 54 and 55 stay null.
         if( pAppropriationSection.payer != null )
         {
            aLine_[55]  = pAppropriationSection.payer.gln;
            aLine_[54]  = pAppropriationSection.payer.name;
         }
         aLine_[58]  = pAppropriationSection.ownershipLocation.gln;
         aLine_[59]  = pAppropriationSection.ownershipLocation.name;
         aLine_[47]  = pAppropriationSection.sellerLocation.gln;
         aLine_[50]  = pAppropriationSection.sellerLocation.code;
         if( pAppropriationSection.@extension != null )
         {
            aLine_[341] = pAppropriationSection.@extension.ToString();
         }
         // Record-level values are shared by every line item of the record. That includes
         // accountsPayableDate in 303 (yyyy-MM-dd), which the payment converter instead takes per
         // line item.
         aLine_[81]  = pPurchaseRecord.tradeSummary.purchaseClassificationCode;
         aLine_[125] = pPurchaseRecord.tradeSummary.tradeNumber;
         aLine_[265] = pPurchaseRecord.tradeSummary.originalNumber;
         aLine_[130] = pPurchaseRecord.tradeSummary.orderTradeNumber;
         aLine_[ 75] = pPurchaseRecord.tradeSummary.tradeTermInfo.sellingLocationCode;
         aLine_[145] = pPurchaseRecord.tradeSummary.tradeTermInfo.buyerCategoryNumber;
         aLine_[ 79] = pPurchaseRecord.tradeSummary.tradeTermInfo.buyingClassificationCode;
         aLine_[ 80] = pPurchaseRecord.tradeSummary.tradeTermInfo.buyingClassificationName;
         aLine_[303] = pPurchaseRecord.tradeSummary.accountsPayableDate.ToString( "yyyy-MM-dd");
         aLine_[322] = pPurchaseRecord.tradeSummary.returnNote;
         aLine_[251] = pPurchaseRecord.taxInfo.taxTypeCode;
         aLine_[253] = pPurchaseRecord.taxInfo.taxRate.ToString();
         // Record totals go to 233, 238 and 244, while each trade line item's own amounts go to
         // 225 to 227. Every row therefore carries both the record total and its trade line's
         // subtotal.
         aLine_[238] = pPurchaseRecord.totalAmount.sellingPriceTotal;
         aLine_[233] = pPurchaseRecord.totalAmount.netPriceTotal;
         aLine_[244] = pPurchaseRecord.totalAmount.taxTotal;
         if( pPurchaseRecord.@extension != null )
         {
            aLine_[342] = pPurchaseRecord.@extension.ToString();
         }
       
         // lineNumber (126) belongs to the trade line item and number (117) to the line item, so
         // rows from one trade line share 126 and differ in 117.
         aLine_[126] = pRecordTradeLineItem.tradeSpecifics.lineNumber;
         aLine_[ 98] = pRecordTradeLineItem.tradeSpecifics.returnReasonCode;
         if( pRecordTradeLineItem.tradeSummary.tradeBuyerInfo != null )
         {
            aLine_[149] = pRecordTradeLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
            aLine_[178] = pRecordTradeLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
            aLine_[148] = pRecordTradeLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
         }
         aLine_[226] = pRecordTradeLineItem.tradeSummary.amounts.sellingPriceTotal;
         aLine_[225] = pRecordTradeLineItem.tradeSummary.amounts.netPriceTotal;
         aLine_[227] = pRecordTradeLineItem.tradeSummary.amounts.taxTotal;
         // Column 330 is written only when costRateSpecified is true; otherwise it stays null
         // whatever costRate holds.
         if( pRecordTradeLineItem.tradeSummary.costRateSpecified )
         {
            aLine_[330] = pRecordTradeLineItem.tradeSummary.costRate.ToString();
         }
         aLine_[111] = pRecordTradeLineItem.tradeSummary.sellingLocationTypeCode;
         aLine_[100] = pRecordTradeLineItem.tradeSummary.properSaleCode;
         if( pRecordTradeLineItem.@extension != null )
         {
            aLine_[343] = pRecordTradeLineItem.@extension.ToString();
         }

         aLine_[117] = pRecordLineItem.number;
         // Terminal and receipt numbers come from the line item's own optional tradeSummary,
         // separate from the trade line item's tradeSummary above. They stay null when it is
         // absent.
         if( pRecordLineItem.tradeSummary != null )
         {
            aLine_[139] = pRecordLineItem.tradeSummary.terminalNumber;
            aLine_[138] = pRecordLineItem.tradeSummary.receiptNumber;
         }
         if( pRecordLineItem.tradeItemID != null )
         {
            aLine_[140] = pRecordLineItem.tradeItemID.tradeItemCode;
            aLine_[142] = pRecordLineItem.tradeItemID.supplierItemCode;
            aLine_[143] = pRecordLineItem.tradeItemID.supplierItemSubCode;
            aLine_[154] = pRecordLineItem.tradeItemID.brandName;
            aLine_[157] = pRecordLineItem.tradeItemID.brandName_sbcs;
         }
         // This sits outside the tradeItemID check, so it is written even when tradeItemID is
         // null.
         aLine_[340] = pRecordLineItem.buyerUnitItemSubCode;

         // Color and size fill parallel blocks of four: 160 to 163 and 164 to 167. Within each
         // block the order is makerCode, standardCode, description, then description_sbcs.
         if( pRecordLineItem.color != null )
         {
            aLine_[161] = pRecordLineItem.color.standardCode;
            aLine_[160] = pRecordLineItem.color.makerCode;
            aLine_[162] = pRecordLineItem.color.description;
            aLine_[163] = pRecordLineItem.color.description_sbcs;
         }
         if( pRecordLineItem.size != null )
         {
            aLine_[165] = pRecordLineItem.size.standardCode;
            aLine_[164] = pRecordLineItem.size.makerCode;
            aLine_[166] = pRecordLineItem.size.description;
            aLine_[167] = pRecordLineItem.size.description_sbcs;
         }
         // Buyer and retail prices are written whenever their values are not null, landing in
         // 212/206 and 205/214 respectively. netPrice parts are written only when their Specified
         // flags are set, so an unflagged netPrice leaves 183 and 187 null.
         if( pRecordLineItem.buyerPrice != null )
         {
            if( pRecordLineItem.buyerPrice.taxExclusivePrice != null )
            {
               aLine_[212] = pRecordLineItem.buyerPrice.taxExclusivePrice.ToString();
            }
            if( pRecordLineItem.buyerPrice.taxInclusivePrice != null )
            {
               aLine_[206] = pRecordLineItem.buyerPrice.taxInclusivePrice.ToString();
            }
         }
         if( pRecordLineItem.retailPrice != null )
         {
            if( pRecordLineItem.retailPrice.taxExclusivePrice != null )
            {
               aLine_[205] = pRecordLineItem.retailPrice.taxExclusivePrice.ToString();
            }
            if( pRecordLineItem.retailPrice.taxInclusivePrice != null )
            {
               aLine_[214] = pRecordLineItem.retailPrice.taxInclusivePrice.ToString();
            }
         }
         if( pRecordLineItem.netPrice != null )
         {
            if( pRecordLineItem.netPrice.taxExclusivePriceSpecified )
            {
               aLine_[187] = pRecordLineItem.netPrice.taxExclusivePrice.ToString();
            }
            if( pRecordLineItem.netPrice.taxInclusivePriceSpecified )
            {
               aLine_[183] = pRecordLineItem.netPrice.taxInclusivePrice.ToString();
            }
         }
         // Quantity goes to 266 as plain ToString text whenever tradeQuantity is present.
         if( pRecordLineItem.tradeQuantity != null )
         {
            aLine_[266] = pRecordLineItem.tradeQuantity.quantity.ToString();
         }

         // Transfer dates are written with ToString and no format string, unlike the yyyy-MM-dd
         // date columns, so their text is whatever ToString gives for that type.
         if( pRecordLineItem.TransferDate != null )
         {
            if( pRecordLineItem.TransferDate.TransferDate1 != null )
            {
               aLine_[267] = pRecordLineItem.TransferDate.TransferDate1.ToString() ;
            }
            if( pRecordLineItem.TransferDate.TransferDate2 != null )
            {
               aLine_[268] = pRecordLineItem.TransferDate.TransferDate2.ToString() ;
            }
         }
         if( pRecordLineItem.@extension != null )
         {
            aLine_[344] = pRecordLineItem.@extension.ToString();
         }
      }

      /// <summary>
      /// Allocates the new row and fills columns 0 to 31 exactly as the payment converter does, but
      /// for the purchase record types. When pHeader is null, only the message columns 21 to 31 get
      /// values, so pMessage and its messageInfo must not be null.
      /// </summary>
      protected static void CreateHeader(
          common.department.v1_0.gc.departmentstore_purchaserecord.StandardBusinessDocumentHeader pHeader
         ,common.department.v1_0.gc.departmentstore_purchaserecord.MessageType  pMessage
      )
      {
         // Set CSV header item 
         aLine_ = new string[ 431 ]; 

         // Set StandardBusinessDocumentHeader Items
         if( pHeader != null )
         {
            aLine_[0] = pHeader.HeaderVersion;
            // Only the first sender and the first receiver are read. Both arrays need at least one
            // element, and any further partners are ignored.
            common.department.v1_0.gc.departmentstore_purchaserecord.Partner lPartner = pHeader.Sender[0];
            aLine_[2] = lPartner.Identifier.Authority;
            aLine_[1] = lPartner.Identifier.Value;
            lPartner = pHeader.Receiver[0];
            aLine_[4] = lPartner.Identifier.Authority;
            aLine_[3] = lPartner.Identifier.Value;
            aLine_[5] = pHeader.DocumentIdentification.Standard;
            aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
            aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
            aLine_[8] = pHeader.DocumentIdentification.Type;
            aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
            // Creation time uses yyyy-MM-dd HH:mm:ss, a 24-hour clock with no offset in the text.
            aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");

            if(  pHeader.BusinessScope != null )
            {
               for( int lNum = 0 ; lNum < pHeader.BusinessScope.Length ; lNum ++ )
               {
                  common.department.v1_0.gc.departmentstore_purchaserecord.Scope pScope = 
                     pHeader.BusinessScope[lNum];
                  // Column groups depend on InstanceIdentifier: "Test" goes to 12 to 14, and every
                  // other value goes to 15 to 17. When several non-Test scopes appear, the last
                  // one wins, but none overwrites "FinalReceiver".
                  switch( pScope.InstanceIdentifier )
                  {
                  case "Test" :
                     aLine_[12] = pScope.Type;
                     aLine_[13] = pScope.InstanceIdentifier;
                     aLine_[14] = pScope.Identifier;
                     break;
                  case "FinalReceiver" :
                     aLine_[15] = pScope.Type;
                     aLine_[16] = pScope.InstanceIdentifier;
                     aLine_[17] = pScope.Identifier;
                     break;
                  default :
                     // Worked order: for scopes ["A", "B"], B ends up in 15 to 17. For
                     // ["FinalReceiver", "B"], this check keeps FinalReceiver. For ["B",
                     // "FinalReceiver"], the FinalReceiver case replaces B.
                     if( aLine_[16] != "FinalReceiver" )
                     {
                        aLine_[15] = pScope.Type;
                        aLine_[16] = pScope.InstanceIdentifier;
                        aLine_[17] = pScope.Identifier;
                     }
                     break;
                  }
               }
            }
         }

         // Set MessageInfo Items 
         aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
         aLine_[22] = pMessage.messageInfo.senderStationAddress;
         aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
         aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
         aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
         if( pMessage.messageInfo.systemInfo != null )
         {
            // Only the first three systemInfo entries are kept, as key/value pairs in 26-27, 28-29
            // and 30-31. Later entries fall to the default branch and are dropped, and missing
            // ones leave their pairs null.
            for( int lNum = 0 ; lNum < pMessage.messageInfo.systemInfo.Length ; lNum ++ )
            {
               common.department.v1_0.gc.departmentstore_purchaserecord.SystemInfoType pSystemInfo = 
                  pMessage.messageInfo.systemInfo[lNum];
               switch( lNum )
               {
               case 0 :
                  aLine_[26] = pSystemInfo.key;
                  aLine_[27] = pSystemInfo.value;
                  break;
               case 1 :
                  aLine_[28] = pSystemInfo.key;
                  aLine_[29] = pSystemInfo.value;
                  break;
               case 2 :
                  aLine_[30] = pSystemInfo.key;
                  aLine_[31] = pSystemInfo.value;
                  break;
               default :
                  break;
               }
            }
         }

      }
   }
}
