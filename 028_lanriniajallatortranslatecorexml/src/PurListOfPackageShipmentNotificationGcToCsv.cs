/*
 * Flattens a package-shipment-notification business document into rows of 431 string columns, with
 * one row for each line item of each notification. CreateCSV walks the nested lists in order:
 * list, shipment, notification, line item. For each line item, CreateHeader first puts a fresh
 * array in the static aLine_ and fills the header and message columns. CreateCSVLine then writes
 * the shipment, notification and line-item columns into that array, and CreateCSV adds it to the
 * result. Columns no source value reaches stay null.
 */
using System;
using System.Collections.Generic;
using System.Linq;

using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_packageshipmentnotification;

namespace lanrinia.jallator.translate.core.xml2csv.bms.department.v1_0
{
	public class PurListOfPackageShipmentNotificationGcToCsv
	{
        /// <summary>
        /// The row being built. CreateHeader replaces it for every row and CreateCSVLine writes
        /// into it. Being static, it is shared by all calls on the class.
        /// </summary>
        static string[] aLine_;

		/// <summary>
		/// Unlike the receiving conversion, a notification here contributes rows only through its
		/// line items, so one with a zero-length lineItem array adds nothing. For example, two
		/// shipments each holding one notification with two line items give 4 rows.
		/// </summary>
		public static string[][] CreateCSV(StandardBusinessDocument pBusinessDocument)
		{
			List<string[]> lData = new List<string[]>();

			//------ ListOfPackageShipmentNotification ------
			for (int i = 0; i < pBusinessDocument.message.listOfPackageShipmentNotification.Length; i++)
			{
				ListOfPackageShipmentNotificationType listOfPackageShipmentNotification =
					pBusinessDocument.message.listOfPackageShipmentNotification[i];
				//------ PackageShipment ------
				for (int j = 0; j < listOfPackageShipmentNotification.packageShipment.Length; j++)
				{
					PackageShipmentType shipment =
						listOfPackageShipmentNotification.packageShipment[j];
					//------ PackageShipmentNotification ------
					for (int k = 0; k < shipment.packageShipmentNotification.Length; k++)
					{
						PackageShipmentNotificationType shipmentNotification =
							shipment.packageShipmentNotification[k];
						//------ PackageShipmentNotificationLineItem ------
						for (int l = 0; l < shipmentNotification.lineItem.Length; l++)
						{
							PackageShipmentNotificationLineItemType shipmentNotificationLineItem =
								shipmentNotification.lineItem[l];

							// Order matters here. CreateHeader must supply the new array before
							// CreateCSVLine fills it. Since the list stores the array reference,
							// reusing one array would make every stored row show the last line
							// item's values.
							CreateHeader(
								pBusinessDocument.StandardBusinessDocumentHeader,
								pBusinessDocument.message
							);
							CreateCSVLine(
								listOfPackageShipmentNotification, shipment,
                                shipmentNotification, shipmentNotificationLineItem
							);
							lData.Add(aLine_);
						}
					}
				}
			}

			return lData.ToArray();
		}

