/*
 * Converts a table of CSV rows, each a string array read by fixed column positions, into a
 * StandardBusinessDocument tree for a catalogue item message. CreateGC builds the header and
 * message envelope from the first row through createHeader, then walks the rows in order. For each
 * row it compares concatenated grouping keys with the previous row's keys to decide whether to
 * open a new list, catalogue item or line item, and then appends one store line item. Each create
 * method maps one row onto one level of the tree and gives it an empty child array, which the
 * Redim overloads grow by one element per append. The document being built lives in a
 * thread-static field, so createHeader must run before any node is appended.
 */
using System;
using System.Xml.Serialization;
using System.Text;


using lanrinia.jallator.translate.common.department.v1_0;
using lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_catalogueitem;

namespace lanrinia.jallator.translate.core.csv2xml.bms.department.v1_0 {
    /// <summary>
    /// CSV → GC 変換クラス（DpsListOfCatalogueItem 取扱）
    /// </summary>
    public class DpsListOfCatalogueItemCsvToGc {

        /// <summary>
        /// Holds the document being built on the current thread. createHeader replaces it with a
        /// new instance, and CreateGC appends to it and returns that same reference. A later call
        /// on the same thread therefore starts a fresh document and does not change one already
        /// returned. Because the field is thread-static, each thread sees its own value, and on a
        /// thread where createHeader has not run it is null.
        /// </summary>
        [ThreadStatic]
        static StandardBusinessDocument result_;

        /// <summary>
        /// CSV配列からGCインスタンス作成
        /// </summary>
        public static lanrinia.jallator.translate.common.department.v1_0.gc.departmentstore_catalogueitem.StandardBusinessDocument CreateGC(string[][] csvData) {

            // Row 0 seeds every level: it supplies the header and the first list, catalogue item,
            // line item and store line item. An empty csvData throws IndexOutOfRangeException
            // here. Every row must have at least 429 columns, because the key and create methods
            // index up to column 428.
            string[] curLine = csvData[0];
            // createHeader must run first. It allocates result_ and its empty listOfCatalogueItem
            // array, and the Redim call below needs that array to be non-null.
            createHeader(curLine);

            // Overwrites the Type that createHeader copied from column 8, so the header always
            // carries this fixed value whatever the CSV holds. Moved above createHeader, this line
            // would write into the previous document on the thread, or fail on a null result_ on
            // the first call.
            result_.StandardBusinessDocumentHeader.DocumentIdentification.Type = "DepartmentStore_CatalogueItem";

            // Each level is created and then appended to its parent's array. Together these steps
            // build the first branch, list to catalogue item to line item to store line item, all
            // from row 0.
            ListOfCatalogueItemType curList = createListOfCatalogueItemType(curLine);
            result_.message.listOfCatalogueItem = Redim(result_.message.listOfCatalogueItem, curList);

            CatalogueModelIdentificationType curCatalogueItem = createCatalogueItemType(curLine);
            curList.catalogueItem = Redim(curList.catalogueItem, curCatalogueItem);

            CatalogueLineItemType curLineItem = createLineItemType(curLine);
            curCatalogueItem.lineItem = Redim(curCatalogueItem.lineItem, curLineItem);

            CatalogueStoreLineItemType curStoreLineItem = createStoreLineItemType(curLine);
            curLineItem.storeLineItem = Redim(curLineItem.storeLineItem, curStoreLineItem);

            // The keys of row 0 become the "previous" values that the loop compares against. A key
            // changes only when one of its columns differs from the row before.
            string listKey = getKey_List(csvData[0]);
            string catalogueItemKey = getKey_catalogueItem(csvData[0]);
            string lineItemKey = getKey_lineItem(csvData[0]);
            string storeLineItemKey = getKey_storeLineItem(csvData[0]);

            // With a single row the tree already holds one node per level, so it is returned as
            // is. The loop below would not run in that case either.
            if(csvData.Length == 1) {
                return result_;

            } else {
                // Rows are grouped only against the row directly before them. Rows meant to share
                // a list, catalogue item or line item must therefore be adjacent in csvData, and a
                // key that reappears after a different one opens a new node.
                for(int i = 1; i < csvData.Length; i++) {
                    curLine = csvData[i];

                    // Each key embeds its parent's key: the catalogue item key starts with the
                    // list key, and the line item key starts with the catalogue item key. A change
                    // at one level therefore also changes every key below it, so the checks below
                    // open new child nodes too. Example: if only column 52 differs from the
                    // previous row, all three comparisons fail, and a new list, catalogue item and
                    // line item are created.
                    string curListKey = getKey_List(curLine);
                    string curCatalogueItemKey = getKey_catalogueItem(curLine);
                    string curLineItemKey = getKey_lineItem(curLine);
                    string curStoreLineItemKey = getKey_storeLineItem(curLine);

                    // The checks run top-down. A new catalogue item is then appended to the list
                    // just created, and a new line item to the catalogue item just created. In a
                    // different order, children would be attached to the previous parent.
                    if(!listKey.Equals(curListKey)) {
                        listKey = curListKey;
                        curList = createListOfCatalogueItemType(curLine);
                        result_.message.listOfCatalogueItem = Redim(result_.message.listOfCatalogueItem, curList);
                    }

                    // When only the catalogue item key differs, the new item is appended to the
                    // existing curList, so one list can hold several catalogue items.
                    if(!catalogueItemKey.Equals(curCatalogueItemKey)) {
                        catalogueItemKey = curCatalogueItemKey;
                        curCatalogueItem = createCatalogueItemType(curLine);
                        curList.catalogueItem = Redim(curList.catalogueItem, curCatalogueItem);
                    }

                    // When the list and catalogue item keys match but this key differs, a further
                    // line item is appended to the current catalogue item.
                    if(!lineItemKey.Equals(curLineItemKey)) {
                        lineItemKey = curLineItemKey;
                        curLineItem = createLineItemType(curLine);
                        curCatalogueItem.lineItem = Redim(curCatalogueItem.lineItem, curLineItem);
                    }

                    // storeLineItemは設定後に再代入してるので、更新用変数は不要

                    curStoreLineItem = createStoreLineItemType(curLine);
                    // Every row appends exactly one store line item to the current line item, with
                    // no key check. The total number of store line items therefore equals
                    // csvData.Length.
                    curLineItem.storeLineItem = Redim(curLineItem.storeLineItem, curStoreLineItem);

                }
                return result_;
            }
        }

