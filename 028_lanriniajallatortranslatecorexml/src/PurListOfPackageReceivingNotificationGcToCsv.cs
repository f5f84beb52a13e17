/*
 * Flattens a package-receiving-notification business document into rows of 431 string columns.
 * There is one row per line item, and a notification with no line items (lineItem null) still
 * produces one row. CreateCSV walks the nested lists in order: list, package receiving,
 * notification, line item. For every row it first calls CreateHeader, which puts a fresh array in
 * the static aLine_ and fills the header and message columns. It then calls CreateCSVLine, which
 * writes the four nesting levels into that same array before CreateCSV stores it. Columns that no
 * source value reaches stay null.
 */
using System;
using System.Collections.Generic;
using System.Linq;

using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_packagereceivingnotification;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	public class PurListOfPackageReceivingNotificationGcToCsv
	{
        /// <summary>
        /// The row being built. CreateHeader replaces it with a new array and CreateCSVLine writes
        /// into it. Because it is static, every call on the class shares it.
        /// </summary>
        static string[] aLine_;

		/// <summary>
		/// Returns the rows in traversal order. For example, one package receiving holding two
		/// notifications, one with lineItem null and one with three line items, yields 1 + 3 = 4
		/// rows. The header and message columns are rebuilt from the same document for each row, so
		/// they hold the same values in every row.
		/// </summary>
		public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
		{
			List<string[]> lData = new List<string[]>();
			
			for (int i = 0; i < pBusinessDocument.message.listOfPackageReceivingNotification.Length; i++)
			{
				ListOfPackageReceivingNotificationType listOfPackageReceivingNotification =
					pBusinessDocument.message.listOfPackageReceivingNotification[i];
                for (int j = 0; j < listOfPackageReceivingNotification.packageReceiving.Length; j++)
				{
					PackageReceivingType packageReceiving =
                        listOfPackageReceivingNotification.packageReceiving[j];
					for (int k = 0; k < packageReceiving.packageReceivingNotification.Length; k++)
					{
						PackageReceivingNotificationType packageReceivingNotification =
							packageReceiving.packageReceivingNotification[k];

						// A notification without line items still gets one row. A newly
						// constructed line item object is passed in, so CreateCSVLine runs
						// unchanged and the line-item columns come from that fresh object rather
						// than from source data.
						if (packageReceivingNotification.lineItem == null)
						{
							PackageReceivingNotificationLineItemType lineItemTmp =
								new PackageReceivingNotificationLineItemType();

							// CreateHeader has to run before CreateCSVLine because it allocates
							// the array that CreateCSVLine fills. Without it, the writes would
							// land in the array already stored for the previous row.
							CreateHeader(
								pBusinessDocument.StandardBusinessDocumentHeader,
								pBusinessDocument.message
							);
							CreateCSVLine(
								listOfPackageReceivingNotification, packageReceiving,
                                packageReceivingNotification, lineItemTmp
							);
							// The list keeps the array reference, not a copy, which is why each
							// row needs its own array from CreateHeader.
							lData.Add(aLine_);
						}
						else
						{
							// One row per line item; a zero-length lineItem array adds no row for
							// this notification.
							for (int m = 0; m < packageReceivingNotification.lineItem.Length; m++)
							{
								PackageReceivingNotificationLineItemType lineItem =
									packageReceivingNotification.lineItem[m];

								CreateHeader(
									pBusinessDocument.StandardBusinessDocumentHeader,
									pBusinessDocument.message
								);
								CreateCSVLine(
									listOfPackageReceivingNotification, packageReceiving,
                                    packageReceivingNotification, lineItem
								);
								lData.Add(aLine_);
							}
						}
					}
				}
			}

			return lData.ToArray();
		}

		/// <summary>
		/// Copies fields from the four nesting levels into fixed column positions of aLine_.
		/// Positions do not follow source order: buyer gln, code and name go to 52, 56 and 53, and
		/// seller to 44, 46 and 45. Optional parts are null-checked and leave their columns null
		/// when absent. buyer, seller, shipTo, receiver, the receiving tradeSummary,
		/// deliverySchedule and tradeSpecifics are read without a check, so the source must contain
		/// them.
		/// </summary>
		private static void CreateCSVLine
		(
			ListOfPackageReceivingNotificationType   pListOfPackageReceivingNotification,
			PackageReceivingType                     pPackageReceiving,
            PackageReceivingNotificationType         pPackageReceivingNotification,
			PackageReceivingNotificationLineItemType pPackageReceivingNotificationLineItem
		)
		{
			//------ ListOfPackageReceivingNotificationType ------
			if (pListOfPackageReceivingNotification.contentVersion != null)
				aLine_[40] = pListOfPackageReceivingNotification.contentVersion.version;
			if (pListOfPackageReceivingNotification.documentStructureVersion != null)
				aLine_[41] = pListOfPackageReceivingNotification.documentStructureVersion.version;
			if (pListOfPackageReceivingNotification.extensionInformation != null)
			{
				aLine_[42] = pListOfPackageReceivingNotification.extensionInformation.@namespace;
				aLine_[43] = pListOfPackageReceivingNotification.extensionInformation.version;
			}
			aLine_[52] = pListOfPackageReceivingNotification.buyer.gln;
			aLine_[56] = pListOfPackageReceivingNotification.buyer.code;
			aLine_[53] = pListOfPackageReceivingNotification.buyer.name;
			aLine_[44] = pListOfPackageReceivingNotification.seller.gln;
			aLine_[46] = pListOfPackageReceivingNotification.seller.code;
			aLine_[45] = pListOfPackageReceivingNotification.seller.name;

			//------ PackageReceivingType ------
			aLine_[68] = pPackageReceiving.shipTo.gln;
			aLine_[69] = pPackageReceiving.shipTo.name;
			aLine_[70] = pPackageReceiving.receiver.gln;
			aLine_[71] = pPackageReceiving.receiver.name;
			aLine_[75] = pPackageReceiving.tradeSummary.sellingLocationCode;
			aLine_[145] = pPackageReceiving.tradeSummary.buyerCategoryNumber;
            // The delivery check date is written as year-month-day with no time part. package,
            // sellerLocation and extension below are optional and leave their columns null when
            // missing.
            aLine_[288] = pPackageReceiving.deliverySchedule.deliveryCheckDate.ToString("yyyy-MM-dd");
            if (pPackageReceiving.package != null)
            {
                aLine_[118] = pPackageReceiving.package.inspectionLotNumber;
                aLine_[268] = pPackageReceiving.package.packageTotal;
                aLine_[269] = pPackageReceiving.package.receivePackageTotal;
            }
            if (pPackageReceiving.sellerLocation != null)
            {
                aLine_[47] = pPackageReceiving.sellerLocation.gln;
                aLine_[50] = pPackageReceiving.sellerLocation.code;
            }
            if (pPackageReceiving.extension != null)
                aLine_[341] = pPackageReceiving.extension.ToString();

			//------ PackageReceivingNotificationType ------
			aLine_[117] = pPackageReceivingNotification.number;
            if (pPackageReceivingNotification.asnInfo != null)
            {
                aLine_[88] = pPackageReceivingNotification.asnInfo.asnErrorCode;
                aLine_[89] = pPackageReceivingNotification.asnInfo.asnStatusCode;
            }
            if (pPackageReceivingNotification.tradeSummary != null)
                aLine_[90] = pPackageReceivingNotification.tradeSummary.scmRequestCode;
			aLine_[120] = pPackageReceivingNotification.tradeSpecifics.packageNumber;
            if (pPackageReceivingNotification.inspection != null)
                aLine_[86] = pPackageReceivingNotification.inspection.inspectionStatusCode;
            if (pPackageReceivingNotification.extension != null)
                aLine_[342] = pPackageReceivingNotification.extension.ToString();

			//------ PackageReceivingNotificationLineItemType ------
			aLine_[346] = pPackageReceivingNotificationLineItem.number;
            if (pPackageReceivingNotificationLineItem.tradeSummary != null)
            {
                aLine_[130] = pPackageReceivingNotificationLineItem.tradeSummary.orderTradeNumber;
                aLine_[137] = pPackageReceivingNotificationLineItem.tradeSummary.orderLineNumber;
                aLine_[132] = pPackageReceivingNotificationLineItem.tradeSummary.purchaseTradeNumber;
                aLine_[122] = pPackageReceivingNotificationLineItem.tradeSummary.purchaseLineNumber;
                if (pPackageReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo != null)
                {
                    aLine_[149] = pPackageReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                    aLine_[178] = pPackageReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                    aLine_[148] = pPackageReceivingNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
                }
                aLine_[79] = pPackageReceivingNotificationLineItem.tradeSummary.buyingClassificationCode;
            }
            if (pPackageReceivingNotificationLineItem.tradeItemID != null)
            {
                aLine_[140] = pPackageReceivingNotificationLineItem.tradeItemID.tradeItemCode;
                aLine_[142] = pPackageReceivingNotificationLineItem.tradeItemID.supplierItemCode;
                aLine_[143] = pPackageReceivingNotificationLineItem.tradeItemID.supplierItemSubCode;
                aLine_[154] = pPackageReceivingNotificationLineItem.tradeItemID.brandName;
                aLine_[157] = pPackageReceivingNotificationLineItem.tradeItemID.brandName_sbcs;
            }
            // buyerPrice values are written when non-null. The netPrice, shippingQuantity and
            // receiptQuantity values are written only when their companion Specified flag is true,
            // so an unset value leaves the column null instead of printing whatever default the
            // field holds.
            if (pPackageReceivingNotificationLineItem.buyerPrice != null)
            {
                if (pPackageReceivingNotificationLineItem.buyerPrice.taxExclusivePrice != null)
                    aLine_[212] = pPackageReceivingNotificationLineItem.buyerPrice.taxExclusivePrice.ToString();
                if (pPackageReceivingNotificationLineItem.buyerPrice.taxInclusivePrice != null)
                    aLine_[206] = pPackageReceivingNotificationLineItem.buyerPrice.taxInclusivePrice.ToString();
            }
            if (pPackageReceivingNotificationLineItem.netPrice != null)
            {
                if (pPackageReceivingNotificationLineItem.netPrice.taxExclusivePriceSpecified)
                    aLine_[187] = pPackageReceivingNotificationLineItem.netPrice.taxExclusivePrice.ToString();
                if (pPackageReceivingNotificationLineItem.netPrice.taxInclusivePriceSpecified)
                    aLine_[183] = pPackageReceivingNotificationLineItem.netPrice.taxInclusivePrice.ToString();
            }
            // orderQuantity.quantity has no Specified check, so it is written whenever
            // orderQuantity itself exists.
            if (pPackageReceivingNotificationLineItem.orderQuantity != null)
                aLine_[259] = pPackageReceivingNotificationLineItem.orderQuantity.quantity.ToString();
            if (pPackageReceivingNotificationLineItem.shippingQuantity != null)
            {
                if (pPackageReceivingNotificationLineItem.shippingQuantity.asnQuantitySpecified)
                    aLine_[267] = pPackageReceivingNotificationLineItem.shippingQuantity.asnQuantity.ToString();
                if (pPackageReceivingNotificationLineItem.shippingQuantity.quantitySpecified)
                    aLine_[270] = pPackageReceivingNotificationLineItem.shippingQuantity.quantity.ToString();
            }
            if (pPackageReceivingNotificationLineItem.receiptQuantity != null)
            {
                if (pPackageReceivingNotificationLineItem.receiptQuantity.inspectionQuantitySpecified)
                    aLine_[271] = pPackageReceivingNotificationLineItem.receiptQuantity.inspectionQuantity.ToString();
                if (pPackageReceivingNotificationLineItem.receiptQuantity.acceptedQuantitySpecified)
                    aLine_[272] = pPackageReceivingNotificationLineItem.receiptQuantity.acceptedQuantity.ToString();
            }
            if (pPackageReceivingNotificationLineItem.extension != null)
                aLine_[343] = pPackageReceivingNotificationLineItem.extension.ToString();
		}

		/// <summary>
		/// Starts a new row by allocating a 431-column array in aLine_ and filling columns 0 to 31
		/// from the document header and message. Header columns are filled only when pHeader is
		/// non-null. Only the first Sender and first Receiver entries are read, each with its
		/// identifier value placed before its authority (1 then 2, 3 then 4). The message columns
		/// 21 to 31 are always attempted.
		/// </summary>
		protected static void CreateHeader(
			StandardBusinessDocumentHeader pHeader,
			MessageType pMessage
		)
		{
			aLine_ = new string[431];

			if (pHeader != null)
			{
				//------ StandardBusinessDocumentHeader ------
				aLine_[0] = pHeader.HeaderVersion;
				Partner lSender = pHeader.Sender[0];
				aLine_[2] = lSender.Identifier.Authority;
				aLine_[1] = lSender.Identifier.Value;
				Partner lReceiver = pHeader.Receiver[0];
				aLine_[4] = lReceiver.Identifier.Authority;
				aLine_[3] = lReceiver.Identifier.Value;
				aLine_[5] = pHeader.DocumentIdentification.Standard;
				aLine_[6] = pHeader.DocumentIdentification.TypeVersion;
				aLine_[7] = pHeader.DocumentIdentification.InstanceIdentifier;
				aLine_[8] = pHeader.DocumentIdentification.Type;
				aLine_[9] = pHeader.DocumentIdentification.MultipleType.ToString();
				// The creation timestamp keeps date and time to the second, using a 24-hour clock.
				aLine_[10] = pHeader.DocumentIdentification.CreationDateAndTime.ToString("yyyy-MM-dd HH:mm:ss");
				if (pHeader.BusinessScope != null)
				{
					for (int i = 0; i < pHeader.BusinessScope.Length; i++)
					{
						Scope lScope = pHeader.BusinessScope[i];
						// Each scope is routed by its InstanceIdentifier: "Test" fills 12 to 14,
						// and any other value, FinalReceiver included, fills 15 to 17. Scopes are
						// visited in order, so a later one overwrites an earlier one in the same
						// slots. With scopes Test, FinalReceiver, X, columns 12 to 14 hold Test's
						// values and columns 15 to 17 end up with X's.
						switch (lScope.InstanceIdentifier)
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
								aLine_[15] = lScope.Type;
								aLine_[16] = lScope.InstanceIdentifier;
								aLine_[17] = lScope.Identifier;
								break;
						}
					}
				}
			}

			//------ MessageType ------
			aLine_[21] = pMessage.entityIdentification.uniqueCreatorIdentification;
			aLine_[22] = pMessage.messageInfo.senderStationAddress;
			aLine_[23] = pMessage.messageInfo.ultimateReceiverStationAddress;
			aLine_[24] = pMessage.messageInfo.immediateReceiverStationAddress;
			aLine_[25] = pMessage.messageInfo.numberOfTradingDocuments;
			if (pMessage.messageInfo.systemInfo != null)
			{
				for (int i = 0; i < pMessage.messageInfo.systemInfo.Length; i++)
				{
					SystemInfoType systemInfo = pMessage.messageInfo.systemInfo[i];
					// Only the first three systemInfo entries are kept, as key/value pairs in
					// columns 26-27, 28-29 and 30-31. With five entries, the fourth and fifth are
					// dropped.
					switch (i)
					{
						case 0:
							aLine_[26] = systemInfo.key;
							aLine_[27] = systemInfo.value;
							break;
						case 1:
							aLine_[28] = systemInfo.key;
							aLine_[29] = systemInfo.value;
							break;
						case 2:
							aLine_[30] = systemInfo.key;
							aLine_[31] = systemInfo.value;
							break;
						default:
							break;
					}
				}
			}
		}
	}
}
