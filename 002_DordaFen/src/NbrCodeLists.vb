' Each code list is written as one space-separated string and turned by the List helper into a
' shared read-only HashSet, so callers check a code with Contains. The fields hold no other state
' and depend on nothing but List.
Namespace Global.DordaFen
''' <summary>
''' The code lists NbrInvoice checks a prepared invoice against. Countries are ISO 3166-1
''' alpha-2, currencies ISO 4217, document types, payment means and charge reasons the UNTDID
''' 1001, 4461 and 7161 codes, units UN/ECE Recommendation 20/21 codes in common use. The VAT
''' exemption / zero-rating reasons, the party identifier schemes and the note reasons are the
''' Bahrain lists as far as known here (VATEX-BH-OS is the one code the program itself names).
''' Codes compare exactly (ordinal).
''' </summary>
Friend NotInheritable Class NbrCodeLists

    ''' <summary>
    ''' The split is on the space character only, and empty entries are dropped, so doubled spaces
    ''' add no empty code. A tab or line break would stay inside a code. The ordinal comparer makes
    ''' "bhd" fail where "BHD" passes.
    ''' </summary>
    Private Shared Function List(ByVal codes As String) As HashSet(Of String)
        Return New HashSet(Of String)(codes.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries), StringComparer.Ordinal)
    End Function

    ''' <summary>
    ''' Each joined piece ends in a space, so the last code of one piece stays apart from the first
    ''' code of the next. For example, "BZ " &amp; "CA" yields BZ and CA rather than BZCA.
    ''' </summary>
    Friend Shared ReadOnly Countries As HashSet(Of String) = List(
        "AD AE AF AG AI AL AM AO AQ AR AS AT AU AW AX AZ BA BB BD BE BF BG BH BI BJ BL BM BN BO BQ BR BS BT BV BW BY BZ " &
        "CA CC CD CF CG CH CI CK CL CM CN CO CR CU CV CW CX CY CZ DE DJ DK DM DO DZ EC EE EG EH ER ES ET FI FJ FK FM FO FR " &
        "GA GB GD GE GF GG GH GI GL GM GN GP GQ GR GS GT GU GW GY HK HM HN HR HT HU ID IE IL IM IN IO IQ IR IS IT JE JM JO JP " &
        "KE KG KH KI KM KN KP KR KW KY KZ LA LB LC LI LK LR LS LT LU LV LY MA MC MD ME MF MG MH MK ML MM MN MO MP MQ MR MS MT MU MV MW MX MY MZ " &
        "NA NC NE NF NG NI NL NO NP NR NU NZ OM PA PE PF PG PH PK PL PM PN PR PS PT PW PY QA RE RO RS RU RW " &
        "SA SB SC SD SE SG SH SI SJ SK SL SM SN SO SR SS ST SV SX SY SZ TC TD TF TG TH TJ TK TL TM TN TO TR TT TV TW TZ " &
        "UA UG UM US UY UZ VA VC VE VG VI VN VU WF WS YE YT ZA ZM ZW")

    Friend Shared ReadOnly Currencies As HashSet(Of String) = List(
        "AED AFN ALL AMD ANG AOA ARS AUD AWG AZN BAM BBD BDT BGN BHD BIF BMD BND BOB BRL BSD BTN BWP BYN BZD CAD CDF CHF CLP CNY COP CRC CUP CVE CZK " &
        "DJF DKK DOP DZD EGP ERN ETB EUR FJD FKP GBP GEL GHS GIP GMD GNF GTQ GYD HKD HNL HTG HUF IDR ILS INR IQD IRR ISK JMD JOD JPY " &
        "KES KGS KHR KMF KPW KRW KWD KYD KZT LAK LBP LKR LRD LSL LYD MAD MDL MGA MKD MMK MNT MOP MRU MUR MVR MWK MXN MYR MZN NAD NGN NIO NOK NPR NZD " &
        "OMR PAB PEN PGK PHP PKR PLN PYG QAR RON RSD RUB RWF SAR SBD SCR SDG SEK SGD SHP SLE SOS SRD SSP STN SYP SZL THB TJS TMT TND TOP TRY TTD TWD TZS " &
        "UAH UGX USD UYU UZS VES VND VUV WST XAF XCD XOF XPF YER ZAR ZMW ZWL")

    ''' <summary>
    ''' Matching is exact, so lowercase "s" is not a tax category.
    ''' </summary>
    Friend Shared ReadOnly TaxCategories As HashSet(Of String) = List("S Z E O")

    ''' <summary>
    ''' The three reason sets share no code, so finding a reason in one set tells which group it
    ''' belongs to.
    ''' </summary>
    Friend Shared ReadOnly OutsideReasons As HashSet(Of String) = List("VATEX-BH-OS")

    Friend Shared ReadOnly ExemptReasons As HashSet(Of String) = List("VATEX-BH-FIN VATEX-BH-RES VATEX-BH-LAND")

    Friend Shared ReadOnly ZeroReasons As HashSet(Of String) = List("VATEX-BH-EXP VATEX-BH-TRN VATEX-BH-FOOD VATEX-BH-HEA VATEX-BH-EDU VATEX-BH-OIL VATEX-BH-CON VATEX-BH-GOLD")

    ' 388 invoice, 386 prepayment invoice, 381 credit note, 383 debit note.
    Friend Shared ReadOnly DocumentTypes As HashSet(Of String) = List("388 386 381 383")

    ''' <summary>
    ''' CR, TIN and OTH are accepted for both parties. CPR, GCC and PAS are accepted only in
    ''' BuyerSchemes.
    ''' </summary>
    Friend Shared ReadOnly SupplierSchemes As HashSet(Of String) = List("CR TIN OTH")

    Friend Shared ReadOnly BuyerSchemes As HashSet(Of String) = List("TIN CR CPR GCC PAS OTH")

    ''' <summary>
    ''' The ranges give 1 to 70, 74 to 78 and 91 to 97, plus ZZZ, for 83 codes in all. Codes 71 to
    ''' 73 and 79 to 90 are absent. The numbers are written without leading zeros, so "01" does not
    ''' match.
    ''' </summary>
    Friend Shared ReadOnly PaymentCodes As HashSet(Of String) = List(String.Join(" ",
        Enumerable.Range(1, 70).Concat(Enumerable.Range(74, 5)).Concat(Enumerable.Range(91, 7))) & " ZZZ")

    ''' <summary>
    ''' Hyphenated reasons such as PRICE-CHANGE stay single codes, because only spaces split the
    ''' string.
    ''' </summary>
    Friend Shared ReadOnly NoteReasons As HashSet(Of String) = List("CANCELLATION RETURN PRICE-CHANGE QUANTITY-CHANGE DISCOUNT SUPPLY-CHANGE OTHER")

    ''' <summary>
    ''' Letter codes and codes containing digits, such as C62 and E48, sit in one set and are
    ''' treated alike.
    ''' </summary>
    Friend Shared ReadOnly Units As HashSet(Of String) = List(
        "C62 H87 EA PR SET DZN NMP NPR KGM GRM MGM TNE LBR ONZ LTR MLT CLT GLL GLI MTQ CMQ MTR CMT MMT KMT FOT INH MTK CMK FTK " &
        "SEC MIN HUR DAY WEE MON ANN KWH KWT MWH LS E48 ACT XBX XPK XCT XBO XBG XCS XRO XPX XTN XCR XBA")

    ''' <summary>
    ''' Codes of two and three characters share the set. Since matching is whole-string, "AA" does
    ''' not accept "AAA".
    ''' </summary>
    Friend Shared ReadOnly ChargeCodes As HashSet(Of String) = List(
        "AA AAA AAC AAD AAE AAF AAH AAI AAS AAT AAV AAY AAZ ABA ABB ABC ABD ABF ABK ABL ABN ABR ABS ABT ABU ACF ACG ACH ACI ACJ ACK ACL ACM ACS " &
        "ADC ADE ADJ ADK ADL ADM ADN ADO ADP ADQ ADR ADT ADW ADY ADZ AEA AEB AEC AED AEF AEH AEI AEJ AEK AEL AEM AEN AEO AEP AES AET AEU AEV AEW AEX AEY AEZ " &
        "AJ AU CA CAB CAD CAE CAF CAI CAJ CAK CAL CAM CAN CAO CAP CAQ CAR CAS CAT CAU CAV CAW CAX CAY CAZ CD CG CS CT " &
        "DAB DAC DAD DAF DAG DAH DAI DAJ DAK DAL DAM DAN DAO DAP DAQ DL EG EP ER FAA FAB FAC FC FH FI GAA HAA HD HH IAA IAB ID IF IR IS KO " &
        "L1 LA LAA LAB LF MAE MI ML NAA OA PA PAA PC PL PRV RAB RAC RAD RAF RE RF RH RV SA SAA SAD SAE SAI SG SH SM SU TAB TAC TT TV V1 V2 WH XAA YY ZZZ")

End Class
End Namespace