        /// <summary>
        /// ListOfCatalogueItemの単位キー作成処理
        /// </summary>
        /// <param name="csvData">CSVデータ</param>
        private static String getKey_List(string[] csvData) {
            // Builds the list-level grouping key by appending buyer columns 52, 56, 53 and seller
            // columns 44, 46, 45 back to back. These are the columns that
            // createListOfCatalogueItemType copies into buyer and seller. Columns 40 to 43
            // (versions and extension information) are not part of the key, so rows differing only
            // there stay in the same list, which keeps the values from its first row. A null cell
            // appends nothing, so null and empty compare equal.
            return new StringBuilder()
                .Append(csvData[52]).Append(csvData[56])
                .Append(csvData[53]).Append(csvData[44])
                .Append(csvData[46]).Append(csvData[45])
                .ToString();
        }

        /// <summary>
        /// CatalogueItemの単位キー作成処理
        /// </summary>
        /// <param name="csvData">CSVデータ</param>
        private static String getKey_catalogueItem(string[] csvData) {
            // Starts with the list key, then appends the columns that createCatalogueItemType
            // reads, such as prices, dates and the even style attribute columns 350 to 388. It
            // also appends columns that method does not read: 171, 173, the odd columns 349 to
            // 387, and 341. A difference in those alone still starts a new catalogue item. The
            // column order differs from the create method's, but only equality of the whole string
            // matters.
            return new StringBuilder()
                .Append(getKey_List(csvData)).Append(csvData[142])
                .Append(csvData[143]).Append(csvData[144])
                .Append(csvData[154]).Append(csvData[157])
                .Append(csvData[170]).Append(csvData[51])
                .Append(csvData[335]).Append(csvData[101])
                .Append(csvData[100]).Append(csvData[309])
                .Append(csvData[177]).Append(csvData[296])
                .Append(csvData[297]).Append(csvData[295])
                .Append(csvData[203]).Append(csvData[209])
                .Append(csvData[194]).Append(csvData[190])
                .Append(csvData[334]).Append(csvData[251])
                .Append(csvData[253]).Append(csvData[168])
                .Append(csvData[141]).Append(csvData[175])
                .Append(csvData[176]).Append(csvData[172])
                .Append(csvData[171]).Append(csvData[174])
                .Append(csvData[173]).Append(csvData[169])
                .Append(csvData[350]).Append(csvData[349])
                .Append(csvData[352]).Append(csvData[351])
                .Append(csvData[354]).Append(csvData[353])
                .Append(csvData[356]).Append(csvData[355])
                .Append(csvData[358]).Append(csvData[357])
                .Append(csvData[360]).Append(csvData[359])
                .Append(csvData[362]).Append(csvData[361])
                .Append(csvData[364]).Append(csvData[363])
                .Append(csvData[366]).Append(csvData[365])
                .Append(csvData[368]).Append(csvData[367])
                .Append(csvData[370]).Append(csvData[369])
                .Append(csvData[372]).Append(csvData[371])
                .Append(csvData[374]).Append(csvData[373])
                .Append(csvData[376]).Append(csvData[375])
                .Append(csvData[378]).Append(csvData[377])
                .Append(csvData[380]).Append(csvData[379])
                .Append(csvData[382]).Append(csvData[381])
                .Append(csvData[384]).Append(csvData[383])
                .Append(csvData[386]).Append(csvData[385])
                .Append(csvData[388]).Append(csvData[387])
                .Append(csvData[308]).Append(csvData[307])
                .Append(csvData[105]).Append(csvData[256])
                .Append(csvData[255]).Append(csvData[254])
                .Append(csvData[96]).Append(csvData[341])
                .ToString();
        }

        /// <summary>
        /// CatalogueLineItemの単位キー作成処理
        /// </summary>
        /// <param name="csvData">CSVデータ</param>
        private static String getKey_lineItem(string[] csvData) {
            // Starts with the catalogue item key and appends the columns that createLineItemType
            // reads: trade item, colour, size, prices and the even item attribute columns 390 to
            // 428. It also appends the odd columns 389 to 427 and column 342, which that method
            // does not read.
            return new StringBuilder()
                .Append(getKey_catalogueItem(csvData)).Append(csvData[140])
                .Append(csvData[155]).Append(csvData[156])
                .Append(csvData[158]).Append(csvData[159])
                .Append(csvData[161]).Append(csvData[160])
                .Append(csvData[162]).Append(csvData[163])
                .Append(csvData[165]).Append(csvData[164])
                .Append(csvData[166]).Append(csvData[167])
                .Append(csvData[212]).Append(csvData[206])
                .Append(csvData[202]).Append(csvData[208])
                .Append(csvData[193]).Append(csvData[189])
                .Append(csvData[390]).Append(csvData[389])
                .Append(csvData[392]).Append(csvData[391])
                .Append(csvData[394]).Append(csvData[393])
                .Append(csvData[396]).Append(csvData[395])
                .Append(csvData[398]).Append(csvData[397])
                .Append(csvData[400]).Append(csvData[399])
                .Append(csvData[402]).Append(csvData[401])
                .Append(csvData[404]).Append(csvData[403])
                .Append(csvData[406]).Append(csvData[405])
                .Append(csvData[408]).Append(csvData[407])
                .Append(csvData[410]).Append(csvData[409])
                .Append(csvData[412]).Append(csvData[411])
                .Append(csvData[414]).Append(csvData[413])
                .Append(csvData[416]).Append(csvData[415])
                .Append(csvData[418]).Append(csvData[417])
                .Append(csvData[420]).Append(csvData[419])
                .Append(csvData[422]).Append(csvData[421])
                .Append(csvData[424]).Append(csvData[423])
                .Append(csvData[426]).Append(csvData[425])
                .Append(csvData[428]).Append(csvData[427])
                .Append(csvData[342])
                .ToString();
        }

