/*
 * Builds one shared, read-only set of validation rules for the attributes of the translator's
 * configuration XML, one static property per attribute, each with its attribute path in its doc
 * comment. The static constructor creates every ParameterDefinition once, and the private setters
 * keep any other code from replacing an entry afterwards. Each ParameterDefinition fixes a
 * required flag, a WordTypeCode, maximum and minimum byte lengths, a decimal-length value and an
 * optional default at construction. Readers pair an attribute path with its entry here;
 * TranslatorConfig.Load, for example, passes _conf_tra__a_version to XmlLoader.GetNodeValue
 * together with "@version".
 */
using lanrinia.jallator.translate.core.config.@enum;

namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// コンフィグXMLファイルに定将引数の定義を行います。
    /// </summary>
    internal static class ConfigParameterDefinition
    {
        /// <summary>
        /// //translator/@version
        /// </summary>
        public static ParameterDefinition _conf_tra__a_version { get; private set; }
        
        /// <summary>
        /// //translator/translateFormatDefinition/table/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_id { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_name { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@typeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_typeCode { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@bmsFormatTypeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_bmsFormatTypeCode { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@bmsFormatVersionCode
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_bmsFormatVersionCode { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@bmsMessageTypeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_bmsMessageTypeCode { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@bmsSchemaLocation
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_bmsSchemaLocation { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@fromFormatDefinitionFilePath
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_fromFormatDefinitionFilePath { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@fromTableId
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_fromTableId { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@toFormatDefinitionFilePath
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_toFormatDefinitionFilePath { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@toTableId
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_toTableId { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@intermediateFileSaveFlag
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_intermediateFileSaveFlag { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@sortKeyOverlapBehaviorCode
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_sortKeyOverlapBehaviorCode { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl__a_explanation { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/rec/@toId
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl_rec__a_toId { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/rec/@expression
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl_rec__a_expression { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/rec/@sortPriority
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl_rec__a_sortPriority { get; private set; }
        /// <summary>
        /// //translator/translateFormatDefinition/table/rec/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_traFormDef_tbl_rec__a_explanation { get; private set; }
        
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_id { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_name { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@fromCodeDefinitionFilePath
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_fromCodeDefinitionFilePath { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@fromTableId
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_fromTableId { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@toCodeDefinitionFilePath
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_toCodeDefinitionFilePath { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@toTableId
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_toTableId { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl__a_explanation { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/rec/@fromId
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl_rec__a_fromId { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/rec/@toId
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl_rec__a_toId { get; private set; }
        /// <summary>
        /// //translator/codeTranslateDefinition/table/rec/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_codeTraDef_tbl_rec__a_explanation { get; private set; }
        
        /// <summary>
        /// //translator/csvFormatDefinition/table/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_id { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_name { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@flexibleLengthFlag
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_flexibleLengthFlag { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@delimiter
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_delimiter { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@quoteMark
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_quoteMark { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@encodingCode
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_encodingCode { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@linefeedCharCode
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_linefeedCharCode { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl__a_explanation { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_id { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_name { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@requiredFlag
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_requiredFlag { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@chooseGroupId
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_chooseGroupId { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@wordTypeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_wordTypeCode { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@maxLength
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_maxLength { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@minLength
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_minLength { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@decimalLength
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_decimalLength { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@lengthOverBehaviorCode
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_lengthOverBehaviorCode { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@maxByteLength
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_maxByteLength { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@paddingTypeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_paddingTypeCode { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@paddingChar
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_paddingChar { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/rec/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_rec__a_explanation { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/chooseGroup/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_chooseGroup__a_id { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/chooseGroup/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_chooseGroup__a_name { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/chooseGroup/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_chooseGroup__a_explanation { get; private set; }
        /// <summary>
        /// //translator/csvFormatDefinition/table/chooseGroup/item/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_csvFormDefConf_tbl_chooseGroup_item__a_id { get; private set; }
        
        /// <summary>
        /// //translator/codeDefinition/table/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_id { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_name { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/@idWordTypeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_idWordTypeCode { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/@idMaxByteLength
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_idMaxByteLength { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/@nameWordTypeCode
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_nameWordTypeCode { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/@nameMaxByteLength
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_nameMaxByteLength { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl__a_explanation { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/rec/@id
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl_rec__a_id { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/rec/@name
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl_rec__a_name { get; private set; }
        /// <summary>
        /// //translator/codeDefinition/table/rec/@explanation
        /// </summary>
        public static ParameterDefinition _conf_tra_codeDefConf_tbl_rec__a_explanation { get; private set; }

        
        /// <summary>
        /// Runs once, before the first access to any property of the class, so every entry is
        /// already built when a reader first asks for one. None of the assignments reads another
        /// property, so the order of the lines has no effect on the result.
        /// </summary>
        static ConfigParameterDefinition()
        {
            // The five-argument overload leaves DefaultValue null, so @version has no fallback
            // value. Its decimal-length argument is 0, while the other required numeric attributes
            // below pass -1 there.
            _conf_tra__a_version = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, 0);
            
            // The three length arguments are all -1, the same triple that most entries without an
            // explicit bound pass; the constructor stores -1 unchanged in MaxByteLength,
            // MinByteLength and DecimalLength.
            _conf_tra_traFormDef_tbl__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            // Optional attributes use the six-argument overload so that a missing value can fall
            // back to DefaultValue, which is string.Empty here.
            _conf_tra_traFormDef_tbl__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // Arguments are positional, so 2, 2 goes into MaxByteLength and MinByteLength and both
            // bounds of @typeCode are 2. The next entry also uses 2, 2, and the two after it use
            // 3, 3.
            _conf_tra_traFormDef_tbl__a_typeCode = new ParameterDefinition(true, WordTypeCode.数字, 2, 2, -1);
            _conf_tra_traFormDef_tbl__a_bmsFormatTypeCode = new ParameterDefinition(true, WordTypeCode.数字, 2, 2, -1);
            _conf_tra_traFormDef_tbl__a_bmsFormatVersionCode = new ParameterDefinition(true, WordTypeCode.数字, 3, 3, -1);
            _conf_tra_traFormDef_tbl__a_bmsMessageTypeCode = new ParameterDefinition(true, WordTypeCode.数字, 3, 3, -1);
            // @bmsSchemaLocation and the two file-path attributes are required but use
            // WordTypeCode.指定なし with no length bounds, unlike the table-id attributes beside them,
            // which use WordTypeCode.数字.
            _conf_tra_traFormDef_tbl__a_bmsSchemaLocation = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1);
            _conf_tra_traFormDef_tbl__a_fromFormatDefinitionFilePath = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1);
            // @fromTableId and @toTableId use the same arguments as table @id: required,
            // WordTypeCode.数字, all lengths -1 and no default.
            _conf_tra_traFormDef_tbl__a_fromTableId = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_traFormDef_tbl__a_toFormatDefinitionFilePath = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1);
            _conf_tra_traFormDef_tbl__a_toTableId = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            // The default is the bool true, while @flexibleLengthFlag and @requiredFlag further
            // down default to the ints 1 and 0. Because DefaultValue is an object, code that reads
            // it has to cast to the type stored in that particular entry.
            _conf_tra_traFormDef_tbl__a_intermediateFileSaveFlag = new ParameterDefinition(false, WordTypeCode.数字, 1, -1, -1, true);
            // Only a maximum length of 2 is set, with -1 for the minimum. The default is a
            // SortKeyOverlapBehaviorCode enum member boxed into DefaultValue.
            _conf_tra_traFormDef_tbl__a_sortKeyOverlapBehaviorCode = new ParameterDefinition(false, WordTypeCode.数字, 2, -1, -1, SortKeyOverlapBehaviorCode.エラーログを出力し異常終了);
            _conf_tra_traFormDef_tbl__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // Among the record-level attributes of translateFormatDefinition, @toId, @expression
            // and @sortPriority are required with null defaults, and only @explanation is
            // optional.
            _conf_tra_traFormDef_tbl_rec__a_toId = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_traFormDef_tbl_rec__a_expression = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1);
            _conf_tra_traFormDef_tbl_rec__a_sortPriority = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_traFormDef_tbl_rec__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            
            // The code-translate table attributes repeat the translate-format pattern: ids are
            // required WordTypeCode.数字 entries, and file paths are required WordTypeCode.指定なし
            // entries.
            _conf_tra_codeTraDef_tbl__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            // Unlike the other optional @name entries in this class, this one uses the
            // five-argument overload, so its DefaultValue is null rather than string.Empty.
            _conf_tra_codeTraDef_tbl__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1);
            _conf_tra_codeTraDef_tbl__a_fromCodeDefinitionFilePath = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1);
            _conf_tra_codeTraDef_tbl__a_fromTableId = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_codeTraDef_tbl__a_toCodeDefinitionFilePath = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1);
            _conf_tra_codeTraDef_tbl__a_toTableId = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_codeTraDef_tbl__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // Record @fromId and @toId are required yet still carry string.Empty as DefaultValue.
            // They use WordTypeCode.指定なし rather than the WordTypeCode.数字 of the table-level ids.
            _conf_tra_codeTraDef_tbl_rec__a_fromId = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_codeTraDef_tbl_rec__a_toId = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_codeTraDef_tbl_rec__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            
            // The csvFormatDefinition table id follows the same required-numeric pattern as the
            // other table ids.
            _conf_tra_csvFormDefConf_tbl__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_csvFormDefConf_tbl__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_csvFormDefConf_tbl__a_flexibleLengthFlag = new ParameterDefinition(false, WordTypeCode.数字, 1, -1, -1, 1);
            // The delimiter falls back to a one-character string holding a tab.
            _conf_tra_csvFormDefConf_tbl__a_delimiter = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, "\t");
            _conf_tra_csvFormDefConf_tbl__a_quoteMark = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // @encodingCode is declared with WordTypeCode.指定なし although its default is the int
            // 100; that three-digit default fits the maximum length of 3 given here.
            // @linefeedCharCode on the next line also uses 指定なし, with a maximum of 1 and the int
            // default 0.
            _conf_tra_csvFormDefConf_tbl__a_encodingCode = new ParameterDefinition(false, WordTypeCode.指定なし, 3, -1, -1, 100);
            _conf_tra_csvFormDefConf_tbl__a_linefeedCharCode = new ParameterDefinition(false, WordTypeCode.指定なし, 1, -1, -1, 0);
            _conf_tra_csvFormDefConf_tbl__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_csvFormDefConf_tbl_rec__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_csvFormDefConf_tbl_rec__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // The flag has MaxByteLength 1 and falls back to the int 0, whereas the table-level
            // @flexibleLengthFlag falls back to 1.
            _conf_tra_csvFormDefConf_tbl_rec__a_requiredFlag = new ParameterDefinition(false, WordTypeCode.数字, 1, -1, -1, 0);
            // @chooseGroupId, @maxLength, @minLength, @decimalLength and @maxByteLength all
            // default to the int -1, the same value this class passes for the length arguments it
            // leaves unset.
            _conf_tra_csvFormDefConf_tbl_rec__a_chooseGroupId = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            // The entry's own character type is WordTypeCode.数字, and its default is the
            // WordTypeCode member 指定なし, so the same enum supplies both the rule and the fallback
            // value.
            _conf_tra_csvFormDefConf_tbl_rec__a_wordTypeCode = new ParameterDefinition(false, WordTypeCode.数字, 2, -1, -1, WordTypeCode.指定なし);
            _conf_tra_csvFormDefConf_tbl_rec__a_maxLength = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            _conf_tra_csvFormDefConf_tbl_rec__a_minLength = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            _conf_tra_csvFormDefConf_tbl_rec__a_decimalLength = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            // The default is the LengthOverBehaviorCode member 最大文字数以上の文字を切り捨てて処理を続行, boxed as an
            // enum with a maximum length of 2.
            _conf_tra_csvFormDefConf_tbl_rec__a_lengthOverBehaviorCode = new ParameterDefinition(false, WordTypeCode.数字, 2, -1, -1, LengthOverBehaviorCode.最大文字数以上の文字を切り捨てて処理を続行);
            _conf_tra_csvFormDefConf_tbl_rec__a_maxByteLength = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            // The padding type falls back to PaddingTypeCode.埋めない. The padding character on the
            // next line has a maximum length of 1 and falls back to string.Empty.
            _conf_tra_csvFormDefConf_tbl_rec__a_paddingTypeCode = new ParameterDefinition(false, WordTypeCode.数字, 2, -1, -1, PaddingTypeCode.埋めない);
            _conf_tra_csvFormDefConf_tbl_rec__a_paddingChar = new ParameterDefinition(false, WordTypeCode.指定なし, 1, -1, -1, string.Empty);
            _conf_tra_csvFormDefConf_tbl_rec__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // chooseGroup @id and chooseGroup/item @id are the only required attributes of the
            // chooseGroup elements; name and explanation fall back to string.Empty.
            _conf_tra_csvFormDefConf_tbl_chooseGroup__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_csvFormDefConf_tbl_chooseGroup__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_csvFormDefConf_tbl_chooseGroup__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_csvFormDefConf_tbl_chooseGroup_item__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            
            // The codeDefinition table id follows the same required-numeric pattern as the other
            // table ids.
            _conf_tra_codeDefConf_tbl__a_id = new ParameterDefinition(true, WordTypeCode.数字, -1, -1, -1);
            _conf_tra_codeDefConf_tbl__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // @idWordTypeCode and @nameWordTypeCode copy the csv record @wordTypeCode rule:
            // maximum 2 and default WordTypeCode.指定なし. The byte-length attributes between and
            // after them default to -1.
            _conf_tra_codeDefConf_tbl__a_idWordTypeCode = new ParameterDefinition(false, WordTypeCode.数字, 2, -1, -1, WordTypeCode.指定なし);
            _conf_tra_codeDefConf_tbl__a_idMaxByteLength = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            _conf_tra_codeDefConf_tbl__a_nameWordTypeCode = new ParameterDefinition(false, WordTypeCode.数字, 2, -1, -1, WordTypeCode.指定なし);
            _conf_tra_codeDefConf_tbl__a_nameMaxByteLength = new ParameterDefinition(false, WordTypeCode.数字, -1, -1, -1, -1);
            _conf_tra_codeDefConf_tbl__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            // Record @id is required but still falls back to string.Empty, matching the record ids
            // of codeTranslateDefinition.
            _conf_tra_codeDefConf_tbl_rec__a_id = new ParameterDefinition(true, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_codeDefConf_tbl_rec__a_name = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
            _conf_tra_codeDefConf_tbl_rec__a_explanation = new ParameterDefinition(false, WordTypeCode.指定なし, -1, -1, -1, string.Empty);
        }
    }
    
    /// <summary>
    /// パラメータ定義クラスです。
    /// </summary>
    internal class ParameterDefinition
    {
        /// <summary>
        /// Like the other five properties, this is set only by the constructor, so an entry cannot
        /// change once the static constructor has built it.
        /// </summary>
        public bool RequiredFlag { get; private set; }// 必須フラグ
        public WordTypeCode WordTypeCode { get; private set; }// 文字種別
        /// <summary>
        /// This property is filled from the constructor's maxLength argument, and -1 is kept
        /// exactly as passed.
        /// </summary>
        public int MaxByteLength { get; private set; }// 最大バイト長
        /// <summary>
        /// This property is filled from the constructor's minLength argument; entries that give
        /// only a maximum pass -1 here.
        /// </summary>
        public int MinByteLength { get; private set; }// 最小バイト長
        public int DecimalLength { get; private set; }// 小数桁数
        /// <summary>
        /// Depending on the entry, this holds a string, bool, int or enum value, and it is null for
        /// entries built with the five-argument constructor.
        /// </summary>
        public object DefaultValue { get; private set; }// パラメーターの値がnullの時に参照する値
        
        /// <summary>
        /// Delegates to the six-argument constructor with a null default, so every entry built this
        /// way has no fallback value.
        /// </summary>
        public ParameterDefinition(bool requiredFlag, WordTypeCode wordTypeCode, int maxLength, int minLength, int decimalLength)
            : this(requiredFlag, wordTypeCode, maxLength, minLength, decimalLength, null)
        { }
        
        /// <summary>
        /// No range checks run here; each argument is stored exactly as given, so max 2 and min 2
        /// become MaxByteLength 2 and MinByteLength 2.
        /// </summary>
        public ParameterDefinition(bool requiredFlag, WordTypeCode wordTypeCode, int maxLength, int minLength, int decimalLength, object defaultValue)
        {
            this.RequiredFlag = requiredFlag;
            this.WordTypeCode = wordTypeCode;
            this.MaxByteLength = maxLength;
            this.MinByteLength = minLength;
            this.DecimalLength = decimalLength;
            this.DefaultValue = defaultValue;
        }
    }
}
