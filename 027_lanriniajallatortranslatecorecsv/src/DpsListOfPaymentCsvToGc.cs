/*
 * Turns rows of a payment-notice CSV, already split into string fields, into a
 * StandardBusinessDocument tree. CreateGC builds the header and message from the first row through
 * createHeader. It then walks the rows in order and compares concatenated key strings to decide,
 * for each row, whether to open a new list, payment or appropriation section, while every row adds
 * one line item. Each level is an array grown by one element through the Redim overloads, and each
 * create method gives its new node an empty child array for that purpose. The document being built
 * lives in a thread-static field that createHeader must set before any node is attached, and
 * PushData supplies every column index.
 */
using System;
using System.Text;

using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_payment;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
	/// <summary>
	/// 支払案内CSVからGCへの変換クラスです。
	/// </summary>
	public class DpsListOfPaymentCsvToGc
	{
		/// <summary>
		/// The document under construction is held in a per-thread static field that createHeader
		/// replaces on each call, so concurrent calls to CreateGC on different threads keep separate results.
		/// </summary>
		[ThreadStatic]
		private static StandardBusinessDocument result_;
		/// <summary>
		/// 創造GC変換。
		/// </summary>
		/// <param name="csvData"></param>
		/// <returns></returns>
		public static StandardBusinessDocument CreateGC(string[][] csvData)
		{
			
			// The first row supplies the header and the first node of every level, so csvData must
			// hold at least one row; an empty array makes this index throw
			// IndexOutOfRangeException.
			string[] curLine = csvData[0];
			// createHeader has to run first: it creates the document in result_ and gives
			// message.listOfPayment the empty array that the Redim call below extends.
			createHeader(curLine);
			// Overwrites the Type that createHeader read from the row, so the output carries this
			// literal whatever the CSV says.
			result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_Payment";
			// Opens the chain list, payment, section, line item for the first row; each create
			// method leaves its child array empty, ready for the next Redim at the level below.
			ListOfPaymentType currentObjectList_ = createListOfPaymentType(curLine);
			result_.message.listOfPayment = Redim(result_.message.listOfPayment, currentObjectList_);

			PaymentType currentObject_ = createPaymentType(curLine);
			currentObjectList_.payment = Redim(currentObjectList_.payment, currentObject_);

			PaymentAppropriationSectionType currentClass_ = createAppropriationSectionType(curLine);
			currentObject_.appropriationSection = Redim(currentObject_.appropriationSection, currentClass_);

			PaymentRecordLineItemType currentValue_ = createLineItemType(curLine);
			currentClass_.lineItem = Redim(currentClass_.lineItem, currentValue_);

			// These keys remember the current group at each level. Each key begins with the key of
			// the level above, and fields are joined with no separator, so fields "AB" and "C"
			// give the same text as "A" and "BC".
			string keyList_ = getKey_List(csvData[0]);
			string keyPayer_ = getKeyPayment(csvData[0]);
			string keySale_ = getKeyAppropriationSection(csvData[0]);
			string parentKeySale_ = getKeyLineItem(csvData[0]);

			// With one row, the document already holds exactly one node at each of the four
			// levels.
			if (csvData.Length == 1) return result_;

			// Only adjacent rows are compared, so rows must arrive grouped: list keys X, then Y,
			// then X again produce three list nodes, not two.
			for (int i = 1; i < csvData.Length; i++)
			{
				curLine = csvData[i];
				string curKeyList_ = getKey_List(csvData[i]);
				string curKeyPayer_ = getKeyPayment(csvData[i]);
				string curKeySale_ = getKeyAppropriationSection(csvData[i]);
				string curParentKeySale_ = getKeyLineItem(csvData[i]);
				// A change at an outer level normally changes every inner key too, since they
				// embed it, so the checks below also open a new payment and section under the new
				// list.
				if (!keyList_.Equals(curKeyList_))
				{
					keyList_ = curKeyList_;
					currentObjectList_ = createListOfPaymentType(csvData[i]);
					result_.message.listOfPayment = Redim(result_.message.listOfPayment, currentObjectList_);
				}
				// The new payment is attached to currentObjectList_, which the block above may
				// just have replaced.
				if (!keyPayer_.Equals(curKeyPayer_))
				{
					keyPayer_ = curKeyPayer_;
					currentObject_ = createPaymentType(csvData[i]);
					currentObjectList_.payment = Redim(currentObjectList_.payment, currentObject_);
				}
				// A new section goes under currentObject_, the payment current for this row after
				// the check above.
				if (!keySale_.Equals(curKeySale_))
				{
					keySale_ = curKeySale_;
					currentClass_ = createAppropriationSectionType(csvData[i]);
					currentObject_.appropriationSection = Redim(currentObject_.appropriationSection, currentClass_);
				}
				
				// Line items are never merged: every row after the first adds one, so the number
				// of line items in the document equals the number of rows.
				currentValue_ = createLineItemType(csvData[i]);
				currentClass_.lineItem = Redim(currentClass_.lineItem, currentValue_);

			}
			// The returned object stays referenced by result_ on this thread until the next
			// createHeader call replaces it.
			return result_;

		}
		/// <summary>
		/// リストリストの作成キー。
		/// </summary>
		/// <param name="csvData"></param>
		/// <returns></returns>
		private static string getKey_List(string[] csvData)
		{
			// Builds the list-level key from the buyer and seller identity columns in this order;
			// consecutive rows with equal text here share one ListOfPaymentType.
			return new StringBuilder()
				.Append(csvData[(int)PushData.BuyerGLN])
				.Append(csvData[(int)PushData.BuyerCode])
				.Append(csvData[(int)PushData.BuyerName])
				.Append(csvData[(int)PushData.SellerGLN])
				.Append(csvData[(int)PushData.SellerCode])
				.Append(csvData[(int)PushData.SellerName])
				.ToString();
		}
		/// <summary>
		/// 支払いの作成キー。
		/// </summary>
		/// <param name="csvData"></param>
		/// <returns></returns>
		private static string getKeyPayment(string[] csvData)
		{
			// Extends the list key with payer, period dates, totals, payment location and due-date
			// columns. These are raw CSV strings, so "100" and "100.0" count as different keys.
			return new StringBuilder()
				.Append(getKey_List(csvData))
				.Append(csvData[(int)PushData.PayerGLN])
				.Append(csvData[(int)PushData.PayerName])
				.Append(csvData[(int)PushData.StartDate])
				.Append(csvData[(int)PushData.EndDate])
				.Append(csvData[(int)PushData.PayoutDate])
				.Append(csvData[(int)PushData.CutoffDate])
				.Append(csvData[(int)PushData.PurchaseAmount])
				.Append(csvData[(int)PushData.ReturnAmount])
				.Append(csvData[(int)PushData.OtherAmount])
				.Append(csvData[(int)PushData.BringForwardAmount]) //2010/09/10 D20100910追加
				.Append(csvData[(int)PushData.InterimAmount])	// 2010/09/10 D20100910追加
				.Append(csvData[(int)PushData.CurrentAmount])
				.Append(csvData[(int)PushData.CarriedForwardAmount])
				.Append(csvData[(int)PushData.PaymentLocationGLN])
				.Append(csvData[(int)PushData.PaymentLocationCode])
				.Append(csvData[(int)PushData.paymentDueDate])
				.ToString();
		}


		/// <summary>
		/// 割当セクションための作成キー。
		/// </summary>
		/// <param name="csvData"></param>
		/// <returns></returns>
		private static string getKeyAppropriationSection(string[] csvData)
		{
			// Extends the payment key with the ownership location and its amount columns, which
			// define the appropriation section.
			return new StringBuilder()
				.Append(getKeyPayment(csvData))
				.Append(csvData[(int)PushData.OwnershipLocationGLN])
				.Append(csvData[(int)PushData.OwnershipLocationName])
				.Append(csvData[(int)PushData.PurchaseAmount2])  
				.Append(csvData[(int)PushData.ReturnAmount2])
				.Append(csvData[(int)PushData.OtherAmount2])
				.Append(csvData[(int)PushData.paymentDueDate2])
				.ToString();
		}

		/// <summary>
		/// 明細のための作成キー。
		/// </summary>
		/// <param name="csvData"></param>
		/// <returns></returns>
		private static string getKeyLineItem(string[] csvData)
		{
			// Extends the section key with every line-item column, so the result covers all of a
			// row's business columns but none of the header or version columns.
			return new StringBuilder()
				.Append(getKeyAppropriationSection(csvData))
				.Append(csvData[(int)PushData.LineItemNo])
				.Append(csvData[(int)PushData.PurchaseClassificationCode])
				.Append(csvData[(int)PushData.PaymentPatternCode])
				.Append(csvData[(int)PushData.AccountsPayableDate])
				.Append(csvData[(int)PushData.TradeNumber])
				.Append(csvData[(int)PushData.BuyerCategoryNumber])
				.Append(csvData[(int)PushData.BuyerItemCode])
				.Append(csvData[(int)PushData.BuyerItemSubCode])
				.Append(csvData[(int)PushData.TradeTermCode])
				.Append(csvData[(int)PushData.CostRate])
				.Append(csvData[(int)PushData.PaymentDetailedCode])
				.Append(csvData[(int)PushData.PaymentDetailedName])
				.Append(csvData[(int)PushData.PaymentNote1Value]) //2010/09/10 D20100910
				.Append(csvData[(int)PushData.PaymentNote1Number])
				.Append(csvData[(int)PushData.PaymentNote2Value]) //2010/09/10 D20100910
				.Append(csvData[(int)PushData.PaymentNote2Number])
				.Append(csvData[(int)PushData.PaymentNote3Value]) //2010/09/10 D20100910
				.Append(csvData[(int)PushData.PaymentNote3Number])
				.Append(csvData[(int)PushData.PayableAmount])
				.Append(csvData[(int)PushData.TaxTotal])
				.Append(csvData[(int)PushData.SellingPriceTotal])
				.Append(csvData[(int)PushData.paymentDueDate3])
				.ToString();
		}

		/// <summary>
		/// 配列拡張機能。
		/// </summary>
		/// <param name="src"></param>
		/// <param name="newObj"></param>
		/// <returns></returns>
		private static ListOfPaymentType[] Redim(ListOfPaymentType[] src, ListOfPaymentType newObj)
		{
			// Returns a new array one longer than src with newObj at the end; for example, src of
			// length 2 gives dest of length 3 with newObj at index 2. src must not be null, which
			// is why every parent starts with an empty array. Each append copies the whole array,
			// so n appends cost on the order of n² element copies.
			ListOfPaymentType[] dest = new ListOfPaymentType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}
		/// <summary>
		/// 配列拡張機能。
		/// </summary>
		/// <param name="src"></param>
		/// <param name="newObj"></param>
		/// <returns></returns>
		private static PaymentType[] Redim(PaymentType[] src, PaymentType newObj)
		{
			// Works the same way as the list overload, growing the payments under one list by one
			// element.
			PaymentType[] dest = new PaymentType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}
		/// <summary>
		/// 配列拡張機能。
		/// </summary>
		/// <param name="src"></param>
		/// <param name="newObj"></param>
		/// <returns></returns>
		private static PaymentAppropriationSectionType[] Redim(PaymentAppropriationSectionType[] src, PaymentAppropriationSectionType newObj)
		{
			// Works the same way, growing the sections under one payment by one element.
			PaymentAppropriationSectionType[] dest = new PaymentAppropriationSectionType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}
		/// <summary>
		/// 配列拡張機能。
		/// </summary>
		/// <param name="src"></param>
		/// <param name="newObj"></param>
		/// <returns></returns>
		private static PaymentRecordLineItemType[] Redim(PaymentRecordLineItemType[] src, PaymentRecordLineItemType newObj)
		{
			// CreateGC calls this once per row, so a section with many lines recopies its array
			// for every row it receives.
			PaymentRecordLineItemType[] dest = new PaymentRecordLineItemType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;
			return dest;
		}
		/// <summary>
		/// カレントオブジェクトの作成。
		/// </summary>
		/// <param name="curLine"></param>
		/// <returns></returns>
		private static ListOfPaymentType createListOfPaymentType(string[] curLine)
		{
			// Builds the list node from the buyer, seller and version columns of the row that
			// opened the group; later rows of the same group are not read at this level.
			ListOfPaymentType currentObject = new ListOfPaymentType();
			currentObject.contentVersion = new VersionType();
			currentObject.contentVersion.version = curLine[(int)PushData.ContentsVersion];
			currentObject.documentStructureVersion = new VersionType();
			currentObject.documentStructureVersion.version = curLine[(int)PushData.DocumentStructureVersion];
			currentObject.extensionInformation = new ExtensionInformationType();
			currentObject.extensionInformation.@namespace = curLine[(int)PushData.ExtensionNameSpace];
			currentObject.extensionInformation.version = curLine[(int)PushData.ExtensionVersion];
			currentObject.buyer = new PartyIdentificationWithJdsaType();
			currentObject.buyer.code = curLine[(int)PushData.BuyerCode];
			currentObject.buyer.gln = curLine[(int)PushData.BuyerGLN];
			currentObject.buyer.name = curLine[(int)PushData.BuyerName];
			currentObject.seller = new PartyIdentificationType();
			currentObject.seller.code = curLine[(int)PushData.SellerCode];
			currentObject.seller.gln = curLine[(int)PushData.SellerGLN];
			currentObject.seller.name = curLine[(int)PushData.SellerName];
			// Set to empty rather than left unset, so Redim can append the first payment.
			currentObject.payment = new PaymentType[0];

			return currentObject;
		}
		/// <summary>
		/// カレントオブジェクトの作成。
		/// </summary>
		/// <param name="curLine"></param>
		/// <returns></returns>
		private static PaymentType createPaymentType(string[] curLine)
		{
			// Builds the payment node from the row that opened the payment group.
			PaymentType currentObject = new PaymentType();
			currentObject.paymentInfo = new PartyPaymentInformationType();
			currentObject.paymentInfo.payer = new CorporationIdentificationType();
			currentObject.paymentInfo.payer.gln = curLine[(int)PushData.PayerGLN];
			currentObject.paymentInfo.payer.name = curLine[(int)PushData.PayerName];
			currentObject.paymentInfo.dates = new PartyPaymentInformationTypeDates();
			// Each date is set only when its column is non-empty. DateTime.Parse uses the current
			// culture and throws FormatException on text it cannot read, which aborts the whole
			// conversion.
			if (!string.IsNullOrEmpty(curLine[(int)PushData.StartDate]))
			{
				currentObject.paymentInfo.dates.startDate = DateTime.Parse(curLine[(int)PushData.StartDate]);
			}
			if (!string.IsNullOrEmpty(curLine[(int)PushData.EndDate]))
			{
				currentObject.paymentInfo.dates.endDate = DateTime.Parse(curLine[(int)PushData.EndDate]);
			}
			if (!string.IsNullOrEmpty(curLine[(int)PushData.PayoutDate]))
			{
				currentObject.paymentInfo.dates.payoutDate = DateTime.Parse(curLine[(int)PushData.PayoutDate]);
			}
			if (!string.IsNullOrEmpty(curLine[(int)PushData.CutoffDate]))
			{
				currentObject.paymentInfo.dates.cutoffDate = DateTime.Parse(curLine[(int)PushData.CutoffDate]);
			}
			
			currentObject.paymentInfo.accountsTotal = new AccountsTotalType();

			// Amounts are kept as the CSV strings, with no numeric check.
			currentObject.paymentInfo.accountsTotal.purchaseAmount = curLine[(int)PushData.PurchaseAmount];
			currentObject.paymentInfo.accountsTotal.returnAmount = curLine[(int)PushData.ReturnAmount];
			currentObject.paymentInfo.accountsTotal.otherAmount = curLine[(int)PushData.OtherAmount];
			currentObject.paymentInfo.accounts = new AccountsPayableType();
			currentObject.paymentInfo.accounts.bringForwardAmount = curLine[(int)PushData.BringForwardAmount]; //D20100910追加
			currentObject.paymentInfo.accounts.interimAmount = curLine[(int)PushData.InterimAmount];	//D20100910追加
			currentObject.paymentInfo.accounts.currentAmount = curLine[(int)PushData.CurrentAmount];
			currentObject.paymentInfo.accounts.carriedForwardAmount = curLine[(int)PushData.CarriedForwardAmount];
			
			currentObject.sellerLocation = new OfficeIdentificationType();
			currentObject.sellerLocation.gln = curLine[(int)PushData.PaymentLocationGLN];
			currentObject.sellerLocation.code = curLine[(int)PushData.PaymentLocationCode];
			
			// An empty extension element is attached to every payment.
			currentObject.@extension = new ExtensionType();
			// Set to empty so CreateGC can append the first section straight away.
			currentObject.appropriationSection = new PaymentAppropriationSectionType[0];
			return currentObject;
		}
		/// <summary>
		/// カレントオブジェクトの作成。
		/// </summary>
		/// <param name="curLine"></param>
		/// <returns></returns>
		private static PaymentAppropriationSectionType createAppropriationSectionType(string[] curLine)
		{
			// Builds the section node from the ownership location and its three amount strings,
			// copied unparsed.
			PaymentAppropriationSectionType currentObject = new PaymentAppropriationSectionType();

			currentObject.ownershipLocation = new StoreIdentificationType();
			currentObject.ownershipLocation.gln = curLine[(int)PushData.OwnershipLocationGLN];
			currentObject.ownershipLocation.name = curLine[(int)PushData.OwnershipLocationName];
			currentObject.accountsTotal = new AccountsTotalType();
			currentObject.accountsTotal.purchaseAmount = curLine[(int)PushData.PurchaseAmount2] ;
			currentObject.accountsTotal.returnAmount = curLine[(int)PushData.ReturnAmount2];
			currentObject.accountsTotal.otherAmount = curLine[(int)PushData.OtherAmount2];

			currentObject.@extension = new ExtensionType();
			// Set to empty so CreateGC can append this row's line item right after.
			currentObject.lineItem = new PaymentRecordLineItemType[0];
			return currentObject;
		}
		/// <summary>
		/// カレントオブジェクトの作成。
		/// </summary>
		/// <param name="curLine"></param>
		/// <returns></returns>
		private static PaymentRecordLineItemType createLineItemType(string[] curLine)
		{
			// Builds one line item from a single row; unlike the outer levels, this runs for every
			// row.
			PaymentRecordLineItemType currentObject = new PaymentRecordLineItemType();
			currentObject.number = curLine[(int)PushData.LineItemNo];
			currentObject.tradeSummary = new PaymentTradeSummaryType();
			currentObject.tradeSummary.purchaseClassificationCode = curLine[(int)PushData.PurchaseClassificationCode];
			currentObject.tradeSummary.paymentPatternCode = curLine[(int)PushData.PaymentPatternCode];
			if (!string.IsNullOrEmpty(curLine[(int)PushData.AccountsPayableDate]))
			{
				currentObject.tradeSummary.accountsPayableDate = DateTime.Parse(curLine[(int)PushData.AccountsPayableDate]);
			}
			currentObject.tradeSummary.tradeNumber = curLine[(int)PushData.TradeNumber];

			currentObject.tradeSummary.buyerCategoryNumber = curLine[(int)PushData.BuyerCategoryNumber];
			currentObject.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
			currentObject.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[(int)PushData.BuyerItemCode];
			currentObject.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[(int)PushData.BuyerItemSubCode];
			currentObject.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[(int)PushData.TradeTermCode];

			// costRateSpecified records whether costRate holds a parsed value, so an empty column
			// stays distinguishable from a rate of 0. Decimal.Parse follows the current culture,
			// so "12.5" becomes 12.5m only where the dot is the decimal separator; otherwise it
			// throws or reads differently.
			if (!string.IsNullOrEmpty(curLine[(int)PushData.CostRate]))
			{
				currentObject.tradeSummary.costRate = Decimal.Parse(curLine[(int)PushData.CostRate]);
				currentObject.tradeSummary.costRateSpecified = true;
			}
			else
			{
				currentObject.tradeSummary.costRateSpecified = false;
			}
			currentObject.tradeSummary.paymentDescription = new PaymentDescriptionType();
			currentObject.tradeSummary.paymentDescription.paymentDetailedCode = curLine[(int)PushData.PaymentDetailedCode];
			currentObject.tradeSummary.paymentDescription.paymentDetailedName = curLine[(int)PushData.PaymentDetailedName];
			// There are always three slots. A slot stays null when its value column is empty, so
			// note 2 can be present while note 1 is null. Each note's number is a fixed literal
			// tied to its slot position.
			currentObject.tradeSummary.paymentDescription.notes = new PaymentNoteTypeText[3];
			if (!string.IsNullOrEmpty(curLine[(int)PushData.PaymentNote1Value])) //D20100910
			{
				currentObject.tradeSummary.paymentDescription.notes[0] = new PaymentNoteTypeText();
				currentObject.tradeSummary.paymentDescription.notes[0].number = "01";
				currentObject.tradeSummary.paymentDescription.notes[0].Value = curLine[(int)PushData.PaymentNote1Value];
			}
			if (!string.IsNullOrEmpty(curLine[(int)PushData.PaymentNote2Value])) //D20100910
			{
				currentObject.tradeSummary.paymentDescription.notes[1] = new PaymentNoteTypeText();
				currentObject.tradeSummary.paymentDescription.notes[1].number = "02";
				currentObject.tradeSummary.paymentDescription.notes[1].Value = curLine[(int)PushData.PaymentNote2Value];
			}
			if (!string.IsNullOrEmpty(curLine[(int)PushData.PaymentNote3Value])) //D20100910
			{
				currentObject.tradeSummary.paymentDescription.notes[2] = new PaymentNoteTypeText();
				currentObject.tradeSummary.paymentDescription.notes[2].number = "03";
				currentObject.tradeSummary.paymentDescription.notes[2].Value = curLine[(int)PushData.PaymentNote3Value];
			}
			// Payable, tax and selling-price totals are copied as strings.
			currentObject.accountsPayable = new PayAccountsPayableType();
			currentObject.accountsPayable.payableAmount = curLine[(int)PushData.PayableAmount];
			currentObject.accountsPayable.taxTotal = curLine[(int)PushData.TaxTotal];
			currentObject.accountsPayable.sellingPriceTotal = curLine[(int)PushData.SellingPriceTotal];			
						
			currentObject.@extension = new ExtensionType();

			return currentObject;
		}
		/// <summary>
		/// ヘッダーの作成。
		/// </summary>
		/// <param name="curLine"></param>
		public static void createHeader(string[] curLine)
		{
			// Replaces this thread's document and discards any tree built before. Because this
			// method is public, calling it on its own resets the state that CreateGC builds on.
			result_ = new StandardBusinessDocument();
			// ヘッダー部
			StandardBusinessDocumentHeader headerField = new StandardBusinessDocumentHeader();
			// All header and message values come from the first row only.
			headerField.HeaderVersion = curLine[(int)PushData.SH_HeaderVersion];

			// Exactly one sender and one receiver are written, each identified by its authority
			// and value columns.
			headerField.Sender = new Partner[1];
			headerField.Sender[0] = new Partner();
			headerField.Sender[0].Identifier = new PartnerIdentification();
			headerField.Sender[0].Identifier.Authority = curLine[(int)PushData.SH_PartnerIdentifierAuthority];
			headerField.Sender[0].Identifier.Value = curLine[(int)PushData.SH_PartnerIdentifier];

			headerField.Receiver = new Partner[1];
			headerField.Receiver[0] = new Partner();
			headerField.Receiver[0].Identifier = new PartnerIdentification();
			headerField.Receiver[0].Identifier.Authority = curLine[(int)PushData.SH_PartnerIdentifierAuthority2];
			headerField.Receiver[0].Identifier.Value = curLine[(int)PushData.SH_PartnerIdentifier2];

			headerField.DocumentIdentification = new DocumentIdentification();
			headerField.DocumentIdentification.Standard = curLine[(int)PushData.SH_DocumentIdentificationStandard];
			headerField.DocumentIdentification.TypeVersion = curLine[(int)PushData.SH_DocumentIdentificationTypeVersion];
			headerField.DocumentIdentification.InstanceIdentifier = curLine[(int)PushData.SH_DocumentIdentificationInstanceIdentifier];
			headerField.DocumentIdentification.Type = curLine[(int)PushData.SH_DocumentIdentificationType];
			// Only the exact lowercase strings "true" and "false" set MultipleType. Other text
			// such as "TRUE" leaves it at its default, and a null cell throws.
			if (curLine[(int)PushData.SH_DocumentIdentificationMultipleDocumentsIndicator].Equals("true"))
			{
				headerField.DocumentIdentification.MultipleType = true;
			}
			else if (curLine[(int)PushData.SH_DocumentIdentificationMultipleDocumentsIndicator].Equals("false"))
			{
				headerField.DocumentIdentification.MultipleType = false;
			}
			// 2010/09/10 D20100910
			headerField.DocumentIdentification.CreationDateAndTime = DateTime.Parse(curLine[(int)PushData.SH_CreationDateAndTime]);
			// CreationDateAndTime, just above, is parsed with no empty check, so a blank cell
			// throws FormatException. Three Scope entries always exist; each is filled only when
			// its identifier column is non-empty, and otherwise it stays an empty Scope.
			headerField.BusinessScope = new Scope[3];
			headerField.BusinessScope[0] = new Scope();
			// 2010/09/10 D20100910
			if (!string.IsNullOrEmpty(curLine[(int)PushData.SH_BusinessScopeType1]))
			{
				// The first two scopes take fixed Type and InstanceIdentifier literals and only
				// the identifier from the CSV.
				headerField.BusinessScope[0].Type = "Communication";
				headerField.BusinessScope[0].InstanceIdentifier = "Test";
				headerField.BusinessScope[0].Identifier = curLine[(int)PushData.SH_BusinessScopeType1];
			}
			headerField.BusinessScope[1] = new Scope();
			if (!string.IsNullOrEmpty(curLine[(int)PushData.SH_BusinessScopeType2])) // 2010/09/10 D20100910
			{
				headerField.BusinessScope[1].Type = "Communication";
				headerField.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
				headerField.BusinessScope[1].Identifier = curLine[(int)PushData.SH_BusinessScopeType2];
			}
			headerField.BusinessScope[2] = new Scope();
			// The third scope reads Type and InstanceIdentifier from their own columns. Both the
			// emptiness test and the identifier use the column two positions after
			// SH_BusinessScopeType3.
			if (!string.IsNullOrEmpty(curLine[(int)PushData.SH_BusinessScopeType3 + 2]))
			{
				headerField.BusinessScope[2].Type = curLine[(int)PushData.SH_BusinessScopeType3];
				headerField.BusinessScope[2].InstanceIdentifier = curLine[(int)PushData.SH_BusinessScopeInstanceIdentifier3];
				headerField.BusinessScope[2].Identifier = curLine[(int)PushData.SH_BusinessScopeType3 + 2];
			}

			// メッセージ部
			MessageType messageField = new MessageType();
			// For the message part, the creator identification and the station addresses are
			// copied directly from the row.
			messageField.entityIdentification = new EntityIdentificationType();
			messageField.entityIdentification.uniqueCreatorIdentification = curLine[(int)PushData.SH_entityIdentificationUniqueCreatorIdentification];
			messageField.messageInfo = new MessageInformationType();
			messageField.messageInfo.senderStationAddress = curLine[(int)PushData.SH_SenderStationAddress];
			messageField.messageInfo.ultimateReceiverStationAddress = curLine[(int)PushData.SH_UltimateReceiverStationAddress];
			messageField.messageInfo.immediateReceiverStationAddress = curLine[(int)PushData.SH_ImmediateReceiverStationAddress];
			messageField.messageInfo.numberOfTradingDocuments = curLine[(int)PushData.SH_NumberOfTradingDocuments];
			// Three key/value system-info pairs are always written, even when their cells are
			// empty.
			messageField.messageInfo.systemInfo = new SystemInfoType[3];
			messageField.messageInfo.systemInfo[0] = new SystemInfoType();
			messageField.messageInfo.systemInfo[0].key = curLine[(int)PushData.SH_SystemInfoKey];
			messageField.messageInfo.systemInfo[0].value = curLine[(int)PushData.SH_SystemInfoValue];
			messageField.messageInfo.systemInfo[1] = new SystemInfoType();
			messageField.messageInfo.systemInfo[1].key = curLine[(int)PushData.SH_SystemInfoKey2];
			messageField.messageInfo.systemInfo[1].value = curLine[(int)PushData.SH_SystemInfoValue2];
			messageField.messageInfo.systemInfo[2] = new SystemInfoType();
			messageField.messageInfo.systemInfo[2].key = curLine[(int)PushData.SH_SystemInfoKey3];
			messageField.messageInfo.systemInfo[2].value = curLine[(int)PushData.SH_SystemInfoValue3];

			result_.StandardBusinessDocumentHeader = headerField;
			// Set to an empty array so CreateGC's first Redim has an array to extend.
			messageField.listOfPayment = new ListOfPaymentType[0];
			result_.message = messageField;
		}
	}
}