        /// <summary>
        /// CatalogueStoreLineItemの単位キー作成処理
        /// </summary>
        /// <param name="csvData">CSVデータ</param>
        private static String getKey_storeLineItem(string[] csvData) {
            // Starts with the line item key and appends the store-level columns that
            // createStoreLineItemType reads, plus column 343. Column 117, which that method copies
            // into number, is not included.
            return new StringBuilder()
                .Append(getKey_lineItem(csvData)).Append(csvData[57])
                .Append(csvData[336]).Append(csvData[145])
                .Append(csvData[149]).Append(csvData[178])
                .Append(csvData[148]).Append(csvData[79])
                .Append(csvData[47]).Append(csvData[50])
                .Append(csvData[188]).Append(csvData[184])
                .Append(csvData[330]).Append(csvData[78])
                .Append(csvData[260]).Append(csvData[108])
                .Append(csvData[262]).Append(csvData[279])
                .Append(csvData[337]).Append(csvData[338])
                .Append(csvData[343])
                .ToString();
        }

        /// <summary>
        /// CatalogueModelIdentificationType配列を１つ配列要素を追加するメソッド
        /// </summary>
        private static CatalogueModelIdentificationType[] Redim(CatalogueModelIdentificationType[] src, CatalogueModelIdentificationType newObj) {
            // Allocates a new array one longer than src, copies the existing elements and puts
            // newObj last. Callers must store the returned array back, because src itself is not
            // changed. Example: a src of length 2 gives an array of length 3 with newObj at index
            // 2. src must not be null, which the create methods ensure by starting each child
            // array at length 0. Each append copies the whole array, so n appends to one parent
            // cost about n²/2 element copies.
            CatalogueModelIdentificationType[] result = new CatalogueModelIdentificationType[src.Length + 1];
            System.Array.Copy(src, result, src.Length);
            result[src.Length] = newObj;
            return result;
        }

        /// <summary>
        /// ListOfCatalogueItemType配列を１つ配列要素を追加するメソッド
        /// </summary>
        private static ListOfCatalogueItemType[] Redim(ListOfCatalogueItemType[] src, ListOfCatalogueItemType newObj) {
            // Same grow-by-one copy as the CatalogueModelIdentificationType overload, used for the
            // message's list array, which createHeader starts at length 0.
            ListOfCatalogueItemType[] result = new ListOfCatalogueItemType[src.Length + 1];
            System.Array.Copy(src, result, src.Length);
            result[src.Length] = newObj;
            return result;
        }

        /// <summary>
        /// CatalogueLineItemType配列を１つ配列要素を追加するメソッド
        /// </summary>
        private static CatalogueLineItemType[] Redim(CatalogueLineItemType[] src, CatalogueLineItemType newObj) {
            // Same grow-by-one copy, used for a catalogue item's lineItem array, which
            // createCatalogueItemType starts at length 0.
            CatalogueLineItemType[] result = new CatalogueLineItemType[src.Length + 1];
            System.Array.Copy(src, result, src.Length);
            result[src.Length] = newObj;
            return result;
        }

        /// <summary>
        /// CatalogueStoreLineItemType配列を１つ配列要素を追加するメソッド
        /// </summary>
        private static CatalogueStoreLineItemType[] Redim(CatalogueStoreLineItemType[] src, CatalogueStoreLineItemType newObj) {
            // Same grow-by-one copy, used for a line item's storeLineItem array, which
            // createLineItemType starts at length 0.
            CatalogueStoreLineItemType[] result = new CatalogueStoreLineItemType[src.Length + 1];
            System.Array.Copy(src, result, src.Length);
            result[src.Length] = newObj;
            return result;
        }

        /// <summary>
        /// ListOfCatalogueItemTypeのインスタンス作成メソッド
        /// </summary>
        static ListOfCatalogueItemType createListOfCatalogueItemType(string[] curLine) {
            // Maps one row's columns 40 to 46, 52, 53 and 56 onto a list node: content and
            // structure versions, extension information, buyer and seller. All values are copied
            // as text, so nothing here can throw except a short row.
            ListOfCatalogueItemType listOfCatalogueItem = new ListOfCatalogueItemType();
            listOfCatalogueItem.contentVersion = new VersionType();
            listOfCatalogueItem.contentVersion.version = curLine[40];
            listOfCatalogueItem.documentStructureVersion = new VersionType();
            listOfCatalogueItem.documentStructureVersion.version = curLine[41];
            listOfCatalogueItem.extensionInformation = new ExtensionInformationType();
            // @namespace is the C# verbatim-identifier form that lets the keyword namespace be
            // used as a member name.
            listOfCatalogueItem.extensionInformation.@namespace = curLine[42];
            listOfCatalogueItem.extensionInformation.version = curLine[43];
            listOfCatalogueItem.buyer = new PartyIdentificationWithJdsaType();
            listOfCatalogueItem.buyer.code = curLine[56];
            listOfCatalogueItem.buyer.gln = curLine[52];
            listOfCatalogueItem.buyer.name = curLine[53];
            listOfCatalogueItem.seller = new PartyIdentificationType();
            listOfCatalogueItem.seller.code = curLine[46];
            listOfCatalogueItem.seller.gln = curLine[44];
            listOfCatalogueItem.seller.name = curLine[45];
            // Starts the child array empty rather than null, so CreateGC can Redim the first
            // catalogue item into it straight away.
            listOfCatalogueItem.catalogueItem = new CatalogueModelIdentificationType[0];
            return listOfCatalogueItem;
        }

