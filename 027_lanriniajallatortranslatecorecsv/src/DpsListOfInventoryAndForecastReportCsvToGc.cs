/*
 * Turns rows of CSV fields into one nested StandardBusinessDocument: a header, then lists of
 * reports, reports, line items, and shipping-desired entries beneath each line item. CreateGC
 * first builds the header and one node of each level from row 0. It then walks the remaining rows
 * in order and compares each row's composite keys with those of the previous row. A changed key
 * starts a new node at that level. Each key contains the key of the level above, so a change at an
 * outer level also starts new nodes at every inner level. All nodes are appended to the document
 * held in a per-thread static field, which createHeader replaces.
 */
using System;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_inventoryandforecastreport;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0 
{
	/// <summary>
	/// Holds only static members. The node currently being filled at each level lives in CreateGC's
	/// locals, and the document lives in result_.
	/// </summary>
	public class DpsListOfInventoryAndForecastReportCsvToGc
	{
		/// <summary>
		/// createHeader replaces this field and CreateGC returns it. A document returned by an
		/// earlier call keeps its own contents when a later call builds a new one.
		/// </summary>
		[ThreadStatic]
		private static StandardBusinessDocument result_ = null;
		
		/// <summary>
		/// Builds one document from rows that share a header; only the first row supplies the
		/// header fields. csvData must hold at least one row, and every row must have at least 349
		/// columns, since the highest index read is 348. The document is kept in a per-thread static
		/// field, so calls on different threads each build their own result.
		/// </summary>
		public static StandardBusinessDocument CreateGC(String[][] csvData)
		{

			// An empty csvData throws IndexOutOfRangeException here, before anything is built.
			String[] firstLine = (String[]) csvData[0];
			
			// Must run first, because it creates result_ and its message, and every later step
			// appends into those.
			createHeader(firstLine);
			// Overwrites the Type that createHeader copied from column 8, so that column has no
			// effect on the result.
			result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_InventoryAndForecastReport";
						
			// Each create method gives its node an empty child array, so the Redim calls below
			// always receive a non-null source.
			ListOfInventoryAndForecastReportType objListOfInventoryAndForecastReportType = createListOfInventoryAndForecastReportType(firstLine);
			
			result_.message.listOfInventoryAndForecastReport = Redim(result_.message.listOfInventoryAndForecastReport, objListOfInventoryAndForecastReportType);		
			
			InventoryAndForecastReportType objInventoryAndForecastReportType = createInventoryAndForecastReport(firstLine);
			
			objListOfInventoryAndForecastReportType.inventoryAndForecastReport = Redim(objListOfInventoryAndForecastReportType.inventoryAndForecastReport, objInventoryAndForecastReportType);			
						
			InventoryAndForecastReportLineItemType objInventoryAndForecastReportLineItemType = createLineItem(firstLine);
			
			objInventoryAndForecastReportType.lineItem = Redim(objInventoryAndForecastReportType.lineItem, objInventoryAndForecastReportLineItemType);
											
			ShippingDesiredInformationType objShippingDesiredInformationType = createShippingDesiredInfo(firstLine);
			
			objInventoryAndForecastReportLineItemType.shippingDesiredInfo = Redim(objInventoryAndForecastReportLineItemType.shippingDesiredInfo, objShippingDesiredInformationType);
												
			// These hold the keys of the previous row. The loop compares against them with string
			// equality, so grouping only joins rows that are adjacent.
			String bufferKeyOfListOfInventoryAndForecastReport = getKey_List(csvData[0]);
			String bufferKeyOfInventoryAndForecastReport = getKeyInventoryAndForecastReport(csvData[0]);
			String bufferKeyOfLineItem = getKeyLineItem(csvData[0]);
			String bufferKeyOfShippingDesiredInfo = getKeyShippingDesiredInfo(csvData[0]);
			
			// With one row the loop below would not run anyway, so this return gives the same
			// result as falling through.
			if(csvData.Length == 1)
			{
				return result_;	
			}
						
			// Example: rows A, B, C. A and B match on the line-item key but differ in column 346,
			// and C has a different column 68. A and B then yield one line item with two shipping
			// entries. C changes the report key, so it gets a new report holding a new line item
			// with one shipping entry.
			for(Int32 i = 1; i < csvData.Length; i ++)
			{
				firstLine = (String[])csvData[i];
				
				String currentKeyOfListOfInventoryAndForecastReport = getKey_List(firstLine);
				String currentKeyOfInventoryAndForecastReport = getKeyInventoryAndForecastReport(firstLine);
				String currentKeyOfLineItem = getKeyLineItem(firstLine);
				String currentKeyOfShippingDesiredInfo = getKeyShippingDesiredInfo(firstLine);
				
				// A new list is started only here. A row whose list key matches the previous row
				// stays in the current list, even if its version columns 40–43 differ, and the
				// list keeps the values from its first row.
				if(!bufferKeyOfListOfInventoryAndForecastReport.Equals(currentKeyOfListOfInventoryAndForecastReport))
				{
					bufferKeyOfListOfInventoryAndForecastReport = currentKeyOfListOfInventoryAndForecastReport;
					objListOfInventoryAndForecastReportType = createListOfInventoryAndForecastReportType(firstLine);
					result_.message.listOfInventoryAndForecastReport = Redim(result_.message.listOfInventoryAndForecastReport, objListOfInventoryAndForecastReportType);
				}
								
				// When the list key changed above, this key changes too, because it embeds the
				// list key. The new report is therefore appended under the new list, not the old
				// one.
				if(!bufferKeyOfInventoryAndForecastReport.Equals(currentKeyOfInventoryAndForecastReport))
				{
					bufferKeyOfInventoryAndForecastReport = currentKeyOfInventoryAndForecastReport;
					objInventoryAndForecastReportType = createInventoryAndForecastReport(firstLine);
					objListOfInventoryAndForecastReportType.inventoryAndForecastReport = Redim(objListOfInventoryAndForecastReportType.inventoryAndForecastReport, objInventoryAndForecastReportType);
				}
				
				if(!bufferKeyOfLineItem.Equals(currentKeyOfLineItem))
				{
					bufferKeyOfLineItem = currentKeyOfLineItem;
					objInventoryAndForecastReportLineItemType = createLineItem(firstLine);
					objInventoryAndForecastReportType.lineItem = Redim(objInventoryAndForecastReportType.lineItem, objInventoryAndForecastReportLineItemType);
				}
				
				// There is no key check at this level: every row, including one with a repeated
				// shipping key, adds its own shipping-desired entry.
				objShippingDesiredInformationType = createShippingDesiredInfo(firstLine);
				objInventoryAndForecastReportLineItemType.shippingDesiredInfo = Redim(objInventoryAndForecastReportLineItemType.shippingDesiredInfo, objShippingDesiredInformationType);
				
			}
			
			
			return result_;
		}
		
		/// <summary>
		/// Built from the buyer gln, code and name (columns 52, 56, 53) and the seller gln, name
		/// and code (44, 46, 45). The values are concatenated with no separator.
		/// </summary>
		private static String getKey_List(String[] csvData)
        {
        	return new StringBuilder().Append(csvData[52]).Append(csvData[56]).Append(csvData[53]).Append(csvData[44])
        		                      .Append(csvData[46]).Append(csvData[45]).ToString();
        }
        /// <summary>
        /// Adds the ship-to and seller-location columns (68, 69, 47, 50) to the list key. It also
        /// adds column 341, which splits reports even though createInventoryAndForecastReport fills
        /// no field from it.
        /// </summary>
        private static String getKeyInventoryAndForecastReport(String[] csvData)
        {
        	return new StringBuilder()
        	.Append(getKey_List(csvData))
        	.Append(csvData[68]).Append(csvData[69])
        	.Append(csvData[47]).Append(csvData[50]).Append(csvData[341])
        	.ToString();
        }
        
        /// <summary>
        /// Covers every column that createLineItem reads, plus column 342. Two rows that would
        /// produce different line-item fields therefore never share one line item.
        /// </summary>
        private static String getKeyLineItem(String[] csvData)
        {
           return new StringBuilder()
            .Append(getKeyInventoryAndForecastReport(csvData))
            .Append(csvData[117]).Append(csvData[75]).Append(csvData[145]).Append(csvData[79]).Append(csvData[149]).Append(csvData[178]).Append(csvData[148])		         		
		    .Append(csvData[306]).Append(csvData[282]).Append(csvData[280]) 		
		    .Append(csvData[140]).Append(csvData[142]).Append(csvData[143]).Append(csvData[154]).Append(csvData[157]).Append(csvData[160])
		    .Append(csvData[162]).Append(csvData[163]).Append(csvData[164]).Append(csvData[166]).Append(csvData[167])
		    .Append(csvData[212]).Append(csvData[206]).Append(csvData[211]).Append(csvData[204]).Append(csvData[342])
		    .ToString();
           
        }
        
        /// <summary>
        /// Computed for every row, but CreateGC never compares it; shipping entries are appended
        /// unconditionally.
        /// </summary>
        private static String getKeyShippingDesiredInfo(String[] csvData)
        {
        	return new StringBuilder().Append(getKeyLineItem(csvData))
        	.Append(csvData[346]).Append(csvData[347]).Append(csvData[348])
        	.ToString();
        }
		
		/// <summary>
		/// Appends by copying into an array one element longer. Each append costs time proportional
		/// to the current length, and the caller must store the returned array. The three overloads
		/// below do the same for the other node types.
		/// </summary>
		private static ListOfInventoryAndForecastReportType[] Redim(ListOfInventoryAndForecastReportType[] src, ListOfInventoryAndForecastReportType newObj)
		{
			ListOfInventoryAndForecastReportType[] dest = new ListOfInventoryAndForecastReportType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;				
						
		}
		private static InventoryAndForecastReportType[] Redim(InventoryAndForecastReportType[] src, InventoryAndForecastReportType newObj)
		{
			InventoryAndForecastReportType[] dest = new InventoryAndForecastReportType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;			
						
		}		
		
		private static InventoryAndForecastReportLineItemType[] Redim(InventoryAndForecastReportLineItemType[] src, InventoryAndForecastReportLineItemType newObj)
		{
			InventoryAndForecastReportLineItemType[] dest = new InventoryAndForecastReportLineItemType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}
		
		private static ShippingDesiredInformationType[] Redim(ShippingDesiredInformationType[] src, ShippingDesiredInformationType newObj)
		{
			ShippingDesiredInformationType[] dest = new ShippingDesiredInformationType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}

		private static ListOfInventoryAndForecastReportType createListOfInventoryAndForecastReportType(String[] curLine)
		{
			ListOfInventoryAndForecastReportType listOfInventoryAndForecastReportType = new ListOfInventoryAndForecastReportType();
			
			listOfInventoryAndForecastReportType.contentVersion = new VersionType();
			listOfInventoryAndForecastReportType.contentVersion.version = curLine[40];
			listOfInventoryAndForecastReportType.documentStructureVersion = new VersionType();
			listOfInventoryAndForecastReportType.documentStructureVersion.version = curLine[41];
			listOfInventoryAndForecastReportType.extensionInformation = new ExtensionInformationType();
			listOfInventoryAndForecastReportType.extensionInformation.@namespace = curLine[42];
			listOfInventoryAndForecastReportType.extensionInformation.version = curLine[43];
			
			listOfInventoryAndForecastReportType.buyer = new PartyIdentificationWithJdsaType();
			listOfInventoryAndForecastReportType.buyer.code = curLine[56];
			listOfInventoryAndForecastReportType.buyer.gln = curLine[52];
			listOfInventoryAndForecastReportType.buyer.name = curLine[53];
			
			listOfInventoryAndForecastReportType.seller = new PartyIdentificationType();
			listOfInventoryAndForecastReportType.seller.code = curLine[46];
			listOfInventoryAndForecastReportType.seller.gln = curLine[44];
			listOfInventoryAndForecastReportType.seller.name = curLine[45];
			
			// Starts empty so Redim can append the first report.
			listOfInventoryAndForecastReportType.inventoryAndForecastReport = new InventoryAndForecastReportType[0];
			
						
			return listOfInventoryAndForecastReportType;
		}
		
		/// <summary>
		/// Only the ship-to and seller-location columns are mapped. The extension is left as an
		/// empty object.
		/// </summary>
		private static InventoryAndForecastReportType createInventoryAndForecastReport(String[] curLine)
		{
			InventoryAndForecastReportType inventoryAndForecastReport = new InventoryAndForecastReportType();

			inventoryAndForecastReport.shipTo = new StoreIdentificationType();
			inventoryAndForecastReport.shipTo.gln = curLine[68];
			inventoryAndForecastReport.shipTo.name = curLine[69];
			
			inventoryAndForecastReport.sellerLocation = new OfficeIdentificationType();
			inventoryAndForecastReport.sellerLocation.gln = curLine[47];
			inventoryAndForecastReport.sellerLocation.code = curLine[50];
			inventoryAndForecastReport.extension = new ExtensionType();
			
			// Starts empty so Redim can append the first line item.
			inventoryAndForecastReport.lineItem = new InventoryAndForecastReportLineItemType[0];
						
			return inventoryAndForecastReport;
		}
		
		
		/// <summary>
		/// The text columns are copied as they are, prices included. Only the inventory date and
		/// quantities are converted.
		/// </summary>
		private static InventoryAndForecastReportLineItemType createLineItem(String[] curLine)
		{
			InventoryAndForecastReportLineItemType inventoryAndForecastReportLineItemType = new InventoryAndForecastReportLineItemType();
			inventoryAndForecastReportLineItemType.number = curLine[117];
			
			inventoryAndForecastReportLineItemType.tradeSummary = new InventoryAndForecastReportTradeSummaryDetailType();
						
			inventoryAndForecastReportLineItemType.tradeSummary.tradeTermInfo = new TradeTermInformationType();
			inventoryAndForecastReportLineItemType.tradeSummary.tradeTermInfo.sellingLocationCode = curLine[75];
			inventoryAndForecastReportLineItemType.tradeSummary.tradeTermInfo.buyerCategoryNumber = curLine[145];
			inventoryAndForecastReportLineItemType.tradeSummary.tradeTermInfo.buyingClassificationCode = curLine[79];
			
			inventoryAndForecastReportLineItemType.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
			inventoryAndForecastReportLineItemType.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
			inventoryAndForecastReportLineItemType.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
			inventoryAndForecastReportLineItemType.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];
						
			inventoryAndForecastReportLineItemType.inventoryInfo = new InventoryAndForecastInformationType();
			// An empty date column leaves date unassigned. A non-empty value that
			// Convert.ToDateTime cannot parse under the current culture throws FormatException and
			// aborts the whole conversion.
			if(!String.IsNullOrEmpty(curLine[306]))
			{
				inventoryAndForecastReportLineItemType.inventoryInfo.date =  Convert.ToDateTime(curLine[306]);
			}
			
			// Unlike realQuantity below, no Specified flag is set here, so an empty column just
			// leaves bookQuantity unassigned.
			if(!String.IsNullOrEmpty(curLine[282]))
			{
			inventoryAndForecastReportLineItemType.inventoryInfo.bookQuantity = Convert.ToDecimal(curLine[282]);
			}
			
			// The Specified flag follows the column: set to true only when a value was converted,
			// and set to false otherwise.
			if(!String.IsNullOrEmpty(curLine[280]))
			{
			inventoryAndForecastReportLineItemType.inventoryInfo.realQuantity = Convert.ToDecimal(curLine[280]);
			inventoryAndForecastReportLineItemType.inventoryInfo.realQuantitySpecified = true;
			}else{
			inventoryAndForecastReportLineItemType.inventoryInfo.realQuantitySpecified = false;	
			}
		
			inventoryAndForecastReportLineItemType.tradeItemID = new TradeItemIdentificationType();
			inventoryAndForecastReportLineItemType.tradeItemID.tradeItemCode = curLine[140];
			inventoryAndForecastReportLineItemType.tradeItemID.supplierItemCode = curLine[142];
			inventoryAndForecastReportLineItemType.tradeItemID.supplierItemSubCode = curLine[143];
			inventoryAndForecastReportLineItemType.tradeItemID.brandName = curLine[154];
			inventoryAndForecastReportLineItemType.tradeItemID.brandName_sbcs = curLine[157];
			
			inventoryAndForecastReportLineItemType.color = new TradeItemColorDescriptionWithStandardType();
			inventoryAndForecastReportLineItemType.color.makerCode = curLine[160];
			inventoryAndForecastReportLineItemType.color.description = curLine[162];
			inventoryAndForecastReportLineItemType.color.description_sbcs = curLine[163];
			
			inventoryAndForecastReportLineItemType.size = new TradeItemSizeDescriptionWithStandardType();
			inventoryAndForecastReportLineItemType.size.makerCode = curLine[164];
			inventoryAndForecastReportLineItemType.size.description = curLine[166];
			inventoryAndForecastReportLineItemType.size.description_sbcs = curLine[167];
			
			inventoryAndForecastReportLineItemType.buyerPrice = new PriceInformationType();
			inventoryAndForecastReportLineItemType.buyerPrice.taxExclusivePrice = curLine[212];
			inventoryAndForecastReportLineItemType.buyerPrice.taxInclusivePrice = curLine[206];
			
			inventoryAndForecastReportLineItemType.makerPrice = new PriceInformationType();
			inventoryAndForecastReportLineItemType.makerPrice.taxExclusivePrice = curLine[211];
			inventoryAndForecastReportLineItemType.makerPrice.taxInclusivePrice = curLine[204];
			
			inventoryAndForecastReportLineItemType.extension = new ExtensionType();
			
			// Starts empty so Redim can append shipping entries for this item.
			inventoryAndForecastReportLineItemType.shippingDesiredInfo = new ShippingDesiredInformationType[0];
			
		
						
			return inventoryAndForecastReportLineItemType;
		}
		
		/// <summary>
		/// When column 346 is empty, the entry comes back with no fields set and both Specified
		/// flags unassigned, and CreateGC still appends it.
		/// </summary>
		private static ShippingDesiredInformationType createShippingDesiredInfo(String[] curLine)
		{
			ShippingDesiredInformationType shippingDesiredInfo = new ShippingDesiredInformationType();
			
			// Columns 347 and 348 are read only when the number in 346 is present. A date or
			// quantity without a number is ignored.
			if(!String.IsNullOrEmpty(curLine[346]))
			{
				shippingDesiredInfo.number = curLine[346];
				if(!String.IsNullOrEmpty(curLine[347]))
				{
					shippingDesiredInfo.date = Convert.ToDateTime(curLine[347]);
					shippingDesiredInfo.dateSpecified = true;
				}else{
					shippingDesiredInfo.dateSpecified = false;
				}
				
				if(!String.IsNullOrEmpty(curLine[348]))
				{
					shippingDesiredInfo.quantity = Convert.ToDecimal(curLine[348]);
					shippingDesiredInfo.quantitySpecified = true;
				}else{
					shippingDesiredInfo.quantitySpecified = false;
				}
			}
			return shippingDesiredInfo;
			
		}
		
		/// <summary>
		/// Only columns 0–31 are read here. Because it is public and replaces result_, calling it
		/// on its own also discards the document under construction on this thread.
		/// </summary>
		public static void createHeader(String[] curLine)
		{
			// Starting a fresh document here is what keeps one CreateGC call's rows out of the
			// next call's result.
			result_ = new StandardBusinessDocument();
			StandardBusinessDocumentHeader standardBusinessDocumentHeader = new StandardBusinessDocumentHeader();
			
			standardBusinessDocumentHeader.HeaderVersion = curLine[0];
			
			standardBusinessDocumentHeader.Sender=new Partner[1];
			standardBusinessDocumentHeader.Sender[0]=new Partner();
			standardBusinessDocumentHeader.Sender[0].Identifier = new PartnerIdentification();
			standardBusinessDocumentHeader.Sender[0].Identifier.Authority = curLine[2];
			standardBusinessDocumentHeader.Sender[0].Identifier.Value = curLine[1];
			
			standardBusinessDocumentHeader.Receiver=new Partner[1];
			standardBusinessDocumentHeader.Receiver[0]=new Partner();
			standardBusinessDocumentHeader.Receiver[0].Identifier = new  PartnerIdentification();
			standardBusinessDocumentHeader.Receiver[0].Identifier.Authority = curLine[4];
			standardBusinessDocumentHeader.Receiver[0].Identifier.Value = curLine[3];
			
			standardBusinessDocumentHeader.DocumentIdentification = new DocumentIdentification();
			standardBusinessDocumentHeader.DocumentIdentification.Standard = curLine[5];
			standardBusinessDocumentHeader.DocumentIdentification.TypeVersion = curLine[6];
			standardBusinessDocumentHeader.DocumentIdentification.InstanceIdentifier = curLine[7];
			standardBusinessDocumentHeader.DocumentIdentification.Type = curLine[8];
			
			// The match is case-sensitive. Any value other than exactly "true" or "false", such as
			// "True" or an empty string, leaves MultipleType unassigned.
			if(curLine[9].Equals("true"))
			{
				standardBusinessDocumentHeader.DocumentIdentification.MultipleType = true;
			}else if(curLine[9].Equals("false"))
			{
				standardBusinessDocumentHeader.DocumentIdentification.MultipleType = false;
			}
			
			// DateTime.Parse throws on an empty or unparseable column 10, so this header column is
			// effectively required.
			standardBusinessDocumentHeader.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[10]);
			
			// Always three slots. Each one is created even when its identifier column is empty,
			// and it is then left with no fields set.
			standardBusinessDocumentHeader.BusinessScope = new Scope[3];
			standardBusinessDocumentHeader.BusinessScope[0] = new Scope();
			
			if(!String.IsNullOrEmpty(curLine[14]))
			{
				// Slots 0 and 1 use fixed Type and InstanceIdentifier values and take only the
				// identifier from the row (columns 14 and 17).
				standardBusinessDocumentHeader.BusinessScope[0].Type = "Communication";
				standardBusinessDocumentHeader.BusinessScope[0].InstanceIdentifier = "Test";
				standardBusinessDocumentHeader.BusinessScope[0].Identifier = curLine[14];
			}
			
			standardBusinessDocumentHeader.BusinessScope[1] = new Scope();
			if(!String.IsNullOrEmpty(curLine[17]))
			{
				standardBusinessDocumentHeader.BusinessScope[1].Type = "Communication";
				standardBusinessDocumentHeader.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
				standardBusinessDocumentHeader.BusinessScope[1].Identifier = curLine[17];
			}
			
			standardBusinessDocumentHeader.BusinessScope[2] = new Scope();
			// Slot 2 takes Type and InstanceIdentifier from columns 18 and 19, but only when the
			// identifier in column 20 is present.
			if(!String.IsNullOrEmpty(curLine[20]))
			{
				standardBusinessDocumentHeader.BusinessScope[2].Type = curLine[18];
				standardBusinessDocumentHeader.BusinessScope[2].InstanceIdentifier = curLine[19];
				standardBusinessDocumentHeader.BusinessScope[2].Identifier = curLine[20];
			}

			MessageType messageType = new MessageType();
			
			messageType.entityIdentification = new EntityIdentificationType();
			messageType.entityIdentification.uniqueCreatorIdentification = curLine[21];
			
			messageType.messageInfo = new MessageInformationType();
			messageType.messageInfo.senderStationAddress = curLine[22];
			messageType.messageInfo.ultimateReceiverStationAddress = curLine[23];
			messageType.messageInfo.immediateReceiverStationAddress = curLine[24];
			messageType.messageInfo.numberOfTradingDocuments = curLine[25];
			
			// Always three key/value pairs from columns 26–31, with no check for empty values.
			messageType.messageInfo.systemInfo = new SystemInfoType[3];
			messageType.messageInfo.systemInfo[0] = new SystemInfoType();
			messageType.messageInfo.systemInfo[0].key = curLine[26];
			messageType.messageInfo.systemInfo[0].value = curLine[27];
			
			messageType.messageInfo.systemInfo[1] = new SystemInfoType();
			messageType.messageInfo.systemInfo[1].key = curLine[28];
			messageType.messageInfo.systemInfo[1].value = curLine[29];

			messageType.messageInfo.systemInfo[2] = new SystemInfoType();
			messageType.messageInfo.systemInfo[2].key = curLine[30];
			messageType.messageInfo.systemInfo[2].value = curLine[31];
			
			result_.StandardBusinessDocumentHeader = standardBusinessDocumentHeader;
						
			// Starts empty so CreateGC's first Redim appends the first list.
			messageType.listOfInventoryAndForecastReport = new ListOfInventoryAndForecastReportType[0];


			result_.message = messageType;
					
		}
	}
}
