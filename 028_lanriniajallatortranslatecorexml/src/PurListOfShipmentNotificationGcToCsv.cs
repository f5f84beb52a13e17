/*
 * Turns a purchase_shipmentnotification business document into CSV rows, producing one 431-column
 * string array for each line item. CreateCSV goes through the lists, their shipments, each
 * shipment's notifications and each notification's line items. For every line item, CreateHeader
 * first places a newly allocated row in the thread-static aLine_ and writes the header and message
 * columns. CreateCSVLine then adds the values from each nesting level to that same array, and the
 * array is appended to the result. The two calls must stay in this order, since CreateCSVLine has
 * no array of its own. Columns that neither method touches remain null.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
  /// <summary>
  /// 小売業界の物流業務：検収計上通知（中分類96:仕入計上）のGC標準BMSメッセージをCSVファイルに変換します。
  /// </summary>
  public class PurListOfShipmentNotificationGcToCsv
  {
    /// <summary>
    /// 変換するCSVレイアウトに対応した配列です。
    /// 1行のCSV情報が 1つの配列になります。
    /// </summary>
    [ThreadStatic]
    private static string[] aLine_;

    /// <summary>
    /// 小売業界の物流業務：検収計上通知（中分類96:仕入計上）GC標準BMSのCSVを作成します
    /// </summary>
    /// <param name="pBusinessDocument">GC標準BMS認証基盤モジュールから受取った引数</param>
    /// <returns>CSV情報</returns>
    public static string[][] CreateCSV( lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.StandardBusinessDocument pBusinessDocument )
    {
      // Rows are stored by reference. This is correct only because every row starts with
      // CreateHeader assigning a new array to aLine_; a shared array would leave all entries equal
      // to the last row.
      List<string[]> lCsvInfo = new List<string[]>();

      // The loops read Length at every level, so none of these arrays may be null. An empty array
      // produces no rows for that branch, and an empty array is returned when no line item exists.
      // Example: one list with two shipments, each with two notifications of one line item, gives
      // 1 × 2 × 2 × 1 = 4 rows.
      for( int iUnit = 0; iUnit < pBusinessDocument.message.listOfShipmentNotification.Length; iUnit++ )
      {
        lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ListOfShipmentNotificationType lListOfShipmentNotification = pBusinessDocument.message.listOfShipmentNotification[iUnit];

        for( int iShipment = 0; iShipment < lListOfShipmentNotification.shipment.Length; iShipment++ )
        {
          lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ShipmentType lShipment = lListOfShipmentNotification.shipment[iShipment];

          for( int iShipmentNotification = 0; iShipmentNotification < lShipment.shipmentNotification.Length; iShipmentNotification++ )
          {
            lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ShipmentNotificationType lShipmentNotification = lShipment.shipmentNotification[iShipmentNotification];

            for( int iShipmentNotificationLineItem = 0; iShipmentNotificationLineItem < lShipmentNotification.lineItem.Length; iShipmentNotificationLineItem++ )
            {
              lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ShipmentNotificationLineItemType lShipmentNotificationLineItem = lShipmentNotification.lineItem[iShipmentNotificationLineItem];

              // Allocation happens here for every line item, so header and message data are
              // duplicated on each row. Swapping this call with CreateCSVLine would write into the
              // row just stored, or into a null array the first time a thread runs this.
              CreateHeader( pBusinessDocument.StandardBusinessDocumentHeader, pBusinessDocument.message );
              // Fills the rest of the row. Values of the list, shipment and notification are
              // repeated on every line-item row they contain.
              CreateCSVLine( lListOfShipmentNotification, lShipment, lShipmentNotification, lShipmentNotificationLineItem );
              // The reference is kept before aLine_ is replaced in the next iteration, so this row
              // is not altered afterwards.
              lCsvInfo.Add( aLine_ );
            }
          }
        }
      }

      // Row order follows the document: list, shipment, notification, line item.
      return lCsvInfo.ToArray();
    }


    /// <summary>
    /// 小売業界の物流業務：検収計上通知（中分類96:仕入計上）GC標準BMSのCSVの1行分を作成する
    /// </summary>
    /// <param name="pListOfShipmentNotification">リスト</param>
    /// <param name="pShipment">出荷</param>
    /// <param name="pShipmentNotification">通知</param>
    /// <param name="pShipmentNotificationLineItem">商品明細</param>
    private static void CreateCSVLine( lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ListOfShipmentNotificationType pListOfShipmentNotification,
      lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ShipmentType pShipment,
      lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ShipmentNotificationType pShipmentNotification,
      lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.ShipmentNotificationLineItemType pShipmentNotificationLineItem )
    {
      #region ListOfShipmentNotificationType

      // Optional version blocks fill their columns only when present. Otherwise those columns stay
      // null from the allocation in CreateHeader.
      if( pListOfShipmentNotification.contentVersion != null )
      {
        aLine_[40] = pListOfShipmentNotification.contentVersion.version;
      }
      if( pListOfShipmentNotification.documentStructureVersion != null )
      {
        aLine_[41] = pListOfShipmentNotification.documentStructureVersion.version;
      }
      if( pListOfShipmentNotification.extensionInformation != null )
      {
        aLine_[42] = pListOfShipmentNotification.extensionInformation.@namespace;
        aLine_[43] = pListOfShipmentNotification.extensionInformation.version;
      }
      // buyer and seller have no null checks and are required. The placement comes from the
      // indexes, not from statement order; for example, buyer code goes to 56 after buyer gln at
      // 52.
      aLine_[52] = pListOfShipmentNotification.buyer.gln;
      aLine_[56] = pListOfShipmentNotification.buyer.code;
      aLine_[53] = pListOfShipmentNotification.buyer.name;
      aLine_[44] = pListOfShipmentNotification.seller.gln;
      aLine_[46] = pListOfShipmentNotification.seller.code;
      aLine_[45] = pListOfShipmentNotification.seller.name;

      #endregion ListOfShipmentNotificationType

      #region ShipmentType

      // shippingSchedule, shipTo, receiver and tradeSummary must exist on every shipment. The date
      // becomes a four-digit year followed by two-digit month and day, joined by hyphens.
      aLine_[286] = pShipment.shippingSchedule.shippingDate.ToString( "yyyy-MM-dd" );
      aLine_[68] = pShipment.shipTo.gln;
      aLine_[69] = pShipment.shipTo.name;
      aLine_[70] = pShipment.receiver.gln;
      aLine_[71] = pShipment.receiver.name;
      aLine_[75] = pShipment.tradeSummary.sellingLocationCode;
      aLine_[145] = pShipment.tradeSummary.buyerCategoryNumber;
      // Without a deliverySchedule, column 289 remains null rather than receiving a default date.
      if( pShipment.deliverySchedule != null )
      {
        aLine_[289] = pShipment.deliverySchedule.deliveryDate.ToString( "yyyy-MM-dd" );
      }
      // Extensions are kept per level, in column 341 for the shipment, 342 for the notification
      // and 343 for the line item. Each is written only when present.
      if( pShipment.extension != null )
      {
        aLine_[341] = pShipment.extension.ToString();
      }

      #endregion ShipmentType

      #region ShipmentNotificationType

      // tradeSummary, sellerLocation and taxInfo on the notification are required. The trade
      // numbers are copied without change.
      aLine_[130] = pShipmentNotification.tradeSummary.orderTradeNumber;
      aLine_[132] = pShipmentNotification.tradeSummary.purchaseTradeNumber;
      aLine_[123] = pShipmentNotification.tradeSummary.shippingTradeNumber;
      // By the XmlSerializer convention, the Specified flag shows whether an optional value-type
      // element was present. Skipping the check would write the type's default date for a missing
      // order date instead of leaving column 285 null.
      if( pShipmentNotification.tradeSummary.orderDateSpecified == true )
      {
        aLine_[285] = pShipmentNotification.tradeSummary.orderDate.ToString( "yyyy-MM-dd" );
      }
      if( pShipmentNotification.tradeSummary.deliveryRequestDateSpecified == true )
      {
        aLine_[287] = pShipmentNotification.tradeSummary.deliveryRequestDate.ToString( "yyyy-MM-dd" );
      }
      aLine_[79] = pShipmentNotification.tradeSummary.buyingClassificationCode;
      aLine_[47] = pShipmentNotification.sellerLocation.gln;
      aLine_[50] = pShipmentNotification.sellerLocation.code;
      if( pShipmentNotification.logistics != null )
      {
        aLine_[96] = pShipmentNotification.logistics.packagingTypeCode;
      }
      // taxInfo is required. Its rate is converted with the rate's own ToString and no format
      // argument.
      aLine_[251] = pShipmentNotification.taxInfo.taxTypeCode;
      aLine_[253] = pShipmentNotification.taxInfo.taxRate.ToString();
      if( pShipmentNotification.extension != null )
      {
        aLine_[342] = pShipmentNotification.extension.ToString();
      }

      #endregion ShipmentNotificationType

      #region ShipmentNotificationLineItemType

      // The line item's tradeSummary is mandatory, so its three line numbers are always filled.
      aLine_[117] = pShipmentNotificationLineItem.number;
      aLine_[137] = pShipmentNotificationLineItem.tradeSummary.orderLineNumber;
      aLine_[122] = pShipmentNotificationLineItem.tradeSummary.purchaseLineNumber;
      aLine_[133] = pShipmentNotificationLineItem.tradeSummary.shippingLineNumber;
      // A missing tradeBuyerInfo leaves columns 148, 149 and 178 null.
      if( pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo != null )
      {
        aLine_[149] = pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
        aLine_[178] = pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
        aLine_[148] = pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
      }
      if( pShipmentNotificationLineItem.tradeItemID != null )
      {
        aLine_[140] = pShipmentNotificationLineItem.tradeItemID.tradeItemCode;
        aLine_[142] = pShipmentNotificationLineItem.tradeItemID.supplierItemCode;
        aLine_[143] = pShipmentNotificationLineItem.tradeItemID.supplierItemSubCode;
        aLine_[154] = pShipmentNotificationLineItem.tradeItemID.brandName;
        aLine_[157] = pShipmentNotificationLineItem.tradeItemID.brandName_sbcs;
      }
      // Color fills columns 160–163 and size fills 164–167. Within each block, the maker code sits
      // one column before the standard code.
      if( pShipmentNotificationLineItem.color != null )
      {
        aLine_[161] = pShipmentNotificationLineItem.color.standardCode;
        aLine_[160] = pShipmentNotificationLineItem.color.makerCode;
        aLine_[162] = pShipmentNotificationLineItem.color.description;
        aLine_[163] = pShipmentNotificationLineItem.color.description_sbcs;
      }
      if( pShipmentNotificationLineItem.size != null )
      {
        aLine_[165] = pShipmentNotificationLineItem.size.standardCode;
        aLine_[164] = pShipmentNotificationLineItem.size.makerCode;
        aLine_[166] = pShipmentNotificationLineItem.size.description;
        aLine_[167] = pShipmentNotificationLineItem.size.description_sbcs;
      }
      if( pShipmentNotificationLineItem.buyerPrice != null )
      {
        // The buyerPrice amounts use null tests, while the netPrice amounts use Specified flags.
        // Each test fits how its field signals absence, so the two styles cannot be swapped.
        if( pShipmentNotificationLineItem.buyerPrice.taxExclusivePrice != null )
        {
          aLine_[212] = pShipmentNotificationLineItem.buyerPrice.taxExclusivePrice.ToString();
        }
        if( pShipmentNotificationLineItem.buyerPrice.taxInclusivePrice != null )
        {
          aLine_[206] = pShipmentNotificationLineItem.buyerPrice.taxInclusivePrice.ToString();
        }
      }
      if( pShipmentNotificationLineItem.netPrice != null )
      {
        if( pShipmentNotificationLineItem.netPrice.taxExclusivePriceSpecified == true )
        {
          aLine_[187] = pShipmentNotificationLineItem.netPrice.taxExclusivePrice.ToString();
        }
        if( pShipmentNotificationLineItem.netPrice.taxInclusivePriceSpecified == true )
        {
          aLine_[183] = pShipmentNotificationLineItem.netPrice.taxInclusivePrice.ToString();
        }
      }
      if( pShipmentNotificationLineItem.orderQuantity != null )
      {
        aLine_[259] = pShipmentNotificationLineItem.orderQuantity.quantity.ToString();
      }
      // shippingQuantity has no presence check and must exist. orderQuantity, above, is optional.
      aLine_[270] = pShipmentNotificationLineItem.shippingQuantity.quantity.ToString();
      // The stockout reason code is written whenever stockout exists, but its quantity only when
      // quantitySpecified is true. Otherwise column 264 stays null.
      if( pShipmentNotificationLineItem.stockout != null )
      {
        aLine_[93] = pShipmentNotificationLineItem.stockout.reasonCode;
        if( pShipmentNotificationLineItem.stockout.quantitySpecified == true )
        {
          aLine_[264] = pShipmentNotificationLineItem.stockout.quantity.ToString();
        }
      }
      if( pShipmentNotificationLineItem.extension != null )
      {
        aLine_[343] = pShipmentNotificationLineItem.extension.ToString();
      }

      #endregion ShipmentNotificationLineItemType
    }


    /// <summary>
    /// 小売業界の物流業務：検収計上通知（中分類96:仕入計上）GC標準BMSのCSVヘッダ情報を作成する
    /// </summary>
    /// <param name="pHeader">GC標準BMSヘッダ情報</param>
    /// <param name="pMessage">GC標準BMSメッセージ情報</param>
    /// <remarks>変換項目数 431</remarks>
    protected static void CreateHeader( lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.StandardBusinessDocumentHeader pHeader,
      lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.MessageType pMessage )
    {
      // CSVのレイアウト数分だけ作成
      aLine_ = new string[431];

      #region GC標準BMSヘッダ情報

      // Follows the allocation of the new 431-element row. With a null header, columns 0 to 17
      // stay null, while the message section below still runs; pMessage gets no null check.
      if( pHeader != null )
      {
        aLine_[0] = pHeader.HeaderVersion;

        // Only index 0 of Sender and of Receiver is used. Further partners are ignored, and an
        // empty array throws. Value is placed before Authority: 1 then 2 for the sender, 3 then 4
        // for the receiver.
        lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.Partner lSender = pHeader.Sender[0];
        aLine_[2] = lSender.Identifier.Authority;
        aLine_[1] = lSender.Identifier.Value;

        lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.Partner lReceiver = pHeader.Receiver[0];
        aLine_[4] = lReceiver.Identifier.Authority;
        aLine_[3] = lReceiver.Identifier.Value;

        aLine_[5] = pHeader.DocumentIdentification.Standard;
        aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
        aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
        aLine_[8] = pHeader.DocumentIdentification.Type;
        aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
        // The creation timestamp carries a 24-hour hours:minutes:seconds time after the hyphenated
        // date.
        aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString( "yyyy-MM-dd HH:mm:ss" );

        // If BusinessScope is null or empty, columns 12 to 17 stay null.
        if( pHeader.BusinessScope != null )
        {
          for( int iScope = 0; iScope < pHeader.BusinessScope.Length; iScope++ )
          {
            lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.Scope lBusinessScope = pHeader.BusinessScope[iScope];

            // A "Test" scope goes to columns 12 to 14 and every other scope to 15 to 17, so with
            // several non-test scopes the last one wins, but none overwrites "FinalReceiver".
            switch( lBusinessScope.InstanceIdentifier )
            {
              // With more than one Test scope, the values of the last one remain.
              case "Test":
                aLine_[12] = lBusinessScope.Type;
                aLine_[13] = lBusinessScope.InstanceIdentifier;
                aLine_[14] = lBusinessScope.Identifier;
                break;

              case "FinalReceiver":
                aLine_[15] = lBusinessScope.Type;
                aLine_[16] = lBusinessScope.InstanceIdentifier;
                aLine_[17] = lBusinessScope.Identifier;
                break;

              default:
                // Column 16 is null when the row starts, so it reads "FinalReceiver" only when an
                // earlier scope of this same header set it. Example: Other followed by
                // FinalReceiver, and FinalReceiver followed by Other, both end with the
                // FinalReceiver values in 15 to 17.
                if( aLine_[16] != "FinalReceiver" )
                {
                  aLine_[15] = lBusinessScope.Type;
                  aLine_[16] = lBusinessScope.InstanceIdentifier;
                  aLine_[17] = lBusinessScope.Identifier;
                }
                break;
            }
          }
        }
      }

      #endregion GC標準BMSヘッダ情報

      #region GC標準BMSメッセージ情報

      // entityIdentification and messageInfo must be present. These values repeat on every row of
      // the document.
      aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
      aLine_[22] = pMessage.messageInfo.senderStationAddress;
      aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
      aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
      // The trading-document count is copied as text and is not checked against how many rows are
      // built.
      aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
      if( pMessage.messageInfo.systemInfo != null )
      {
        for( int iSystemInfo = 0; iSystemInfo < pMessage.messageInfo.systemInfo.Length; iSystemInfo++ )
        {
          lanrinia.jallator.translate.common.department.v1_0.gc.purchase_shipmentnotification.SystemInfoType lSystemInfo = pMessage.messageInfo.systemInfo[iSystemInfo];

          // Only the first three systemInfo entries are kept, as key/value pairs in 26–27, 28–29
          // and 30–31. Entries from the fourth on match no case and are dropped.
          switch( iSystemInfo )
          {
            case 0:
              aLine_[26] = lSystemInfo.key;
              aLine_[27] = lSystemInfo.value;
              break;

            case 1:
              aLine_[28] = lSystemInfo.key;
              aLine_[29] = lSystemInfo.value;
              break;

            case 2:
              aLine_[30] = lSystemInfo.key;
              aLine_[31] = lSystemInfo.value;
              break;
          }
        }
      }

      #endregion GC標準BMSメッセージ情報
    }
  }
}