        /// <summary>
        /// CatalogueModelIdentificationTypeのインスタンス作成メソッド
        /// </summary>
        static CatalogueModelIdentificationType createCatalogueItemType(string[] curLine) {
            // Builds a catalogue item from one row. Text fields are copied as is. Numeric and date
            // columns are parsed only when non-empty, so an empty cell leaves the member at its
            // default. Non-empty text that does not parse makes Decimal.Parse or DateTime.Parse
            // throw FormatException, which aborts the whole CreateGC call. Both parse with the
            // current culture's formats.
            CatalogueModelIdentificationType catalogueItem = new CatalogueModelIdentificationType();
            catalogueItem.supplierTradeItemID = new MakerItemIdentificationWithNameType();
            catalogueItem.supplierTradeItemID.supplierItemCode = curLine[142];
            catalogueItem.supplierTradeItemID.supplierItemSubCode = curLine[143];
            catalogueItem.supplierTradeItemID.supplierItemName = curLine[144];
            catalogueItem.supplierTradeItemID.brandName = curLine[154];
            catalogueItem.supplierTradeItemID.brandName_sbcs = curLine[157];
            catalogueItem.supplierTradeItemID.gln = curLine[170];
            catalogueItem.shipFrom = new OfficeIdentificationType();
            catalogueItem.shipFrom.gln = curLine[51];
            catalogueItem.shipFrom.code = curLine[335];
            catalogueItem.tradeSummary = new CatalogueTradeSummaryType();
            catalogueItem.tradeSummary.procurementCode = curLine[101];
            catalogueItem.tradeSummary.properSaleCode = curLine[100];
            catalogueItem.tradeSummary.buyerIdentificationCode = curLine[309];
            catalogueItem.tradeSummary.generalTradeTermCode = curLine[177];
            catalogueItem.tradeSummary.supplyingSchedule = new CatalogueTradeSummaryTypeSupplyingSchedule();
            if(!string.IsNullOrEmpty(curLine[296])) {
                ((EffectiveTermType)catalogueItem.tradeSummary.supplyingSchedule).startDate = System.DateTime.Parse(curLine[296]);
            }
            if(!string.IsNullOrEmpty(curLine[297])) {
                ((EffectiveTermType)catalogueItem.tradeSummary.supplyingSchedule).endDate = System.DateTime.Parse(curLine[297]);
            }
            // year is copied as text even when both dates are empty, so supplyingSchedule is
            // always present on the item.
            catalogueItem.tradeSummary.supplyingSchedule.year = curLine[295];
            catalogueItem.makerStylePrice = new PriceInformationType();
            // makerStylePrice takes its prices as unparsed strings, while styleNetPrice below is
            // parsed into decimals.
            catalogueItem.makerStylePrice.taxExclusivePrice = curLine[203];
            catalogueItem.makerStylePrice.taxInclusivePrice = curLine[209];
            catalogueItem.styleNetPrice = new NetAmountInformationType();
            // The Specified flags follow the XmlSerializer convention: a value-type member is
            // written only when its matching Specified property is true. An empty column 194 or
            // 190 therefore leaves that price out of the output instead of writing 0.
            if(!string.IsNullOrEmpty(curLine[194])) {
                catalogueItem.styleNetPrice.taxExclusivePrice = Decimal.Parse(curLine[194]);
                catalogueItem.styleNetPrice.taxExclusivePriceSpecified = true;
            } else {
                catalogueItem.styleNetPrice.taxExclusivePriceSpecified = false;
            }
            if(!string.IsNullOrEmpty(curLine[190])) {
                catalogueItem.styleNetPrice.taxInclusivePrice = Decimal.Parse(curLine[190]);
                catalogueItem.styleNetPrice.taxInclusivePriceSpecified = true;
            } else {
                catalogueItem.styleNetPrice.taxInclusivePriceSpecified = false;
            }
            // salesPlan stays null unless column 334 has a value. Most sub-objects here, by
            // contrast, are created even when their columns are empty.
            if(!string.IsNullOrEmpty(curLine[334])) {
                catalogueItem.salesPlan = new SalesPlanStyleType();
                catalogueItem.salesPlan.digestibilityOfStyle = Decimal.Parse(curLine[334]);
            }
            catalogueItem.taxInfo = new TaxInformationType();
            catalogueItem.taxInfo.taxTypeCode = curLine[251];
            // taxRate is set only when column 253 is non-empty. No Specified flag is assigned for
            // it here, so an empty column leaves the property at its default.
            if(!string.IsNullOrEmpty(curLine[253])) {
                catalogueItem.taxInfo.taxRate = Decimal.Parse(curLine[253]);
            }
            catalogueItem.season = new SeasonDescriptionType();
            catalogueItem.season.seasonCode = curLine[168];
            catalogueItem.brand = new BrandDescriptionType();
            catalogueItem.brand.makerCode = curLine[141];
            catalogueItem.attributeInfo = new CatalogueProductMajorAttributeType();
            catalogueItem.attributeInfo.itemCategoryCode = curLine[175];
            catalogueItem.attributeInfo.standardCategoryCode = curLine[176];
            // There are two fixed slots: slot 0 takes column 172 with number "01", and slot 1
            // takes column 174 with number "02". An empty column leaves its slot null, so the
            // array always has length 2 and may contain null entries.
            catalogueItem.attributeInfo.productMaterial = new CatalogueProductMaterialTypeProductMaterialCode[2];
            if(!string.IsNullOrEmpty(curLine[172])) {
                catalogueItem.attributeInfo.productMaterial[0] = new CatalogueProductMaterialTypeProductMaterialCode();
                catalogueItem.attributeInfo.productMaterial[0].number = "01";
                catalogueItem.attributeInfo.productMaterial[0].Value = curLine[172];
            }
            if(!string.IsNullOrEmpty(curLine[174])) {
                catalogueItem.attributeInfo.productMaterial[1] = new CatalogueProductMaterialTypeProductMaterialCode();
                catalogueItem.attributeInfo.productMaterial[1].number = "02";
                catalogueItem.attributeInfo.productMaterial[1].Value = curLine[174];
            }
            catalogueItem.attributeInfo.countryCode = curLine[169];
            // Twenty fixed slots are filled from the even columns 350 to 388: slot k reads column
            // 350 + 2k and gets the two-digit number k + 1. Example: slot 4 reads column 358 and
            // is numbered "05". Empty columns leave null gaps, so each number is tied to its slot
            // position, not to how many attributes are present.
            catalogueItem.attributeInfo.styleAttribute = new CatalogueAttributeTypeAttribute[20];
            if(!string.IsNullOrEmpty(curLine[350])) {
                catalogueItem.attributeInfo.styleAttribute[0] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[0].number = "01";
                catalogueItem.attributeInfo.styleAttribute[0].Value = curLine[350];
            }
            if(!string.IsNullOrEmpty(curLine[352])) {
                catalogueItem.attributeInfo.styleAttribute[1] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[1].number = "02";
                catalogueItem.attributeInfo.styleAttribute[1].Value = curLine[352];
            }
            if(!string.IsNullOrEmpty(curLine[354])) {
                catalogueItem.attributeInfo.styleAttribute[2] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[2].number = "03";
                catalogueItem.attributeInfo.styleAttribute[2].Value = curLine[354];
            }
            if(!string.IsNullOrEmpty(curLine[356])) {
                catalogueItem.attributeInfo.styleAttribute[3] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[3].number = "04";
                catalogueItem.attributeInfo.styleAttribute[3].Value = curLine[356];
            }
            if(!string.IsNullOrEmpty(curLine[358])) {
                catalogueItem.attributeInfo.styleAttribute[4] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[4].number = "05";
                catalogueItem.attributeInfo.styleAttribute[4].Value = curLine[358];
            }
            if(!string.IsNullOrEmpty(curLine[360])) {
                catalogueItem.attributeInfo.styleAttribute[5] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[5].number = "06";
                catalogueItem.attributeInfo.styleAttribute[5].Value = curLine[360];
            }
            if(!string.IsNullOrEmpty(curLine[362])) {
                catalogueItem.attributeInfo.styleAttribute[6] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[6].number = "07";
                catalogueItem.attributeInfo.styleAttribute[6].Value = curLine[362];
            }
            if(!string.IsNullOrEmpty(curLine[364])) {
                catalogueItem.attributeInfo.styleAttribute[7] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[7].number = "08";
                catalogueItem.attributeInfo.styleAttribute[7].Value = curLine[364];
            }
            if(!string.IsNullOrEmpty(curLine[366])) {
                catalogueItem.attributeInfo.styleAttribute[8] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[8].number = "09";
                catalogueItem.attributeInfo.styleAttribute[8].Value = curLine[366];
            }
            if(!string.IsNullOrEmpty(curLine[368])) {
                catalogueItem.attributeInfo.styleAttribute[9] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[9].number = "10";
                catalogueItem.attributeInfo.styleAttribute[9].Value = curLine[368];
            }
            if(!string.IsNullOrEmpty(curLine[370])) {
                catalogueItem.attributeInfo.styleAttribute[10] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[10].number = "11";
                catalogueItem.attributeInfo.styleAttribute[10].Value = curLine[370];
            }
            if(!string.IsNullOrEmpty(curLine[372])) {
                catalogueItem.attributeInfo.styleAttribute[11] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[11].number = "12";
                catalogueItem.attributeInfo.styleAttribute[11].Value = curLine[372];
            }
            if(!string.IsNullOrEmpty(curLine[374])) {
                catalogueItem.attributeInfo.styleAttribute[12] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[12].number = "13";
                catalogueItem.attributeInfo.styleAttribute[12].Value = curLine[374];
            }
            if(!string.IsNullOrEmpty(curLine[376])) {
                catalogueItem.attributeInfo.styleAttribute[13] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[13].number = "14";
                catalogueItem.attributeInfo.styleAttribute[13].Value = curLine[376];
            }
            if(!string.IsNullOrEmpty(curLine[378])) {
                catalogueItem.attributeInfo.styleAttribute[14] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[14].number = "15";
                catalogueItem.attributeInfo.styleAttribute[14].Value = curLine[378];
            }
            if(!string.IsNullOrEmpty(curLine[380])) {
                catalogueItem.attributeInfo.styleAttribute[15] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[15].number = "16";
                catalogueItem.attributeInfo.styleAttribute[15].Value = curLine[380];
            }
            if(!string.IsNullOrEmpty(curLine[382])) {
                catalogueItem.attributeInfo.styleAttribute[16] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[16].number = "17";
                catalogueItem.attributeInfo.styleAttribute[16].Value = curLine[382];
            }
            if(!string.IsNullOrEmpty(curLine[384])) {
                catalogueItem.attributeInfo.styleAttribute[17] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[17].number = "18";
                catalogueItem.attributeInfo.styleAttribute[17].Value = curLine[384];
            }
            if(!string.IsNullOrEmpty(curLine[386])) {
                catalogueItem.attributeInfo.styleAttribute[18] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[18].number = "19";
                catalogueItem.attributeInfo.styleAttribute[18].Value = curLine[386];
            }
            if(!string.IsNullOrEmpty(curLine[388])) {
                catalogueItem.attributeInfo.styleAttribute[19] = new CatalogueAttributeTypeAttribute();
                catalogueItem.attributeInfo.styleAttribute[19].number = "20";
                catalogueItem.attributeInfo.styleAttribute[19].Value = curLine[388];
            }
            catalogueItem.dataEffectiveTerm = new DataEffectiveTermType();
            // Unlike the store level, a catalogue item always gets a dataEffectiveTerm. Column 308
            // fills the effective date only when present, and column 307 drives both
            // dataDeleteDate and its Specified flag.
            if(!string.IsNullOrEmpty(curLine[308])) {
                catalogueItem.dataEffectiveTerm.dataEffectiveDate = System.DateTime.Parse(curLine[308]);
            }
            if(!string.IsNullOrEmpty(curLine[307])) {
                catalogueItem.dataEffectiveTerm.dataDeleteDate = System.DateTime.Parse(curLine[307]);
                catalogueItem.dataEffectiveTerm.dataDeleteDateSpecified = true;
            } else {
                catalogueItem.dataEffectiveTerm.dataDeleteDateSpecified = false;
            }
            catalogueItem.priceTagInfo = new PriceTagInformationType();
            catalogueItem.priceTagInfo.priceTagFormCode = curLine[105];
            catalogueItem.orderQuantity = new CatalogueOrderUnitInformationType();
            catalogueItem.orderQuantity.insertionQuantity = curLine[256];
            catalogueItem.orderQuantity.unitMultiple = curLine[255];
            catalogueItem.orderQuantity.minimumUnit = curLine[254];
            catalogueItem.logistics = new LogisticalSimpleInformationType();
            catalogueItem.logistics.packagingTypeCode = curLine[96];
            // extension is created empty; this method puts nothing into it.
            catalogueItem.extension = new ExtensionType();
            // Empty child array, so the line item created from the same row can be appended by
            // Redim straight away.
            catalogueItem.lineItem = new CatalogueLineItemType[0];
            return catalogueItem;
        }

