/*
 * Flattens a department-store payment business document into CSV rows: one 431-column string array
 * per payment line item, and each row repeats the values of every level above it. CreateCSV walks
 * four nested arrays (payment list, payment, appropriation section, line item). For each line item
 * it calls CreateHeader, which allocates a fresh row in the per-thread aLine_ field and fills
 * columns 0 to 31 from the document header and message. It then calls CreateCSVLine, which fills
 * the remaining columns from the four levels. The two calls share only aLine_, so CreateHeader
 * must run first for every row, and any column no source value reaches stays null.
 */
namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
   /// <summary>
   /// Columns follow a fixed 431-slot layout shared with the purchase record converter, where the
   /// header, message and party columns (0 to 59), column 303 for accountsPayableDate and column
   /// 330 for cost rate carry the same meaning.
   /// </summary>
   public class DpsListOfPaymentGcToCsv
   {
      /// <summary>
      /// Per-thread static row buffer, as in the purchase record converter. It is replaced per row
      /// by CreateHeader, and each thread has its own.
      /// </summary>
      [System.ThreadStatic]
      static string[] aLine_ ;

      /// <summary>
      /// Returns rows in document order: list, then payment, then section, then line item. The row
      /// count is the number of line items across all branches. For example, one list with two
      /// payments, each holding one section of three line items, gives 6 rows. An empty array at
      /// any level adds no rows, and a document with no line items returns an empty array. The
      /// message and every nested array must be non-null, since their Length is read directly.
      /// </summary>
      public static string[][]   CreateCSV( common.department.v1_0.gc.departmentstore_payment.StandardBusinessDocument pBusinessDocument )
      {
         System.Collections.Generic.List<string[]> lReturn = new System.Collections.Generic.List<string[]>();

         for( int lNum1 = 0 ; lNum1 < pBusinessDocument.message.listOfPayment.Length ; lNum1 ++ )
         {
            common.department.v1_0.gc.departmentstore_payment.ListOfPaymentType lConvertData
                  = pBusinessDocument.message.listOfPayment[lNum1];
            for( int lNum2 = 0 ; lNum2 < lConvertData.payment.Length ; lNum2 ++ )
            { 
               common.department.v1_0.gc.departmentstore_payment.PaymentType 
                  lConvertData2 = lConvertData.payment[lNum2];
               for( int lNum3 = 0 ; lNum3 < lConvertData2.appropriationSection.Length ; lNum3 ++ )
               { 
                  common.department.v1_0.gc.departmentstore_payment.PaymentAppropriationSectionType
                     lConvertData3 = lConvertData2.appropriationSection[lNum3];
                  for( int lNum4 = 0 ; lNum4 < lConvertData3.lineItem.Length ; lNum4 ++ )
                  {
                     common.department.v1_0.gc.departmentstore_payment.PaymentRecordLineItemType lConvertData4
                         = lConvertData3.lineItem[lNum4];
                     // Called once per line item, not once per document, because it allocates the
                     // array this row is built in. Calling it only once would leave every entry in
                     // lReturn pointing at one array holding the last line item's values.
                     CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );
                     CreateCSVLine( lConvertData, lConvertData2, lConvertData3, lConvertData4);
                     // Stores the array reference itself. The row keeps its values only because
                     // the next CreateHeader call points aLine_ at a new array instead of reusing
                     // this one.
                     lReturn.Add( aLine_ );
                  }
               }
            }
         }
         return lReturn.ToArray();
      }

      /// <summary>
      /// Writes the list, payment, section and line-item values into the row CreateHeader just
      /// allocated, so aLine_ must already be set. The optional parts are versions, extension
      /// information, extensions, section totals, buyer info, cost rate and payment description.
      /// Each is skipped when absent, leaving its columns null. Other nested objects, such as
      /// buyer, seller, paymentInfo with its dates and totals, sellerLocation, ownershipLocation,
      /// tradeSummary and accountsPayable, are read without checks and must be present.
      /// </summary>
      static void   CreateCSVLine(
          common.department.v1_0.gc.departmentstore_payment.ListOfPaymentType             pListOfPayment
         ,common.department.v1_0.gc.departmentstore_payment.PaymentType                    pPayment
         ,common.department.v1_0.gc.departmentstore_payment.PaymentAppropriationSectionType          pPaymentAppropriationSection
         ,common.department.v1_0.gc.departmentstore_payment.PaymentRecordLineItemType                  pPaymentRecordLineItem
      )
      {
         if( pListOfPayment.contentVersion != null )
         {
            aLine_[40]  = pListOfPayment.contentVersion.version;
         }
         if( pListOfPayment.documentStructureVersion != null )
         {
            aLine_[41]  = pListOfPayment.documentStructureVersion.version;
         }
         if( pListOfPayment.extensionInformation != null )
         {
            aLine_[42]  = pListOfPayment.extensionInformation.@namespace;
            aLine_[43]  = pListOfPayment.extensionInformation.version;
         }
         // Column numbers do not follow field order here: buyer gln, name and code go to 52, 53
         // and 56, and seller gln, code and name go to 44, 46 and 45.
         aLine_[52]  = pListOfPayment.buyer.gln;
         aLine_[56]  = pListOfPayment.buyer.code;
         aLine_[53]  = pListOfPayment.buyer.name;
         aLine_[44]  = pListOfPayment.seller.gln;
         aLine_[46]  = pListOfPayment.seller.code;
         aLine_[45]  = pListOfPayment.seller.name;
         aLine_[55]  = pPayment.paymentInfo.payer.gln;
         aLine_[54]  = pPayment.paymentInfo.payer.name;
         // Payment dates use yyyy-MM-dd. Column 303 is skipped in this run because the line item's
         // accountsPayableDate fills it below, so cutoffDate lands in 304 and payoutDate in 305.
         aLine_[301] = pPayment.paymentInfo.dates.startDate.ToString( "yyyy-MM-dd");
         aLine_[302] = pPayment.paymentInfo.dates.endDate.ToString( "yyyy-MM-dd");
         aLine_[305] = pPayment.paymentInfo.dates.payoutDate.ToString( "yyyy-MM-dd");
         aLine_[304] = pPayment.paymentInfo.dates.cutoffDate.ToString( "yyyy-MM-dd");
         // Payment-level totals take the even columns 216, 218 and 220, and the section's totals
         // take the odd columns beside them (217, 219 and 221). Each purchase, return and other
         // amount therefore sits next to its section counterpart.
         aLine_[216] = pPayment.paymentInfo.accountsTotal.purchaseAmount;
         aLine_[218] = pPayment.paymentInfo.accountsTotal.returnAmount;
         aLine_[220] = pPayment.paymentInfo.accountsTotal.otherAmount;
         aLine_[215] = pPayment.paymentInfo.accounts.bringForwardAmount;
         aLine_[224] = pPayment.paymentInfo.accounts.interimAmount;
         aLine_[223] = pPayment.paymentInfo.accounts.currentAmount;
         aLine_[222] = pPayment.paymentInfo.accounts.carriedForwardAmount;
         aLine_[47] = pPayment.sellerLocation.gln;
         aLine_[50] = pPayment.sellerLocation.code;
         // Extensions are written as their ToString text, one column per level: 341 for the
         // payment, 342 for the section and 343 for the line item.
         if( pPayment.@extension != null )
         {
            aLine_[341] = pPayment.@extension.ToString();
         }

         // All line items of one section share columns 58, 59 and 217 to 221, just as all sections
         // of one payment share the payment columns above.
         aLine_[58]  = pPaymentAppropriationSection.ownershipLocation.gln;
         aLine_[59]  = pPaymentAppropriationSection.ownershipLocation.name;
         if( pPaymentAppropriationSection.accountsTotal != null )
         {
            aLine_[217] = pPaymentAppropriationSection.accountsTotal.purchaseAmount ;
            aLine_[219] = pPaymentAppropriationSection.accountsTotal.returnAmount ;
            aLine_[221] = pPaymentAppropriationSection.accountsTotal.otherAmount ;
         }
         if( pPaymentAppropriationSection.@extension != null )
         {
            aLine_[342] = pPaymentAppropriationSection.@extension.ToString();
         }

         aLine_[117] = pPaymentRecordLineItem.number;
         aLine_[81]  = pPaymentRecordLineItem.tradeSummary.purchaseClassificationCode;
         aLine_[84]  = pPaymentRecordLineItem.tradeSummary.paymentPatternCode;
         aLine_[303] = pPaymentRecordLineItem.tradeSummary.accountsPayableDate.ToString( "yyyy-MM-dd");
         aLine_[125] = pPaymentRecordLineItem.tradeSummary.tradeNumber;
         aLine_[145] = pPaymentRecordLineItem.tradeSummary.buyerCategoryNumber;
         if( pPaymentRecordLineItem.tradeSummary.tradeBuyerInfo != null )
         {
            aLine_[149] = pPaymentRecordLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
            aLine_[178] = pPaymentRecordLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
            aLine_[148] = pPaymentRecordLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
         }

         // Column 330 is written only when costRateSpecified is true; otherwise it stays null
         // whatever costRate holds.
         if( pPaymentRecordLineItem.tradeSummary.costRateSpecified )
         {
            aLine_[330] = pPaymentRecordLineItem.tradeSummary.costRate.ToString();
         }

         if( pPaymentRecordLineItem.tradeSummary.paymentDescription != null )
         {
            aLine_[83] = pPaymentRecordLineItem.tradeSummary.paymentDescription.paymentDetailedCode ;
            aLine_[82] = pPaymentRecordLineItem.tradeSummary.paymentDescription.paymentDetailedName ;
            if( pPaymentRecordLineItem.tradeSummary.paymentDescription.notes != null )
            {
               // Only the first three notes are kept, as number/value pairs in 316-317, 318-319
               // and 320-321. A fourth or later note falls to the default branch and is dropped,
               // and with two notes, 320 and 321 stay null.
               for( int lNum = 0 ; lNum < pPaymentRecordLineItem.tradeSummary.paymentDescription.notes.Length ; lNum ++ )
               {
                  common.department.v1_0.gc.departmentstore_payment.PaymentNoteTypeText lNote =
                  pPaymentRecordLineItem.tradeSummary.paymentDescription.notes[lNum];
                  switch( lNum )
                  {
                  case 0 :
                     aLine_[316] = lNote.number;
                     aLine_[317] = lNote.Value;
                     break;
                  case 1 :
                     aLine_[318] = lNote.number;
                     aLine_[319] = lNote.Value;
                     break;
                  case 2 :
                     aLine_[320] = lNote.number;
                     aLine_[321] = lNote.Value;
                     break;
                  default :
                     break;
                  }
               }
            }
         }
         // payableAmount and taxTotal are copied unconditionally, so accountsPayable must be
         // present, while sellingPriceTotal is written to 235 only when it is not null.
         aLine_[232] = pPaymentRecordLineItem.accountsPayable.payableAmount;
         aLine_[240] = pPaymentRecordLineItem.accountsPayable.taxTotal;
         if( pPaymentRecordLineItem.accountsPayable.sellingPriceTotal != null )
         {
            aLine_[235] = pPaymentRecordLineItem.accountsPayable.sellingPriceTotal.ToString();
         }
         if( pPaymentRecordLineItem.@extension != null )
         {
            aLine_[343] = pPaymentRecordLineItem.@extension.ToString();
         }
      }

      /// <summary>
      /// Allocates the row for one CSV line and fills columns 0 to 31. It is the only place aLine_
      /// receives a new array, so every CreateCSVLine call must follow it. With a null pHeader,
      /// columns 0 to 17 stay null but the message columns are still filled, so pMessage with its
      /// entityIdentification and messageInfo must always be present.
      /// </summary>
      protected static void CreateHeader(
          common.department.v1_0.gc.departmentstore_payment.StandardBusinessDocumentHeader pHeader
         ,common.department.v1_0.gc.departmentstore_payment.MessageType  pMessage
      )
      {
         // Set CSV header item 
         aLine_ = new string[431] ; 

         // Set StandardBusinessDocumentHeader Items
         if( pHeader != null )
         {
            aLine_[0] = pHeader.HeaderVersion;
            // Only the first sender and the first receiver are read. Each array needs at least one
            // element, and any further partners are ignored.
            common.department.v1_0.gc.departmentstore_payment.Partner lPartner = pHeader.Sender[0];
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
                  common.department.v1_0.gc.departmentstore_payment.Scope pScope = 
                     pHeader.BusinessScope[lNum];
                  // Same scope rule as the purchase record converter: "Test" goes to 12 to 14, and
                  // anything else overwrites 15 to 17 unless they hold "FinalReceiver".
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
                     // Worked order: for scopes ["X", "FinalReceiver"], X fills 15 to 17 and is
                     // then replaced. For ["FinalReceiver", "X"], this check sees column 16
                     // already holding "FinalReceiver" and keeps it. For two "Test" scopes, the
                     // later one wins in 12 to 14.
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
            // and 30-31. Later entries are ignored, and missing ones leave their pairs null.
            for( int lNum = 0 ; lNum < pMessage.messageInfo.systemInfo.Length ; lNum ++ )
            {
               common.department.v1_0.gc.departmentstore_payment.SystemInfoType pSystemInfo = 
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
