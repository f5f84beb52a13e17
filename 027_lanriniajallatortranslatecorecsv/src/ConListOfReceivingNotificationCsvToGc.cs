/*
 * Turns a table of CSV rows, each already split into fields, into one StandardBusinessDocument.
 * The header and message envelope come from the first row. Below that sits a four-level tree:
 * notification lists, receivings, receiving notifications and line items. CreateGC walks the rows
 * in order and compares cumulative key strings built from chosen columns against the previous row.
 * When a key changes, it opens a new node at that level. Each Redim overload appends a node to its
 * parent's array. The document under construction lives in a per-thread static field that
 * createHeader must set before anything else touches it.
 */
using System;
using System.Text;
using lanrinia.jallator.translate.common.department.v1_0.gc.consignment_receivingnotification;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0 {
    /// <summary>
    /// Stateless apart from the thread-static result_, so all members are static and the class is
    /// never instantiated.
    /// </summary>
    public class ConListOfReceivingNotificationCsvToGc {

        /// <summary>
        /// Because of ThreadStatic, each thread has its own copy, so parallel conversions on
        /// different threads do not share a document. Calls on the same thread reuse the field, and
        /// createHeader replaces the previous document with a fresh one.
        /// </summary>
        [ThreadStatic]
        private static StandardBusinessDocument result_;

        /// --------------------------------------
        /// <summary>CSV DATA ÇÖòÝ CCG ÚëÇ ó¡Êó§Û¡ñ</summary>
        /// <param name="csvData"></param>
        /// <returns></returns>
        /// --------------------------------------
        public static StandardBusinessDocument CreateGC(string[][] csvData)
        {
			// csvData must hold at least one row, because row 0 is read before any length check.
			// Every row must have at least 344 fields, because the highest column index read
			// anywhere is 343. A shorter row raises IndexOutOfRangeException.
			string[] curLine = csvData[0];

            #region ³«ÃÞ¯ÀÊÝÎñ
            // ³«ÃÞ¯ÀÊÝÎñÅå½Ýè
			createHeader(curLine);

            // ÅÎ¼ÌÊÞØ¼ÛÉ¯ÀÊÝÎñ
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "Consignment_ReceivingNotification";
            #endregion

            #region ListOfReceivingNotification
			// ºÝÏÌÆ±ÚÑÉÃÞ·Ê®ÝÅÍñ¢¦£¬¦£
			ListOfReceivingNotificationType listOfReceivingNotificationTypeTemp = createListOfReceivingNotificationType (curLine);
			// Redim returns a new, longer array rather than growing the old one, so its result
			// must be assigned back to the parent field.
			result_.message.listOfReceivingNotification = Redim (result_.message.listOfReceivingNotification, listOfReceivingNotificationTypeTemp);
			#endregion
			
            #region Receiving
			// ³ÚÉÃÞ·Ê®ÝÌÆ±ÚÑÉÃÞ·Ê®ÝÅÍñ
			ReceivingType receivingTypeTemp = createReceivingType (curLine);
			// The receiving is attached to the list node just created, and the later nodes follow
			// the same chain. The first row therefore always yields exactly one node at each of
			// the four levels.
			listOfReceivingNotificationTypeTemp.receiving = Redim (listOfReceivingNotificationTypeTemp.receiving, receivingTypeTemp);
            #endregion

            #region ReceivingNotification
			// Ý²ÓÂàÝÃÞ·Ê®Ý
			ReceivingNotificationType receivingNotificationTypeTemp = createReceivingNotificationType (curLine);
			receivingTypeTemp.receivingNotification = Redim (receivingTypeTemp.receivingNotification, receivingNotificationTypeTemp);
            #endregion

            #region LineItem
			// LineItem
			ReceivingNotificationLineItemType lineItemTypeTemp = createLineItemType (curLine);
			receivingNotificationTypeTemp.lineItem = Redim (receivingNotificationTypeTemp.lineItem, lineItemTypeTemp);
            #endregion

			// These hold the first row's keys so the loop can detect, row by row, where a group
			// boundary falls.
			string listKeyOld = getKey_List (csvData[0]);
			string receivingKeyOld = getKey_Receiving (csvData[0]);
			string receivingNotificationKeyOld = getKey_ReceivingNotification (csvData[0]);
			string lineItemKeyOld = getKey_lineItem (csvData[0]);

			// CSVÃÞ¨ÀÈÄÃÞÙÓÃÞ¨ÀàÜÀÝÈÞØÄÞÙÉú×¯Ä
			if (csvData.Length == 1) {
				return result_;
			}
            #region ½ÅÎÞ¯ÀêµàÞ®
			// Rows must arrive sorted or grouped by their keys. A key that reappears after a
			// different one starts a new node rather than rejoining the earlier one.
			for (int i = 1; i < csvData.Length; i++)
			{

				curLine = csvData [i];
				string listKeyNew = getKey_List (curLine);
				string receivingKeyNew = getKey_Receiving (curLine);
				string receivingNotificationKeyNew = getKey_ReceivingNotification (curLine);
				string lineItemKeyNew = getKey_lineItem (curLine);

				// The levels are checked from the top down, and the order matters. Each lower key
				// contains the upper key, so a change at one level also changes every key below
				// it. Example: if rows 0 and 1 share a list key but row 2 differs, row 2 creates a
				// new list, receiving and notification. Because the Temp variables have been
				// updated by then, each new child lands under the new parent.
				if (listKeyOld.Equals (listKeyNew) == false) 
				{
					listKeyOld = listKeyNew;
					// ºÝÏÌÆ±ÚÑ
					listOfReceivingNotificationTypeTemp = createListOfReceivingNotificationType (curLine);
					result_.message.listOfReceivingNotification = Redim (result_.message.listOfReceivingNotification, listOfReceivingNotificationTypeTemp);

				}
				// Reached with listOfReceivingNotificationTypeTemp already pointing at the current
				// list, whether it was newly created above or carried over from earlier rows.
				if (receivingKeyOld.Equals (receivingKeyNew) == false) {
					receivingKeyOld = receivingKeyNew;
					// ³Ú
					receivingTypeTemp = createReceivingType (curLine);
					listOfReceivingNotificationTypeTemp.receiving = Redim (listOfReceivingNotificationTypeTemp.receiving, receivingTypeTemp);
				}
				// A new notification is attached to whichever receiving is current after the
				// previous check.
				if (receivingNotificationKeyOld.Equals (receivingNotificationKeyNew) == false) {
					receivingNotificationKeyOld = receivingNotificationKeyNew;
					// Ý²ÓÂàÝÃÞ·Ê®Ý
					receivingNotificationTypeTemp = createReceivingNotificationType (curLine);
					receivingTypeTemp.receivingNotification = Redim (receivingTypeTemp.receivingNotification, receivingNotificationTypeTemp);
				}
				// A line item is appended for every row, including the first row of a new group,
				// so the total number of line items always equals csvData.Length.
				lineItemTypeTemp = createLineItemType (curLine);
				receivingNotificationTypeTemp.lineItem = Redim (receivingNotificationTypeTemp.lineItem, lineItemTypeTemp);

			}
			#endregion
			// The same object is still referenced by result_. A later CreateGC or createHeader
			// call on this thread replaces the field but leaves this returned reference intact.
			return result_;
        }
			
        /// <summary>
        /// Concatenates columns 52, 56, 53, 44, 46 and 45 with no separator. These are the same
        /// columns that createListOfReceivingNotificationType copies into buyer and seller, so rows
        /// that agree on those fields share one list node.
        /// </summary>
        private static string getKey_List(string[] csvData)
        {
			StringBuilder bulder = new StringBuilder();
			bulder.Append (csvData [52]);	// ³¨ÀÝèÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)
			bulder.Append (csvData [56]);	// ÃÞÝÓÏÁ¾×ÝÊÞØÊ×ÝÅ(ÃÞÝÓÏÁ¶½Ö¯ÀÊ×ÝÅ/¶¯ÀµÓÏÁ¶½Ö¯ÀÊ×ÝÅ)(JDSAÃÞÝÓÏÁ¶½Ö¯ÀÊ×ÝÅ)
			bulder.Append (csvData [53]);	// ÃÞÝÓÏÁ¾×ÝÊÞØÊ×ÝÅÌ¾¼Þ®Ý
			bulder.Append (csvData [44]);	// ³³Û°ÑÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)
			bulder.Append (csvData [46]);	// âèÀÞÜÀÝÇÝ×²ÏÁ¾×ÝÊÞØÊ×ÝÅ(âèÀÞÜÀÝÇÝ×²Ï¶½Ö¯ÀÊ×ÝÅ/âèÀÞÜÀÝÇÝ×²Ï¶¯ÀµÓÏÁ¶½Ö¯ÀÊ×ÝÅ)
			bulder.Append (csvData [45]);	// âèÀÞÜÀÝÇÝ×²ÏÁ¾×ÝÊÞØÊ×ÝÅÌ¾¼Þ®Ý

			return bulder.ToString();
        }
			
        /// <summary>
        /// Prefixes the list key, so a different list always produces a different receiving key. It
        /// then appends the columns read by createReceivingType plus columns 288, 47, 50 and 341.
        /// </summary>
        private static string getKey_Receiving(string[] csvData)
        {
			StringBuilder bulder = new StringBuilder();
			bulder.Append (getKey_List (csvData));
			bulder.Append (csvData [68]);	// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)
			bulder.Append (csvData [69]);	// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑÌ¾¼Þ®Ý
			bulder.Append (csvData [70]);	// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)
			bulder.Append (csvData [71]);	// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑÌ¾¼Þ®Ý
			bulder.Append (csvData [75]);	// ÊÞ²½Ü¯ÌßÏÂÙ
			bulder.Append (csvData [145]);	// Ü¯ÌßÏÂÙÃÞ¯ÀÊÝ·ÞÝÃÞ¨ÀìÀ¸ÞÙ
			bulder.Append (csvData [288]);	// ÂÞÒ¯ÀÝÓÖ¯Ê½Ææ²
			bulder.Append (csvData [47]);	// ÊÞ²½â°×²ÏÁ¾×ÝÊÞØÊ×ÝÅº¼®Ý(GLN/)
			bulder.Append (csvData [50]);	// ÊÞ²½ÞÝÌßÖ¯ÄÞºÙ½ÞÝ¶ÞÙ(ÌÞÝÌßÖ¯ÄÞº¼®Ý/ÌÞÝÌßÖ¯ÄÞÕÙ½ÞÝ¶ÞÙ)
			bulder.Append (csvData [341]);	// ÞÝÌßÏÂÙèÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)

			return bulder.ToString();
        }
        /// <summary>
        /// Builds on the receiving key and adds the three trade-number columns 130, 132 and 123
        /// used by createReceivingNotificationType, plus column 342.
        /// </summary>
        private static string getKey_ReceivingNotification(string[] csvData)
        {
			StringBuilder bulder = new StringBuilder();
			bulder.Append (getKey_Receiving (csvData));
			bulder.Append (csvData [130]);	// ¼Ý¶½ÃÞ¨ÀìÀ¸ÞÙ
			bulder.Append (csvData [132]);	// â°×²ÏÃÞ¨ÀìÀ¸ÞÙ
			bulder.Append (csvData [123]);	// ¼ÝÎÏÃÞ¨ÀìÀ¸ÞÙ
			bulder.Append (csvData [342]);	// ÃÞÝÓÏÁ¾×ÝÊÞØÊ×ÝÅÌÞÝÌßÖ¯ÄÞ(ÌÞÝÌßÖ¯ÄÞÝºÝÏÌÆ±ÚÑ/ÌÞÝÌßÖ¯ÄÞÅÞ²Ì×¾ÝÅ)

			return bulder.ToString();
        }

		/// <summary>
		/// Adds to the notification key the columns read by createLineItemType, plus column 343,
		/// giving the most specific of the four keys.
		/// </summary>
		private static string getKey_lineItem(string[] csvData)
		{
			StringBuilder bulder = new StringBuilder();
			bulder.Append (getKey_ReceivingNotification (csvData));
			bulder.Append (csvData [117]);	// Ý²ÓÂàÝÃÞ·Ê®ÝÈÙ
			bulder.Append (csvData [137]);	// Ý²ÃÞÙÊÞØÄÞÝ²ÚÈÙ
			bulder.Append (csvData [122]);	// âèÀÞÜÀÝÇÝáÄÞÝ²ÚÈÙ
			bulder.Append (csvData [133]);	// ¼ÝÎÏÃÞ·ÞÝÈÙ
			bulder.Append (csvData [149]);	// ÊÞ²½ÃÞÅÊÞ²Ä½ÃÞÒÞÓ¼ÞÙ
			bulder.Append (csvData [178]);	// ÊÞ²½ÃÞÅÊÞ²Ä½¶Û¸ÂÞÒÞÓ¼ÞÙ
			bulder.Append (csvData [148]);	// ÃÞÅÊÞ²Ä½Þ²¸ÎÞºÞ½é°ÄÞÝ
			bulder.Append (csvData [79]);	// °ÀÌßÖ¯ÄÞ¼ÞÖ¯ÄÞÌê¼°ÌÝÞ¼
			bulder.Append (csvData [140]);	// ÂÞØ¼ÛÉÞØ
			bulder.Append (csvData [142]);	// ÝÈÏÝâèÀÞÜÀÝÇÃÞÓºÞ¶Ü¯Ì
			bulder.Append (csvData [143]);	// ÝÈÏÝâèÀÞÜÀÝÇÃÞÓºÞ¶Ü¯Ì¶Û¸ÂÞÒ¼ÞÙ
			bulder.Append (csvData [154]);	// ãÝÄÞ¼°Ý
			bulder.Append (csvData [157]);	// ãÝÄÞ¼°Ý¶²ÍµÊÝÇàÞ
			bulder.Append (csvData [212]);	// Á¾×ÝÊ³ÊÞ²ÄË¨Àôê°Ä(¸×²¶¼®³ÊÞ²Ä)
			bulder.Append (csvData [206]);	// Á¾×ÝÊ³ÊÞ²ÄË¨Àôê°Ä(¹Ýº¶¼®³ÊÞ²Ä)
			bulder.Append (csvData [187]);	// Þ²¸ÎÞºÞ½é°ÄÞÝÊÝÅÞ¼°(¸×²¶¼®³ÊÞ²Ä)
			bulder.Append (csvData [183]);	// Þ²¸ÎÞºÞ½é°ÄÞÝÊÝÅÞ¼°(¹Ýº¶¼®³ÊÞ²Ä)
			bulder.Append (csvData [259]);	// ÞÓºÞ¶Ü¯ÌÏÂÙ
			bulder.Append (csvData [270]);	// ¼ÝÎÏÏÂÙ
			bulder.Append (csvData [271]);	// ¼ÝÄÞÕÏÂÙ
			bulder.Append (csvData [272]);	// àÞ¢¯ÀÊÝÛÉÔÏ¯ÀÏÂÙ
			bulder.Append (csvData [343]);	// ¶²ÍµÊÞ¨ÀÐ¼®¶ÏÐgid /Áª²ÝÅ¶ÏÐµÝÉÝÏÂÙ
			
			return bulder.ToString();
		}

        /// --------------------------------------
        /// <summary>º×²¸Ú°Ýô°È±¦£ÍÞ°·Ü­ÞºÞ·ÞÝÃÞ»óØå½Ý</summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        /// --------------------------------------
        private static ListOfReceivingNotificationType[] Redim(ListOfReceivingNotificationType[] src, ListOfReceivingNotificationType newObj)
        {
            // Allocates one slot more than src, copies the old items into the front, and puts
            // newObj in the last slot. Example: src of length 2 gives a new array of length 3 with
            // newObj at index 2. src must not be null, which is why every create method seeds its
            // child array with length zero.
            ListOfReceivingNotificationType[] dest = new ListOfReceivingNotificationType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;

            return dest;
        }

        /// --------------------------------------
        /// <summary>º×²¸Ú°Ýô°È±¦£ÍÞ°·Ü­ÞºÞ·ÞÝÃÞ»óØå½Ý</summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        /// --------------------------------------
		private static ReceivingType[] Redim(ReceivingType[] src, ReceivingType newObj)
        {
			// Same append-by-copy as the list overload, applied to a list's receivings.
			ReceivingType[] dest = new ReceivingType[src.Length + 1];
            Array.Copy(src, dest, src.Length);
            dest[src.Length] = newObj;
            return dest;
        }

        /// --------------------------------------
        /// <summary>º×²¸Ú°Ýô°È±¦£ÍÞ°·Ü­ÞºÞ·ÞÝÃÞ»óØå½Ý</summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        /// --------------------------------------
		private static ReceivingNotificationType[] Redim(ReceivingNotificationType[] src, ReceivingNotificationType newObj)
		{
			// Same append-by-copy, applied to a receiving's notifications.
			ReceivingNotificationType[] dest = new ReceivingNotificationType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;

			return dest;
		}

        /// --------------------------------------
        /// <summary>º×²¸Ú°Ýô°È±¦£ÍÞ°·Ü­ÞºÞ·ÞÝÃÞ»óØå½Ý</summary>
        /// <param name="src"></param>
        /// <param name="newObj"></param>
        /// <returns></returns>
        /// --------------------------------------
		private static ReceivingNotificationLineItemType[] Redim(ReceivingNotificationLineItemType[] src, ReceivingNotificationLineItemType newObj)
		{
			// Same append-by-copy, applied to a notification's line items.
			ReceivingNotificationLineItemType[] dest = new ReceivingNotificationLineItemType[src.Length + 1];
			Array.Copy(src, dest, src.Length);
			dest[src.Length] = newObj;

			return dest;
		}

        //------------------------------
        /// <summary>
        /// ºÝÏÌÆ±ÚÑÉÃÞ·Ê®ÝºÞ¯ÀÊÝÎñ</summary>
        /// <param name="curLine">1ÚÄÌ§ÝÄÞ°ÃÞ°ÃÞ¨À</param>
        /// <returns></returns>
        //------------------------------
		private static ListOfReceivingNotificationType createListOfReceivingNotificationType(string[] curLine)
		{

			// Copies version, extension and party fields straight from the row as strings, with no
			// parsing. The fields are read only from the row that starts the group, so differing
			// values on later rows of the same group are ignored.
			ListOfReceivingNotificationType listOfReceivingNotification = new ListOfReceivingNotificationType();

			listOfReceivingNotification.contentVersion = new VersionType();
			listOfReceivingNotification.contentVersion.version = curLine[40];				// ðÝÄÒÓ½®ÝØÝ¼®Ý

			listOfReceivingNotification.documentStructureVersion = new VersionType();
			listOfReceivingNotification.documentStructureVersion.version = curLine[41];	// ÄÞÙÅÒÃÞÙÄÞÁÏÄÞñ¼®Ý

			listOfReceivingNotification.extensionInformation = new ExtensionInformationType();
			listOfReceivingNotification.extensionInformation.@namespace = curLine[42];	// ´Þ²ÉÌß½°ÉÊÞØÊ×ÝÅ
			listOfReceivingNotification.extensionInformation.version = curLine[43];		// ´Þ²ÉÌß½°ÉÊÞØÊ×ÝÅÝ¼®Ý
			listOfReceivingNotification.buyer = new PartyIdentificationWithJdsaType();
			listOfReceivingNotification.buyer.code = curLine[56];							// ÃÞÝÓÏÁ¾×ÝÊÞØÊ×ÝÅºÞ¯ÀÊÝÎñÃÞ­ÞºÞ»ÝÏÞºÞ
			listOfReceivingNotification.buyer.gln = curLine[52];							// ÃÞÝÓÏÁ¾×ÝÊÞØÊ×ÝÅGLN
			listOfReceivingNotification.buyer.name = curLine[53];							// ÃÞÝÓÏÁ¾×ÝÊÞØÊ×ÝÅÌ¾¼Þ®Ý

			listOfReceivingNotification.seller = new PartyIdentificationType();
			listOfReceivingNotification.seller.code = curLine[46];							// âèÀÞÜÀÝÇÝ×²ÏÁ¾×ÝÊÞØÊ×ÝÅºÞ¯ÀÊÝÎñÃÞ­ÞºÞ»ÝÏÞºÞ
			listOfReceivingNotification.seller.gln = curLine[44];							// âèÀÞÜÀÝÇÝ×²ÏÁ¾×ÝÊÞØÊ×ÝÅGLN
			listOfReceivingNotification.seller.name = curLine[45];							// âèÀÞÜÀÝÇÝ×²ÏÁ¾×ÝÊÞØÊ×ÝÅÌ¾¼Þ®Ý

			// Starts with an empty array rather than null so the first Redim on it can read
			// Length.
			listOfReceivingNotification.receiving = new ReceivingType[0];

			return listOfReceivingNotification;

		}

        //------------------------------
        /// <summary>
        /// ³ÚÉÃÞ·Ê®ÝºÞ¯ÀÊÝÎñ</summary>
        /// <param name="curLine">1ÚÄÌ§ÝÄÞ°ÃÞ°ÃÞ¨À</param>
        /// <returns></returns>
        //------------------------------
		private static ReceivingType createReceivingType(string[] curLine)
		{
			// Reads columns 68 to 71 for ship-to and receiver, 75 and 145 for the trade summary,
			// and 47 and 50 for the seller location. All of these also feed getKey_Receiving.
			ReceivingType receiving = new ReceivingType();
			receiving.shipTo = new StoreIdentificationType();
			receiving.shipTo.gln = curLine[68];						// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)
			receiving.shipTo.name = curLine[69];					// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑÌ¾¼Þ®Ý
			receiving.receiver = new StoreIdentificationType();
			receiving.receiver.gln = curLine[70];					// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑº¼®Ý(GLN)
			receiving.receiver.name = curLine[71];					// Ü¯ÌßÏÂÙÄÞÅÝÌó¶¼ÝºÝÏÌÆ±ÚÑÌ¾¼Þ®Ý
			receiving.tradeSummary = new DeliverTradeTermInformationType();
			receiving.tradeSummary.sellingLocationCode = curLine[75];		// ÊÞ²½Ü¯ÌßÏÂÙ
			receiving.tradeSummary.buyerCategoryNumber = curLine[145];		// Ü¯ÌßÏÂÙÃÞ¯ÀÊÝ·ÞÝÃÞ¨ÀìÀ¸ÞÙ
			receiving.deliverySchedule = new DeliverCheckScheduleInformationType();
			// An empty column leaves deliveryCheckDate unset. A non-empty value goes through
			// DateTime.Parse, which follows the current culture and throws FormatException if the
			// text cannot be read as a date.
			if (string.IsNullOrEmpty (curLine [288]) == false) {
				receiving.deliverySchedule.deliveryCheckDate = DateTime.Parse (curLine [288]);	// ÂÞÒ¯ÀÝÓÖ¯Ê½Ææ²
			}
			receiving.sellerLocation = new OfficeIdentificationType();
			receiving.sellerLocation.gln = curLine[47];						// ÊÞ²½â°×²ÏÁ¾×ÝÊÞØÊ×ÝÅº¼®Ý(GLN/)
			receiving.sellerLocation.code = curLine[50];					// ÊÞ²½ÞÝÌßÖ¯ÄÞºÙ½ÞÝ¶ÞÙ(ÌÞÝÌßÖ¯ÄÞº¼®Ý/ÌÞÝÌßÖ¯ÄÞÕÙ½ÞÝ¶ÞÙ)
			receiving.extension = new ExtensionType();

			// An empty seed array for the same reason as in the list factory: Redim needs a
			// non-null array.
			receiving.receivingNotification = new ReceivingNotificationType[0];

			return receiving;
		}
			
        //------------------------------
        /// <summary>
        /// Ý²ÓÂàÝÃÞ·Ê®ÝÉÃÞ·Ê®ÝºÞ¯ÀÊÝÎñ</summary>
        /// <param name="curLine">1ÚÄÌ§ÝÄÞ°ÃÞ°ÃÞ¨À</param>
        /// <returns></returns>
        //------------------------------
		private static ReceivingNotificationType createReceivingNotificationType(string[] curLine)
		{
			// Holds only the three trade-number strings; the line items are added later through
			// Redim.
			ReceivingNotificationType receivingNotification = new ReceivingNotificationType();
			receivingNotification.tradeSummary = new ReceivingTradeSummaryType();
			receivingNotification.tradeSummary.orderTradeNumber = curLine[130];				// ¼Ý¶½ÃÞ¨ÀìÀ¸ÞÙ
			receivingNotification.tradeSummary.purchaseTradeNumber = curLine[132];			// â°×²ÏÃÞ¨ÀìÀ¸ÞÙ
			receivingNotification.tradeSummary.shippingTradeNumber = curLine[123];			// ¼ÝÎÏÃÞ¨ÀìÀ¸ÞÙ
			receivingNotification.extension = new ExtensionType();

			// Starts empty so that the first line item can be appended.
			receivingNotification.lineItem = new ReceivingNotificationLineItemType[0];

			return receivingNotification;
		}
			
        //------------------------------
        /// <summary>
        /// Âéº°ÀÞ°¼®Ý(²ÞÖØÉÈÙ)ºÞ¯ÀÊÝÎñ</summary>
        /// <param name="curLine">1ÚÄÌ§ÝÄÞ°ÃÞ°ÃÞ¨À</param>
        /// <returns></returns>
        //------------------------------
		private static ReceivingNotificationLineItemType createLineItemType(string[] curLine)
		{
			// Identifier and code fields are copied as strings. The numeric columns are parsed
			// with decimal.Parse, which uses the current culture and throws FormatException on
			// text it cannot read.
			ReceivingNotificationLineItemType lineItem = new ReceivingNotificationLineItemType();

			lineItem.number = curLine[117];								// ¼ÞÖ¯ÄÞÈÙ
			lineItem.tradeSummary = new ReceivingTradeSummaryDetailType();
			lineItem.tradeSummary.orderLineNumber = curLine[137];		// Ý²ÃÞÙÊÞØÄÞÝ²ÚÈÙ
			lineItem.tradeSummary.purchaseLineNumber = curLine[122];	// âèÀÞÜÀÝÇáÄÞÝ²ÚÈÙ
			lineItem.tradeSummary.shippingLineNumber = curLine[133];	// ¼ÝÎÏÃÞ·ÞÝÈÙ
			lineItem.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
			lineItem.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];			// ÊÞ²½ÃÞÅÊÞ²Ä½ÃÞÒÞÓ¼ÞÙ
			lineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];		// ÊÞ²½ÃÞÅÊÞ²Ä½¶Û¸ÂÞÒÞÓ¼ÞÙ
			lineItem.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];			// ÃÞÅÊÞ²Ä½¸¼ÛÖ¯Ä(CÛÒÞÝÐ¼Ñº)(±ÞÝÐ»ÝÏÞ¼Ü¯Ì))

			lineItem.tradeSummary.buyingClassificationCode = curLine[79];				// °ÀÌßÖ¯ÄÞ¼ÞÖ¯ÄÞÌê¼°ÌÝÞ¼
			lineItem.tradeItemID = new TradeItemIdentificationType();
			lineItem.tradeItemID.tradeItemCode = curLine[140];							// ÂÞØ¼ÛÉÞØ
			lineItem.tradeItemID.supplierItemCode = curLine[142];						// ÝÈÏÝâèÀÞÜÀÝÇÃÞÓºÞ¶Ü¯Ì
			lineItem.tradeItemID.supplierItemSubCode = curLine[143];					// ÝÈÏÝâèÀÞÜÀÝÇÃÞÓºÞ¶Ü¯Ì¶Û¸ÂÞÒ¼ÞÙ
			lineItem.tradeItemID.brandName = curLine[154];								// ãÝÄÞ¼°Ý
			lineItem.tradeItemID.brandName_sbcs = curLine[157];							// ãÝÄÞ¼°Ý¶²ÍµÊÝÇàÞ

			lineItem.buyerPrice = new PriceInformationType();
			lineItem.buyerPrice.taxExclusivePrice = curLine[212];						// Á¾×ÝÊ³ÊÞ²ÄË¨Àôê°Ä(¸×²¶¼®³ÊÞ²Ä)
			lineItem.buyerPrice.taxInclusivePrice = curLine[206];						// Á¾×ÝÊ³ÊÞ²ÄË¨Àôê°Ä(¹Ýº¶¼®³ÊÞ²Ä)

			lineItem.netPrice = new NetAmountInformationType();
			// The Specified flag records whether the decimal was supplied. Without it, an empty
			// column and an explicit 0 would look the same, because a decimal defaults to 0.
			if (string.IsNullOrEmpty (curLine[187]) == false) {
				lineItem.netPrice.taxExclusivePrice = decimal.Parse (curLine[187]);	// Þ²¸ÎÞºÞ½é°ÄÞÝÊÝÅÞ¼°(¸×²¶¼®³ÊÞ²Ä)
				lineItem.netPrice.taxExclusivePriceSpecified = true;
			} else {
				lineItem.netPrice.taxExclusivePriceSpecified = false;
			}
			if (string.IsNullOrEmpty (curLine[183]) == false) {
				lineItem.netPrice.taxInclusivePrice = decimal.Parse (curLine[183]);		// Þ²¸ÎÞºÞ½é°ÄÞÝÊÝÅÞ¼°(¹Ýº¶¼®³ÊÞ²Ä)
				lineItem.netPrice.taxInclusivePriceSpecified = true;
			} else {
				lineItem.netPrice.taxInclusivePriceSpecified = false;
			}
			// orderQuantity and shippingQuantity stay null when their column is empty.
			// receiptQuantity, by contrast, is always created and uses Specified flags for its two
			// values.
			if (string.IsNullOrEmpty (curLine[259]) == false) {
				lineItem.orderQuantity = new QuantityInformationType();
				lineItem.orderQuantity.quantity = decimal.Parse (curLine[259]);			// ÞÓºÞ¶Ü¯ÌÏÂÙ
			}
			if (string.IsNullOrEmpty (curLine[270]) == false) {
				lineItem.shippingQuantity = new QuantityInformationType();
				lineItem.shippingQuantity.quantity = decimal.Parse (curLine[270]);		// ¼ÝÎÏÏÂÙ
			}
			// Built unconditionally. Each of its quantities is parsed only when its column is
			// non-empty, and its Specified flag says whether it was.
			lineItem.receiptQuantity = new ReceivingQuantityInformationType();
			if (string.IsNullOrEmpty (curLine [271]) == false) {
				lineItem.receiptQuantity.inspectionQuantity = decimal.Parse (curLine [271]);	// ¼ÝÄÞÕÏÂÙ
				lineItem.receiptQuantity.inspectionQuantitySpecified = true;
			} else {
				lineItem.receiptQuantity.inspectionQuantitySpecified = false;
			}
			if (string.IsNullOrEmpty (curLine [272]) == false) {
				lineItem.receiptQuantity.acceptedQuantity = decimal.Parse (curLine [272]);	// àÞ¢¯ÀÊÝÛÉÔÏ¯ÀÏÂÙ
				lineItem.receiptQuantity.acceptedQuantitySpecified = true;
			} else {
				lineItem.receiptQuantity.acceptedQuantitySpecified = false;
			}
			lineItem.extension = new ExtensionType();

			return lineItem;
		}

        //------------------------------
        /// <summary>
        /// Ø±½ÞØ¯ÀÊÝÎñ</summary>
        /// <param name="curLine">1ÚÄÌ§ÝÄÞ°ÃÞ°ÃÞ¨À</param>
        //------------------------------
		public static void createHeader(string[] curLine) {

			// Replaces this thread's document, discarding any tree a previous call left there.
			// Being public, a separate call also resets state that CreateGC would build on.
			result_ = new StandardBusinessDocument();

			// ³«ÃÞ¯ÀÊÝÎñÅå½Ýè
			StandardBusinessDocumentHeader stdHead = new StandardBusinessDocumentHeader();
			// HeaderVersion
			stdHead.HeaderVersion = curLine[0];

			// Sender
			stdHead.Sender = new Partner[1];															// ÃÞÙÏÂÙÂÞÝ¾¼Þ®Ý(°ÀÌßÖ»æÊÞØÊ×ÝÅ)
			stdHead.Sender[0] = new Partner();
			stdHead.Sender[0].Identifier = new PartnerIdentification();
			stdHead.Sender[0].Identifier.Authority = curLine[2];										// ÃÞÙÏÂÙÂÞÝÂÞ¯ÀÊÝÎñÊÞØÊ×ÝÅ
			stdHead.Sender[0].Identifier.Value = curLine[1];											// ÃÞÙÏÂÙÂÞÝ¼®Ý(°ÀÌßÖ»æÊÞØÊ×ÝÅÌÞÝÌßÖ¯ÄÞÊÞØÊ×ÝÅ)

			// Receiver
			stdHead.Receiver = new Partner[1];															// ¼ÞÖÂÞÝ¾¼Þ®Ý(°ÀÌßÖ»æÊÞØÊ×ÝÅ)
			stdHead.Receiver[0] = new Partner();
			stdHead.Receiver[0].Identifier = new PartnerIdentification();
			stdHead.Receiver[0].Identifier.Authority = curLine[4];										// ¼ÞÖÂÞÝÂÞ¯ÀÊÝÎñÊÞØÊ×ÝÅ
			stdHead.Receiver[0].Identifier.Value = curLine[3];											// ¼ÞÖÂÞÝ¼®Ý(°ÀÌßÖ»æÊÞØÊ×ÝÅÌÞÝÌßÖ¯ÄÞÊÞØÊ×ÝÅ)

			// DocumentIdentification
			stdHead.DocumentIdentification = new DocumentIdentification();
			stdHead.DocumentIdentification.Standard = curLine[5];										// ¼ÞÀÝÀÞ°¼®Ý
			stdHead.DocumentIdentification.TypeVersion = curLine[6];									// ÅÎ¼ÌÊÞØ¼ÛÉ¼®Ý
			stdHead.DocumentIdentification.InstanceIdentifier = curLine[7];								//¯ÀÊÝÎñËPÀÞ²Ý¼®Ý
			stdHead.DocumentIdentification.Type = curLine[8];											// ÅÎ¼ÌÊÞØ¼ÛÉ¯ÀÊÝÎñ
			// The match is exact and case-sensitive. Any value other than the strings "true" and
			// "false", such as "True" or an empty field, leaves MultipleType unassigned.
			if (curLine[9].Equals ("true")) {
				stdHead.DocumentIdentification.MultipleType = true;											// ÌÞÙÁÏÚÙÎÝÁÀ²¶Ó¼®Ý
			} else if (curLine[9].Equals ("false")) {
				stdHead.DocumentIdentification.MultipleType = false;										// ÌÞÙÁÏÚÙÎÝÁÀ²¶Ó¼®Ý
			}
			// Unlike the optional dates elsewhere, this column is parsed without an emptiness
			// check, so an empty or malformed value throws here.
			stdHead.DocumentIdentification.CreationDateAndTime = DateTime.Parse (curLine[10]);			//¼Þ°½Ý¼ÞÑ

			// BusinessScope
			stdHead.BusinessScope = new Scope[3];
			// All three scope slots are always allocated. When the gating column is empty, the
			// Scope is left with none of its fields set.
			stdHead.BusinessScope [0] = new Scope();
			if (string.IsNullOrEmpty (curLine [14]) == false) {
				stdHead.BusinessScope [0].Type = "Communication";										// ³ÝÊÌÞºÞ¯ÀÊÝÎñº¼®Ý
				stdHead.BusinessScope[0].InstanceIdentifier = "Test";
				stdHead.BusinessScope [0].Identifier = curLine[14];
			}
			stdHead.BusinessScope [1] = new Scope();
			if (string.IsNullOrEmpty (curLine [17]) == false) {
				stdHead.BusinessScope [1].Type = "Communication";										// ³ÝÊÌÞºÞ¯ÀÊÝÎñº¼®Ý
				stdHead.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
				stdHead.BusinessScope [1].Identifier = curLine[17];
			}
			stdHead.BusinessScope [2] = new Scope();
			// Only column 20 gates this slot. Columns 18 and 19 are copied only when 20 is
			// non-empty and are ignored otherwise.
			if (string.IsNullOrEmpty (curLine [20]) == false) {
				stdHead.BusinessScope [2].Type = curLine[18];											// ÁÏÚÙÎÝÁÀ²¶Ó¼®Ý
				stdHead.BusinessScope[2].InstanceIdentifier = curLine[19];
				stdHead.BusinessScope [2].Identifier = curLine[20];										// ÌÞÙÁÏÚÙÎÝÁÀ²¶Ó¼®Ý
			}

            // ¯ÀÊÝÎñºÞ¯ÀÊÝÎñ
			MessageType message = new MessageType ();

            // entityIdentification
            message.entityIdentification = new EntityIdentificationType();
            // Everything from here to the end of the method is copied from the first row only,
            // whatever the later rows hold.
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];							// ½Ý¸Þ·ÞÅºÞ¯ÀÊÝÎñ¼®Ý

            // JDNETMessageInfo
            message.messageInfo = new MessageInformationType();
			message.messageInfo.senderStationAddress = curLine[22];										// ÃÞÙÏÂÙÂÞÝÀéÔ°½ÞÝ¶ÞÙ
			message.messageInfo.ultimateReceiverStationAddress = curLine[23];							// ÌÞÝÄÞÅÊÞ·ÀÞ²Ý¼ÞÖÂÞÝÀéÔ°½ÞÝ¶ÞÙ
			message.messageInfo.immediateReceiverStationAddress = curLine[24];							// Ë¸ÞÝ¾Ï°´ÞÙÌÞÝÄÞÅÊÞ·ÀÞ²Ý¼ÞÖÂÞÝÀéÔ°½ÞÝ¶ÞÙ
			message.messageInfo.numberOfTradingDocuments = curLine[25];									// Á°ÃÂÞÝ¯ÀÊÝÎñÀÂÞÁ¸ÂÆ±
			// Exactly three key/value pairs are read, from columns 26 to 31 in consecutive pairs.
			message.messageInfo.systemInfo = new SystemInfoType[3];
			message.messageInfo.systemInfo [0] = new SystemInfoType ();									// ³·ÃÞ½°²Á°ÃÞÊÝÅ¯ÀÊÝÎñ
			message.messageInfo.systemInfo [0].key = curLine [26];
			message.messageInfo.systemInfo [0].value = curLine [27];
			message.messageInfo.systemInfo [1] = new SystemInfoType ();									// ÍÞ³ÆÝó¶¼ÝºÁÏÎÞÏÊÝÅ
			message.messageInfo.systemInfo [1].key = curLine [28];
			message.messageInfo.systemInfo [1].value = curLine [29];
			message.messageInfo.systemInfo [2] = new SystemInfoType ();									// °´ÞÙÌÞÝÄÞÅÊÞ·ÀÞ²Ý¼ÞÖÂÞÝ±¾É°ÄÞÊÝÅ
			message.messageInfo.systemInfo [2].key = curLine [30];
			message.messageInfo.systemInfo [2].value = curLine [31];

			// The header is attached only after it is fully built.
			result_.StandardBusinessDocumentHeader = stdHead;


			// message
			message.listOfReceivingNotification = new ListOfReceivingNotificationType[0];
			// The message is attached with an empty list array, which CreateGC then grows through
			// Redim.
			result_.message = message;
		}
    }
}