        /// <summary>
        /// CatalogueLineItemTypeのインスタンス作成メソッド
        /// </summary>
        static CatalogueLineItemType createLineItemType(string[] curLine) {
            // Builds a line item from one row: identification, colour and size, three price groups
            // and twenty item attributes. As in createCatalogueItemType, only the net prices go
            // through Decimal.Parse. buyerPrice and makerGtinPrice are copied as strings, so their
            // format is not checked here.
            CatalogueLineItemType lineItem = new CatalogueLineItemType();
            lineItem.tradeItemID = new CatalogueItemIdentificationType();
            lineItem.tradeItemID.tradeItemCode = curLine[140];
            lineItem.tradeItemID.receiptName = curLine[155];
            lineItem.tradeItemID.receiptName_sbcs = curLine[156];
            lineItem.tradeItemID.nameOfProduct = curLine[158];
            lineItem.tradeItemID.nameOfProduct_sbcs = curLine[159];
            lineItem.color = new TradeItemColorDescriptionWithStandardType();
            // The standard code comes from column 161 and the maker code from column 160. Size
            // follows the same pattern with columns 165 and 164.
            lineItem.color.standardCode = curLine[161];
            lineItem.color.makerCode = curLine[160];
            lineItem.color.description = curLine[162];
            lineItem.color.description_sbcs = curLine[163];
            lineItem.size = new TradeItemSizeDescriptionWithStandardType();
            lineItem.size.standardCode = curLine[165];
            lineItem.size.makerCode = curLine[164];
            lineItem.size.description = curLine[166];
            lineItem.size.description_sbcs = curLine[167];
            lineItem.buyerPrice = new PriceInformationType();
            lineItem.buyerPrice.taxExclusivePrice = curLine[212];
            lineItem.buyerPrice.taxInclusivePrice = curLine[206];
            lineItem.makerGtinPrice = new PriceInformationType();
            lineItem.makerGtinPrice.taxExclusivePrice = curLine[202];
            lineItem.makerGtinPrice.taxInclusivePrice = curLine[208];
            lineItem.gtinNetPrice = new NetAmountInformationType();
            // An empty column 193 or 189 sets the matching Specified flag to false, so that net
            // price is left out when serialized.
            if(!string.IsNullOrEmpty(curLine[193])) {
                lineItem.gtinNetPrice.taxExclusivePrice = Decimal.Parse(curLine[193]);
                lineItem.gtinNetPrice.taxExclusivePriceSpecified = true;
            } else {
                lineItem.gtinNetPrice.taxExclusivePriceSpecified = false;
            }
            if(!string.IsNullOrEmpty(curLine[189])) {
                lineItem.gtinNetPrice.taxInclusivePrice = Decimal.Parse(curLine[189]);
                lineItem.gtinNetPrice.taxInclusivePriceSpecified = true;
            } else {
                lineItem.gtinNetPrice.taxInclusivePriceSpecified = false;
            }
            lineItem.attributeInfo = new CatalogueProductSubAttributeType();
            // Same twenty-slot layout as the catalogue item's styleAttribute, reading the even
            // columns 390 to 428. Slot k uses column 390 + 2k and number k + 1; for example, slot
            // 19 reads column 428 and is numbered "20".
            lineItem.attributeInfo.itemAttribute = new CatalogueAttributeTypeAttribute[20];
            if(!string.IsNullOrEmpty(curLine[390])) {
                lineItem.attributeInfo.itemAttribute[0] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[0].number = "01";
                lineItem.attributeInfo.itemAttribute[0].Value = curLine[390];
            }
            if(!string.IsNullOrEmpty(curLine[392])) {
                lineItem.attributeInfo.itemAttribute[1] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[1].number = "02";
                lineItem.attributeInfo.itemAttribute[1].Value = curLine[392];
            }
            if(!string.IsNullOrEmpty(curLine[394])) {
                lineItem.attributeInfo.itemAttribute[2] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[2].number = "03";
                lineItem.attributeInfo.itemAttribute[2].Value = curLine[394];
            }
            if(!string.IsNullOrEmpty(curLine[396])) {
                lineItem.attributeInfo.itemAttribute[3] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[3].number = "04";
                lineItem.attributeInfo.itemAttribute[3].Value = curLine[396];
            }
            if(!string.IsNullOrEmpty(curLine[398])) {
                lineItem.attributeInfo.itemAttribute[4] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[4].number = "05";
                lineItem.attributeInfo.itemAttribute[4].Value = curLine[398];
            }
            if(!string.IsNullOrEmpty(curLine[400])) {
                lineItem.attributeInfo.itemAttribute[5] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[5].number = "06";
                lineItem.attributeInfo.itemAttribute[5].Value = curLine[400];
            }
            if(!string.IsNullOrEmpty(curLine[402])) {
                lineItem.attributeInfo.itemAttribute[6] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[6].number = "07";
                lineItem.attributeInfo.itemAttribute[6].Value = curLine[402];
            }
            if(!string.IsNullOrEmpty(curLine[404])) {
                lineItem.attributeInfo.itemAttribute[7] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[7].number = "08";
                lineItem.attributeInfo.itemAttribute[7].Value = curLine[404];
            }
            if(!string.IsNullOrEmpty(curLine[406])) {
                lineItem.attributeInfo.itemAttribute[8] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[8].number = "09";
                lineItem.attributeInfo.itemAttribute[8].Value = curLine[406];
            }
            if(!string.IsNullOrEmpty(curLine[408])) {
                lineItem.attributeInfo.itemAttribute[9] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[9].number = "10";
                lineItem.attributeInfo.itemAttribute[9].Value = curLine[408];
            }
            if(!string.IsNullOrEmpty(curLine[410])) {
                lineItem.attributeInfo.itemAttribute[10] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[10].number = "11";
                lineItem.attributeInfo.itemAttribute[10].Value = curLine[410];
            }
            if(!string.IsNullOrEmpty(curLine[412])) {
                lineItem.attributeInfo.itemAttribute[11] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[11].number = "12";
                lineItem.attributeInfo.itemAttribute[11].Value = curLine[412];
            }
            if(!string.IsNullOrEmpty(curLine[414])) {
                lineItem.attributeInfo.itemAttribute[12] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[12].number = "13";
                lineItem.attributeInfo.itemAttribute[12].Value = curLine[414];
            }
            if(!string.IsNullOrEmpty(curLine[416])) {
                lineItem.attributeInfo.itemAttribute[13] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[13].number = "14";
                lineItem.attributeInfo.itemAttribute[13].Value = curLine[416];
            }
            if(!string.IsNullOrEmpty(curLine[418])) {
                lineItem.attributeInfo.itemAttribute[14] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[14].number = "15";
                lineItem.attributeInfo.itemAttribute[14].Value = curLine[418];
            }
            if(!string.IsNullOrEmpty(curLine[420])) {
                lineItem.attributeInfo.itemAttribute[15] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[15].number = "16";
                lineItem.attributeInfo.itemAttribute[15].Value = curLine[420];
            }
            if(!string.IsNullOrEmpty(curLine[422])) {
                lineItem.attributeInfo.itemAttribute[16] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[16].number = "17";
                lineItem.attributeInfo.itemAttribute[16].Value = curLine[422];
            }
            if(!string.IsNullOrEmpty(curLine[424])) {
                lineItem.attributeInfo.itemAttribute[17] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[17].number = "18";
                lineItem.attributeInfo.itemAttribute[17].Value = curLine[424];
            }
            if(!string.IsNullOrEmpty(curLine[426])) {
                lineItem.attributeInfo.itemAttribute[18] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[18].number = "19";
                lineItem.attributeInfo.itemAttribute[18].Value = curLine[426];
            }
            if(!string.IsNullOrEmpty(curLine[428])) {
                lineItem.attributeInfo.itemAttribute[19] = new CatalogueAttributeTypeAttribute();
                lineItem.attributeInfo.itemAttribute[19].number = "20";
                lineItem.attributeInfo.itemAttribute[19].Value = curLine[428];
            }
            lineItem.extension = new ExtensionType();
            // Empty array, so CreateGC can append this row's store line item right away.
            lineItem.storeLineItem = new CatalogueStoreLineItemType[0];
            return lineItem;
        }