		/// <summary>
		/// Maps the four nesting levels to fixed column positions that do not follow source order:
		/// seller gln, name and code land in 44, 45 and 46, and buyer gln, name and code in 52, 53
		/// and 56. Optional parts are null-checked and leave their columns null. shippingSchedule,
		/// shipTo, receiver, tradeSummary, packageInfo, sellerLocation, packages and taxInfo are
		/// read without a check, so the source has to include them.
		/// </summary>
		private static void CreateCSVLine
		(
			ListOfPackageShipmentNotificationType   pListOfShipmentNotification,
			PackageShipmentType                     pShipment,
            PackageShipmentNotificationType         pShipmentNotification,
			PackageShipmentNotificationLineItemType pShipmentNotificationLineItem
		)
		{
			//------ ListOfPackageShipmentNotificationType ------
			if (pListOfShipmentNotification.contentVersion != null)
				aLine_[40] = pListOfShipmentNotification.contentVersion.version;
			if (pListOfShipmentNotification.documentStructureVersion != null)
				aLine_[41] = pListOfShipmentNotification.documentStructureVersion.version;
			if (pListOfShipmentNotification.extensionInformation != null)
			{
				aLine_[42] = pListOfShipmentNotification.extensionInformation.@namespace;
				aLine_[43] = pListOfShipmentNotification.extensionInformation.version;
			}
			aLine_[52] = pListOfShipmentNotification.buyer.gln;
			aLine_[56] = pListOfShipmentNotification.buyer.code;
			aLine_[53] = pListOfShipmentNotification.buyer.name;
			aLine_[44] = pListOfShipmentNotification.seller.gln;
			aLine_[46] = pListOfShipmentNotification.seller.code;
			aLine_[45] = pListOfShipmentNotification.seller.name;

			//------ PackageShipmentType ------
            aLine_[286] = pShipment.shippingSchedule.shippingDate.ToString("yyyy-MM-dd");
			aLine_[68] = pShipment.shipTo.gln;
			aLine_[69] = pShipment.shipTo.name;
			aLine_[70] = pShipment.receiver.gln;
			aLine_[71] = pShipment.receiver.name;
			aLine_[75] = pShipment.tradeSummary.sellingLocationCode;
			aLine_[145] = pShipment.tradeSummary.buyerCategoryNumber;
            if (pShipment.deliverySchedule != null)
                aLine_[289] = pShipment.deliverySchedule.deliveryDate.ToString("yyyy-MM-dd");
			aLine_[118] = pShipment.packageInfo.inspectionLotNumber;
			aLine_[268] = pShipment.packageInfo.packageTotal;
            if (pShipment.asnInfo != null)
                aLine_[91] = pShipment.asnInfo.asnClassificationCode;
            if (pShipment.extension != null)
                aLine_[341] = pShipment.extension.ToString();

			//------ PackageShipmentNotificationType ------
			aLine_[120] = pShipmentNotification.tradeSummary.packingNumber;
			aLine_[79] = pShipmentNotification.tradeSummary.buyingClassificationCode;
			aLine_[47] = pShipmentNotification.sellerLocation.gln;
			aLine_[50] = pShipmentNotification.sellerLocation.code;
			aLine_[119] = pShipmentNotification.packages.serialNumber;
			aLine_[94] = pShipmentNotification.packageInfo.packagingCode;
			// packageContainQuantity and taxRate are stringified with no Specified flag or null
			// check, unlike the optional values of the line item below.
			aLine_[273] = pShipmentNotification.packageInfo.packageContainQuantity.ToString();
			if (pShipmentNotification.logistics != null)
				aLine_[96] = pShipmentNotification.logistics.packagingTypeCode;
			aLine_[251] = pShipmentNotification.taxInfo.taxTypeCode;
			aLine_[253] = pShipmentNotification.taxInfo.taxRate.ToString();
            if (pShipmentNotification.extension != null)
                aLine_[342] = pShipmentNotification.extension.ToString();

			//------ PackageShipmentNotificationLineItemType ------
			aLine_[117] = pShipmentNotificationLineItem.number;
            if (pShipmentNotificationLineItem.tradeSummary != null)
            {
                aLine_[130] = pShipmentNotificationLineItem.tradeSummary.orderTradeNumber;
                aLine_[137] = pShipmentNotificationLineItem.tradeSummary.orderLineNumber;
                aLine_[132] = pShipmentNotificationLineItem.tradeSummary.purchaseTradeNumber;
                aLine_[122] = pShipmentNotificationLineItem.tradeSummary.purchaseLineNumber;
                aLine_[123] = pShipmentNotificationLineItem.tradeSummary.shippingTradeNumber;
                aLine_[133] = pShipmentNotificationLineItem.tradeSummary.shippingLineNumber;
                if (pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo != null)
                {
                    aLine_[149] = pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode;
                    aLine_[178] = pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode;
                    aLine_[148] = pShipmentNotificationLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode;
                }
                // The order and delivery-request dates are written only when their Specified flag
                // is set, so an absent date leaves the column null rather than formatting the
                // field's default value.
                if (pShipmentNotificationLineItem.tradeSummary.orderDateSpecified)
                    aLine_[285] = pShipmentNotificationLineItem.tradeSummary.orderDate.ToString("yyyy-MM-dd");
                if (pShipmentNotificationLineItem.tradeSummary.deliveryRequestDateSpecified)
                    aLine_[287] = pShipmentNotificationLineItem.tradeSummary.deliveryRequestDate.ToString("yyyy-MM-dd");
            }
            if (pShipmentNotificationLineItem.tradeItemID != null)
            {
                aLine_[140] = pShipmentNotificationLineItem.tradeItemID.tradeItemCode;
                aLine_[142] = pShipmentNotificationLineItem.tradeItemID.supplierItemCode;
                aLine_[143] = pShipmentNotificationLineItem.tradeItemID.supplierItemSubCode;
                aLine_[154] = pShipmentNotificationLineItem.tradeItemID.brandName;
                aLine_[157] = pShipmentNotificationLineItem.tradeItemID.brandName_sbcs;
            }
            // Color and size share one four-column layout, with maker code placed before standard
            // code (160/161 and 164/165), followed by the description and its _sbcs variant.
            if (pShipmentNotificationLineItem.color != null)
            {
                aLine_[161] = pShipmentNotificationLineItem.color.standardCode;
                aLine_[160] = pShipmentNotificationLineItem.color.makerCode;
                aLine_[162] = pShipmentNotificationLineItem.color.description;
                aLine_[163] = pShipmentNotificationLineItem.color.description_sbcs;
            }
            if (pShipmentNotificationLineItem.size != null)
            {
                aLine_[165] = pShipmentNotificationLineItem.size.standardCode;
                aLine_[164] = pShipmentNotificationLineItem.size.makerCode;
                aLine_[166] = pShipmentNotificationLineItem.size.description;
                aLine_[167] = pShipmentNotificationLineItem.size.description_sbcs;
            }
            // Tax-exclusive and tax-inclusive prices go to separate columns: 212 and 206 for the
            // buyer price, 187 and 183 for the net price.
            if (pShipmentNotificationLineItem.buyerPrice != null)
            {
                if (pShipmentNotificationLineItem.buyerPrice.taxExclusivePrice != null)
                    aLine_[212] = pShipmentNotificationLineItem.buyerPrice.taxExclusivePrice.ToString();
                if (pShipmentNotificationLineItem.buyerPrice.taxInclusivePrice != null)
                    aLine_[206] = pShipmentNotificationLineItem.buyerPrice.taxInclusivePrice.ToString();
            }
            if (pShipmentNotificationLineItem.netPrice != null)
            {
                if (pShipmentNotificationLineItem.netPrice.taxExclusivePriceSpecified)
                    aLine_[187] = pShipmentNotificationLineItem.netPrice.taxExclusivePrice.ToString();
                if (pShipmentNotificationLineItem.netPrice.taxInclusivePriceSpecified)
                    aLine_[183] = pShipmentNotificationLineItem.netPrice.taxInclusivePrice.ToString();
            }
            if (pShipmentNotificationLineItem.orderQuantity != null)
                aLine_[259] = pShipmentNotificationLineItem.orderQuantity.quantity.ToString();
            // Only quantity is read from shippingQuantity, without checking a Specified flag, so
            // it is written whenever shippingQuantity exists.
            if (pShipmentNotificationLineItem.shippingQuantity != null)
                aLine_[270] = pShipmentNotificationLineItem.shippingQuantity.quantity.ToString();
            // The stockout reason is written whenever stockout exists, but its quantity only when
            // quantitySpecified is true.
            if (pShipmentNotificationLineItem.stockout != null)
            {
                aLine_[93] = pShipmentNotificationLineItem.stockout.reasonCode;
                if (pShipmentNotificationLineItem.stockout.quantitySpecified)
                    aLine_[264] = pShipmentNotificationLineItem.stockout.quantity.ToString();
            }
			if (pShipmentNotificationLineItem.extension != null)
                aLine_[343] = pShipmentNotificationLineItem.extension.ToString();
		}

		/// <summary>
		/// Starts each row by allocating a 431-column array in aLine_, then fills columns 0 to 31
		/// from the header and message. Header columns are filled only when pHeader is non-null.
		/// Only the first Sender and first Receiver are read, each with its identifier value placed
		/// before its authority (1 then 2, 3 then 4).
		/// </summary>
		protected static void CreateHeader(
			StandardBusinessDocumentHeader pHeader,
			MessageType pMessage
		)
		{
			aLine_ = new string[431];

			//------ StandardBusinessDocumentHeader ------
			if (pHeader != null)
			{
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
						// "Test" scopes fill 12 to 14, and every other InstanceIdentifier,
						// FinalReceiver included, fills 15 to 17. A later matching scope
						// overwrites an earlier one, so with scopes FinalReceiver then X, columns
						// 15 to 17 keep X's values.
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
					// Only indexes 0 to 2 are mapped, to column pairs 26-27, 28-29 and 30-31. Any
					// further systemInfo entries match no case and are skipped.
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
					}
				}
			}
		}
	}
}
