/*
 * Gives each field of a payment document a fixed int code, naming members by their nesting path
 * with levels joined by underscores. The path runs from payment, with its paymentInfo and
 * sellerLocation, to appropriationSection entries that hold lineItem entries. Totals appear at two
 * levels with neighbouring codes. The header block matches the other enums of this namespace.
 */
namespace lanrinia.jallator.translate.common.department.v1_0.@enum
{
    public enum EnumPayment
    {
        contentVersion_version = 40,
        documentStructureVersion_version = 41,
        extensionInformation_namespace = 42,
        extensionInformation_version = 43,

        buyer_gln = 52,
        buyer_code = 56,
        buyer_name = 53,

        seller_gln = 44,
        seller_code = 46,
        seller_name = 45,

        /// <summary>
        /// payer_gln 55 and payer_name 54 have the same values in the purchase record enum, where
        /// the payer sits under appropriationSection.
        /// </summary>
        payment_paymentInfo_payer_gln =55,
        payment_paymentInfo_payer_name =54,

        payment_paymentInfo_dates_startDate =301,
        payment_paymentInfo_dates_endDate =302,

        payment_paymentInfo_dates_payoutDate =305,
        payment_paymentInfo_dates_cutoffDate =304,

        /// <summary>
        /// These paymentInfo totals use the even codes 216, 218 and 220. The appropriationSection
        /// totals below use the odd neighbours 217, 219 and 221, so each total sits exactly one
        /// above its twin at the other level.
        /// </summary>
        payment_paymentInfo_accountsTotal_purchaseAmount =216,
        payment_paymentInfo_accountsTotal_returnAmount =218,
        payment_paymentInfo_accountsTotal_otherAmount =220,

        /// <summary>
        /// bringForwardAmount 215, currentAmount 223, interimAmount 224 and carriedForwardAmount
        /// 222 are declared in a different order from their values. Enum.GetValues returns them
        /// sorted as 215, 222, 223, 224.
        /// </summary>
        payment_paymentInfo_accounts_bringForwardAmount =215,

        payment_paymentInfo_accounts_interimAmount =224,
        payment_paymentInfo_accounts_currentAmount =223,

        payment_paymentInfo_accounts_carriedForwardAmount =222,

        payment_sellerLocation_gln =47,
        payment_sellerLocation_code =50,

        payment_appropriationSection_ownershipLocation_gln =58,
        payment_appropriationSection_ownershipLocation_name =59,

        payment_appropriationSection_accountsTotal_purchaseAmount =217,
        payment_appropriationSection_accountsTotal_returnAmount =219,
        payment_appropriationSection_accountsTotal_otherAmount =221,

        payment_appropriationSection_lineItem_number =117,

        payment_appropriationSection_lineItem_tradeSummary_purchaseClassificationCode =81,
        payment_appropriationSection_lineItem_tradeSummary_paymentPatternCode =84,

        payment_appropriationSection_lineItem_tradeSummary_accountsPayableDate =303,

        payment_appropriationSection_lineItem_tradeSummary_tradeNumber =125,

        payment_appropriationSection_lineItem_tradeSummary_buyerCategoryNumber =145,

        payment_appropriationSection_lineItem_tradeSummary_tradeBuyerInfo_buyerItemCode =149,
        payment_appropriationSection_lineItem_tradeSummary_tradeBuyerInfo_buyerItemSubCode =178,
        payment_appropriationSection_lineItem_tradeSummary_tradeBuyerInfo_tradeTermCode =148,

        payment_appropriationSection_lineItem_tradeSummary_costRate =330,

        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_paymentDetailedCode =83,
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_paymentDetailedName =82,

        /// <summary>
        /// Three note pairs are fixed as separate members, each Number directly followed by its
        /// Value: 316/317, 318/319 and 320/321. A fourth note would need new members and codes.
        /// </summary>
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_notes_Number01 = 316,
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_notes_Value01 = 317,
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_notes_Number02 = 318,
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_notes_Value02 = 319,
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_notes_Number03 = 320,
        payment_appropriationSection_lineItem_tradeSummary_paymentDescription_notes_Value03 = 321,

        /// <summary>
        /// Line item amounts use 232, 240 and 235. These are distinct from the order enum's totals
        /// 236 and 241, so payable and ordered totals never share a code.
        /// </summary>
        payment_appropriationSection_lineItem_accountsPayable_payableAmount =232,
        payment_appropriationSection_lineItem_accountsPayable_taxTotal =240,
        payment_appropriationSection_lineItem_accountsPayable_sellingPriceTotal =235,

        /// <summary>
        /// Extensions follow depth: 341 for payment, 342 for each appropriationSection and 343 for
        /// each line item.
        /// </summary>
        payment_extension =341,

        payment_appropriationSection_extension =342,

        payment_appropriationSection_lineItem_extension =343,

        /// <summary>
        /// 431 is above the largest code here, 343.
        /// </summary>
        MAX_ITEM_COUNT = 431
    }

}