        /// <summary>
        /// CatalogueStoreLineItemTypeのインスタンス作成メソッド
        /// </summary>
        static CatalogueStoreLineItemType createStoreLineItemType(string[] curLine) {
            // Builds the one store line item that each CSV row produces, with number taken from
            // column 117. Every sub-object except salesPlan and dataEffectiveTerm is created even
            // when its columns are empty.
            CatalogueStoreLineItemType storeLineItem = new CatalogueStoreLineItemType();
            storeLineItem.number = curLine[117];
            // The buyer here is the store from columns 57 and 336, separate from the list-level
            // buyer in columns 52, 53 and 56.
            storeLineItem.tradeSummary = new ProfileTradeBuyerInformationType();
            storeLineItem.tradeSummary.buyer = new StoreIdentificationType();
            storeLineItem.tradeSummary.buyer.gln = curLine[57];
            storeLineItem.tradeSummary.buyer.name = curLine[336];
            storeLineItem.tradeSummary.buyerCategoryNumber = curLine[145];
            storeLineItem.tradeSummary.tradeBuyerInfo = new TradeBuyerInformationType();
            storeLineItem.tradeSummary.tradeBuyerInfo.buyerItemCode = curLine[149];
            storeLineItem.tradeSummary.tradeBuyerInfo.buyerItemSubCode = curLine[178];
            storeLineItem.tradeSummary.tradeBuyerInfo.tradeTermCode = curLine[148];
            storeLineItem.tradeSummary.buyingClassificationCode = curLine[79];
            storeLineItem.sellerLocation = new OfficeIdentificationType();
            storeLineItem.sellerLocation.gln = curLine[47];
            storeLineItem.sellerLocation.code = curLine[50];
            storeLineItem.storeNetPrice = new NetAmountInformationType();
            if(!string.IsNullOrEmpty(curLine[188])) {
                storeLineItem.storeNetPrice.taxExclusivePrice = Decimal.Parse(curLine[188]);
                storeLineItem.storeNetPrice.taxExclusivePriceSpecified = true;
            } else {
                storeLineItem.storeNetPrice.taxExclusivePriceSpecified = false;
            }
            if(!string.IsNullOrEmpty(curLine[184])) {
                storeLineItem.storeNetPrice.taxInclusivePrice = Decimal.Parse(curLine[184]);
                storeLineItem.storeNetPrice.taxInclusivePriceSpecified = true;
            } else {
                storeLineItem.storeNetPrice.taxInclusivePriceSpecified = false;
            }
            storeLineItem.tradeTerm = new ProfileTradeTermType();
            // costRate follows the same Specified pattern as the net prices: an empty column 330
            // leaves it out of the serialized output.
            if(!string.IsNullOrEmpty(curLine[330])) {
                storeLineItem.tradeTerm.costRate = Decimal.Parse(curLine[330]);
                storeLineItem.tradeTerm.costRateSpecified = true;
            } else {
                storeLineItem.tradeTerm.costRateSpecified = false;
            }
            storeLineItem.tradeTerm.costAccountCode = curLine[78];
            // salesPlan is created only when column 260 has a value; otherwise it stays null.
            if(!string.IsNullOrEmpty(curLine[260])) {
                storeLineItem.salesPlan = new SalesPlanStoreGtinType();
                storeLineItem.salesPlan.storeGtinQuantityPlan = Decimal.Parse(curLine[260]);
            }
            // orderClassification is always created. leadTime is copied as text, while
            // basicInventory below is parsed and flagged through basicInventorySpecified.
            storeLineItem.orderClassification = new ProfileOrderClassificationType();
            storeLineItem.orderClassification.orderClassificationCode = curLine[108];
            storeLineItem.orderClassification.leadTime = curLine[262];
            if(!string.IsNullOrEmpty(curLine[279])) {
                storeLineItem.orderClassification.basicInventory = Decimal.Parse(curLine[279]);
                storeLineItem.orderClassification.basicInventorySpecified = true;
            } else {
                storeLineItem.orderClassification.basicInventorySpecified = false;
            }
            // dataEffectiveTerm is created only when needed. Column 337 creates it with an
            // effective date, and column 338 creates it only if 337 did not, then sets the delete
            // date. With both columns empty it stays null. With only 337 set,
            // dataDeleteDateSpecified is never assigned and keeps the bool default false.
            if(!string.IsNullOrEmpty(curLine[337])) {
                storeLineItem.dataEffectiveTerm = new DataEffectiveTermType();
                storeLineItem.dataEffectiveTerm.dataEffectiveDate = System.DateTime.Parse(curLine[337]);
            }
            if(!string.IsNullOrEmpty(curLine[338])) {
                if(storeLineItem.dataEffectiveTerm == null) {
                    storeLineItem.dataEffectiveTerm = new DataEffectiveTermType();
                }
                storeLineItem.dataEffectiveTerm.dataDeleteDate = System.DateTime.Parse(curLine[338]);
                storeLineItem.dataEffectiveTerm.dataDeleteDateSpecified = true;
            }
            storeLineItem.extension = new ExtensionType();
            return storeLineItem;
        }

