/*
 * Builds the skeleton of a purchase-order StandardBusinessDocument whose header and message
 * identity come from the fixed constants below rather than from the row passed in. createHeader
 * allocates a fresh document into the static result_, fills sender, receiver, document
 * identification and the first business scope, then attaches a message holding an empty order
 * list. Apart from the newly created objects, the creation time is the only value that varies
 * between calls. result_ is protected so derived classes can reach the finished document after
 * createHeader has run.
 */
using System;

using lanrinia.jallator.translate.common.department.v1_0.gc.purchase_order;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0
{
    public class CommonCsvToGc
    {

        /// <summary>
        /// A plain static shared by every thread and every caller; each createHeader call replaces
        /// it, so it holds whichever document was built last.
        /// </summary>
        protected static StandardBusinessDocument result_;

        // 共通UAPD情報フィールド
        private const string CONST_HeaderVersion = "1.3";
        /// <summary>
        /// Sender and receiver both use the GLN authority; their values are copied into the header
        /// exactly as written here.
        /// </summary>
        private const string CONST_Sender_Identifier_authority = "GLN";
        private const string CONST_Sender_Identifier_Value = "4522222000017";
        private const string CONST_Receiver_Identifier_authority = "GLN";
        private const string CONST_Receiver_Identifier_Value = "4522222000010";
        private const string CONST_DocumentIdentification_Standard = "SecondGenEDI";
        private const string CONST_DocumentIdentification_TypeVersion = "1";
        private const string CONST_DocumentIdentification_InstanceIdentifier = "1234567890";
        /// <summary>
        /// These three values go into BusinessScope[0] only.
        /// </summary>
        private const string CONST_BusinessScope_Scope_Type01 = "Communication";
        private const string CONST_BusinessScope_Scope_InstanceIdentifier01 = "Test";
        private const string CONST_BusinessScope_Scope_Identifier01 = "1";
        private const string CONST_entityIdentification_uniqueCreatorIdentification = "MSG-1234567890";

        /// <summary>
        /// ヘッダ部分を生成します。
        /// </summary>
        /// <param name="curLine"></param>
        public static void createHeader(string[] curLine)
        {

            // Each call starts a new document, so an earlier one left in result_ is dropped, not
            // amended.
            result_ = new StandardBusinessDocument();

            StandardBusinessDocumentHeader header = new StandardBusinessDocumentHeader();

            header.HeaderVersion = CONST_HeaderVersion;
            header.Sender = new Partner[1];
            header.Sender[0] = new Partner();
            header.Sender[0].Identifier = new PartnerIdentification();
            header.Sender[0].Identifier.Authority = CONST_Sender_Identifier_authority;
            header.Sender[0].Identifier.Value = CONST_Sender_Identifier_Value;
            header.Receiver = new Partner[1];
            header.Receiver[0] = new Partner();
            header.Receiver[0].Identifier = new PartnerIdentification();
            header.Receiver[0].Identifier.Authority = CONST_Receiver_Identifier_authority;
            header.Receiver[0].Identifier.Value = CONST_Receiver_Identifier_Value;
            header.DocumentIdentification = new DocumentIdentification();
            header.DocumentIdentification.Standard = CONST_DocumentIdentification_Standard;
            header.DocumentIdentification.TypeVersion = CONST_DocumentIdentification_TypeVersion;
            header.DocumentIdentification.InstanceIdentifier = CONST_DocumentIdentification_InstanceIdentifier;
            header.DocumentIdentification.CreationDateAndTime = DateTime.Now; //ＭＤ機能では現在日付が固定値

            header.BusinessScope = new Scope[3];
            header.BusinessScope[0] = new Scope();
            header.BusinessScope[0].Type = CONST_BusinessScope_Scope_Type01;
            header.BusinessScope[0].InstanceIdentifier = CONST_BusinessScope_Scope_InstanceIdentifier01;
            header.BusinessScope[0].Identifier = CONST_BusinessScope_Scope_Identifier01;

            MessageType message = new MessageType();

            message.entityIdentification = new EntityIdentificationType();
            message.entityIdentification.uniqueCreatorIdentification = CONST_entityIdentification_uniqueCreatorIdentification;
            message.messageInfo = new MessageInformationType();
            message.messageInfo.systemInfo = new SystemInfoType[3];

            result_.StandardBusinessDocumentHeader = header;

            // A zero-length array rather than null, so the order list has Length 0 from the start.
            message.listOfOrder = new ListOfOrderType[0];

            result_.message = message;

        }
    }
}