        /// <summary>
        /// ヘッダ作成処理
        /// </summary>
        public static void createHeader(string[] curLine) {
            // Replaces the current thread's result_ with a new document, so each CreateGC call
            // starts from an empty tree. Because this method is public, any caller on the same
            // thread resets the document that CreateGC will fill and return.
            result_ = new StandardBusinessDocument();
            StandardBusinessDocumentHeader svcHeader = new StandardBusinessDocumentHeader();
            // Columns 0 to 10 fill the header: version, then sender value and authority (1, 2) and
            // receiver value and authority (3, 4). After those come standard, type version,
            // instance identifier, type and the multiple-type flag.
            svcHeader.HeaderVersion = curLine[0];
            svcHeader.Sender = new Partner[1];
            svcHeader.Sender[0] = new Partner();
            svcHeader.Sender[0].Identifier = new PartnerIdentification();
            svcHeader.Sender[0].Identifier.Authority = curLine[2];
            svcHeader.Sender[0].Identifier.Value = curLine[1];
            svcHeader.Receiver = new Partner[1];
            svcHeader.Receiver[0] = new Partner();
            svcHeader.Receiver[0].Identifier = new PartnerIdentification();
            svcHeader.Receiver[0].Identifier.Authority = curLine[4];
            svcHeader.Receiver[0].Identifier.Value = curLine[3];
            svcHeader.DocumentIdentification = new DocumentIdentification();
            svcHeader.DocumentIdentification.Standard = curLine[5];
            svcHeader.DocumentIdentification.TypeVersion = curLine[6];
            svcHeader.DocumentIdentification.InstanceIdentifier = curLine[7];
            svcHeader.DocumentIdentification.Type = curLine[8];
            // Only the exact lowercase strings "true" and "false" set MultipleType; any other
            // value leaves it at its default. A null column 9 throws NullReferenceException.
            if(curLine[9].Equals("true")) {
                svcHeader.DocumentIdentification.MultipleType = true;
            } else if(curLine[9].Equals("false")) {
                svcHeader.DocumentIdentification.MultipleType = false;
            }
            // The creation date is parsed without an emptiness check. An empty or malformed column
            // 10 throws FormatException, and a null one throws ArgumentNullException.
            svcHeader.DocumentIdentification.CreationDateAndTime = System.DateTime.Parse(curLine[10]);
            // All three scope slots are always allocated, but each is filled only when its
            // identifier column (14, 17 or 20) is non-empty. Otherwise the slot holds an empty
            // Scope.
            svcHeader.BusinessScope = new Scope[3];
            svcHeader.BusinessScope[0] = new Scope();
            // The first two scopes use fixed Type and InstanceIdentifier values and take only the
            // identifier from the CSV.
            if(!string.IsNullOrEmpty(curLine[14])) {
                svcHeader.BusinessScope[0].Type = "Communication";
                svcHeader.BusinessScope[0].InstanceIdentifier = "Test";
                svcHeader.BusinessScope[0].Identifier = curLine[14];
            }
            svcHeader.BusinessScope[1] = new Scope();
            if(!string.IsNullOrEmpty(curLine[17])) {
                svcHeader.BusinessScope[1].Type = "Communication";
                svcHeader.BusinessScope[1].InstanceIdentifier = "FinalReceiver";
                svcHeader.BusinessScope[1].Identifier = curLine[17];
            }
            svcHeader.BusinessScope[2] = new Scope();
            // The third scope takes its type and instance identifier from columns 18 and 19, but
            // whether it is filled depends only on column 20. When column 20 is empty, columns 18
            // and 19 are ignored.
            if(!string.IsNullOrEmpty(curLine[20])) {
                svcHeader.BusinessScope[2].Type = curLine[18];
                svcHeader.BusinessScope[2].InstanceIdentifier = curLine[19];
                svcHeader.BusinessScope[2].Identifier = curLine[20];
            }
            MessageType message = new MessageType();
            message.entityIdentification = new EntityIdentificationType();
            message.entityIdentification.uniqueCreatorIdentification = curLine[21];
            message.messageInfo = new MessageInformationType();
            message.messageInfo.senderStationAddress = curLine[22];
            message.messageInfo.ultimateReceiverStationAddress = curLine[23];
            message.messageInfo.immediateReceiverStationAddress = curLine[24];
            message.messageInfo.numberOfTradingDocuments = curLine[25];
            // Three key/value pairs come from the consecutive column pairs 26/27, 28/29 and 30/31.
            // All three entries are created even when those columns are empty.
            message.messageInfo.systemInfo = new SystemInfoType[3];
            message.messageInfo.systemInfo[0] = new SystemInfoType();
            message.messageInfo.systemInfo[0].key = curLine[26];
            message.messageInfo.systemInfo[0].value = curLine[27];
            message.messageInfo.systemInfo[1] = new SystemInfoType();
            message.messageInfo.systemInfo[1].key = curLine[28];
            message.messageInfo.systemInfo[1].value = curLine[29];
            message.messageInfo.systemInfo[2] = new SystemInfoType();
            message.messageInfo.systemInfo[2].key = curLine[30];
            message.messageInfo.systemInfo[2].value = curLine[31];
            // The header is attached here and the message just below. CreateGC later reads
            // DocumentIdentification through result_ and appends lists to
            // message.listOfCatalogueItem, so both must be in place when this method returns.
            result_.StandardBusinessDocumentHeader = svcHeader;

            // A length-0 array, not null, because CreateGC's first Redim reads its Length.
            message.listOfCatalogueItem = new ListOfCatalogueItemType[0];
            result_.message = message;
        }
    }
}
