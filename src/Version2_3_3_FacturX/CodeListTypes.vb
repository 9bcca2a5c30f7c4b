Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    ' Agency identifiers of the qualified code types: each holds one code (6 = UN/ECE, 5 = ISO).

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AccountingDebitCreditStatusCodeListAgencyIDContentType
        ''' <summary>
        ''' Map the code lists of the invoice schema to enums for XmlSerializer. The serializer
        ''' writes each member as its XmlEnum text or, when none is given, as the member's own name,
        ''' and on reading it accepts only those exact texts. The first group holds one-member
        ''' agency enums for the qualified data types, all in one namespace, and each later enum
        ''' covers one code list. Codes that start with a digit cannot be identifiers, so they
        ''' become ItemN members tied to their text by XmlEnum, and codes that clash with VB
        ''' keywords are escaped in brackets. Underlying integers follow declaration order from 0
        ''' and are unrelated to the codes, so any conversion must go through the name or the XML
        ''' text.
        ''' </summary>
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' The single member is also the enum's 0, so a field of this type that is never assigned
    ''' already holds Item6; there is no value that means unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AccountingDocumentCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AddressTypeCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Reading any agency text other than 6, for example 5, makes Deserialize throw, since the enum
    ''' has no member to take it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AllowanceChargeReasonCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AutomaticDataCaptureMethodCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Enum.ToString gives Item6, not 6. Code that builds XML text by hand must write the XmlEnum
    ''' value rather than the member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CargoCategoryCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CargoOperationalCategoryCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' CInt of Item6 is 0. The integer says nothing about the agency code, which exists only as the
    ''' XmlEnum text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum ChargePayingPartyRoleCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CommunicationChannelCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Supporting another agency needs a new member with its own XmlEnum. Placed before Item6, it
    ''' would make Item6 equal to 1 and turn the new member into the value held by unassigned
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum ContactTypeCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DangerousGoodsPackagingLevelCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' SerializableAttribute lets runtime serializers store this enum, and they store it by its
    ''' integer. A stored 0 therefore means whichever member is first when the data is read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DangerousGoodsRegulationCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DeliveryTermsCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DeliveryTermsFunctionCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DocumentStatusCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' The text 6 is matched as a string, not as a number, so 06 is a different text and fails to
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum FreightChargeTariffClassCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Despite IDScheme in its name, this enum works like the CodeList agency enums: it has one
    ''' member with the text 6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum FreightChargeTypeIDSchemeAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum LineStatusCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum LocationFunctionCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Each agency enum is its own type even though all of them hold the same Item6. Code that
    ''' handles several of them cannot keep them in one variable without a conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum MessageFunctionCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PackagingMarkingCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PartyRoleCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentGuaranteeMeansCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' XmlType puts every agency enum of this group in the QualifiedDataType namespace, while the
    ''' code list enums further down each name their own list namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentMeansChannelCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentMeansCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentTermsEventTimeReferenceCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentTermsIDSchemeAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentTermsTypeCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PriceTypeCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' A value outside the declared members, such as the integer 1 converted to this type, makes
    ''' Serialize throw because the serializer has no text for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum ReferenceCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum SealConditionCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum SealingPartyRoleCodeListAgencyIDContentType
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Unlike the agency enums above, this enum and the currency agency enum below hold the text 5
    ''' rather than 6, yet Item5 is still the integer 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CountryIDSchemeAgencyIDContentType
        <XmlEnum("5")> Item5
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CurrencyCodeListAgencyIDContentType
        <XmlEnum("5")> Item5
    End Enum

    ''' <summary>
    ''' ISO 3166-1 two-letter country codes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:ISO:ISOTwoletterCountryCode:SecondEdition2006")>
    Public Enum ISOTwoletterCountryCodeContentType
        ''' <summary>
        ''' Two-letter codes are valid identifiers, so these members carry no XmlEnum and are
        ''' written by name, for example FR as FR. Integers follow the list from AD = 0, giving FR =
        ''' 74 and ZW = 248 across 249 members, and a field that is never assigned holds AD.
        ''' </summary>
        AD
        AE
        AF
        AG
        AI
        AL
        AM
        AO
        AQ
        AR
        ''' <summary>
        ''' Square brackets only escape VB keywords. The member is named AS and is written and read
        ''' as AS, and the same holds for [DO], [IN], [IS], [ME] and [TO] below.
        ''' </summary>
        [AS]
        AT
        AU
        AW
        AX
        AZ
        BA
        BB
        BD
        BE
        BF
        BG
        BH
        BI
        BJ
        BL
        BM
        BN
        BO
        BQ
        BR
        BS
        BT
        BV
        BW
        BY
        BZ
        CA
        CC
        CD
        CF
        CG
        CH
        CI
        CK
        CL
        CM
        CN
        CO
        CR
        CU
        CV
        CW
        CX
        CY
        CZ
        DE
        DJ
        DK
        DM
        [DO]
        DZ
        EC
        EE
        EG
        EH
        ER
        ES
        ET
        FI
        FJ
        FK
        FM
        FO
        FR
        GA
        GB
        GD
        GE
        GF
        GG
        GH
        GI
        GL
        GM
        GN
        GP
        GQ
        GR
        GS
        GT
        GU
        GW
        GY
        HK
        HM
        HN
        HR
        HT
        HU
        ID
        IE
        IL
        IM
        [IN]
        IO
        IQ
        IR
        [IS]
        IT
        JE
        JM
        JO
        JP
        KE
        KG
        KH
        KI
        KM
        KN
        KP
        KR
        KW
        KY
        KZ
        LA
        LB
        LC
        LI
        LK
        LR
        LS
        LT
        LU
        LV
        LY
        MA
        MC
        MD
        [ME]
        MF
        MG
        MH
        MK
        ML
        MM
        MN
        MO
        MP
        MQ
        MR
        MS
        MT
        MU
        MV
        MW
        MX
        MY
        MZ
        NA
        NC
        NE
        NF
        NG
        NI
        NL
        NO
        NP
        NR
        NU
        NZ
        OM
        PA
        PE
        PF
        PG
        PH
        PK
        PL
        PM
        PN
        PR
        PS
        PT
        PW
        PY
        QA
        RE
        RO
        RS
        RU
        RW
        SA
        SB
        SC
        SD
        SE
        SG
        SH
        SI
        SJ
        SK
        SL
        SM
        SN
        SO
        SR
        SS
        ST
        SV
        SX
        SY
        SZ
        TC
        TD
        TF
        TG
        TH
        TJ
        TK
        TL
        TM
        TN
        [TO]
        TR
        TT
        TV
        TW
        TZ
        UA
        UG
        UM
        ''' <summary>
        ''' Matching is exact and case-sensitive, so us or Us in the XML does not map to US and
        ''' makes Deserialize throw.
        ''' </summary>
        US
        UY
        UZ
        VA
        VC
        VE
        VG
        VI
        VN
        VU
        WF
        WS
        YE
        YT
        ZA
        ZM
        ''' <summary>
        ''' Appending a code after ZW keeps every integer unchanged. Inserting one in alphabetical
        ''' order shifts every member after it: a code placed between US and UY moves UY from 233 to
        ''' 234, which matters wherever the integer is stored.
        ''' </summary>
        ZW
    End Enum

    ''' <summary>
    ''' ISO 4217 three-letter currency codes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:ISO:ISO3AlphaCurrencyCode:2012-08-31")>
    Public Enum ISO3AlphaCurrencyCodeContentType
        ''' <summary>
        ''' Currency codes are written by member name. Integers run from AED = 0, so EUR = 48, USD =
        ''' 151 and ZWL = 183 across 184 members, and an unassigned field holds AED.
        ''' </summary>
        AED
        AFN
        ''' <summary>
        ''' ALL needs no brackets because it is not a VB keyword, unlike [TRY] further down.
        ''' </summary>
        ALL
        AMD
        ANG
        AOA
        ARS
        AUD
        AWG
        AZN
        BAM
        BBD
        BDT
        BGN
        BHD
        BIF
        BMD
        BND
        BOB
        BOV
        BRL
        BSD
        BTN
        BWP
        BYN
        BZD
        CAD
        CDF
        CHE
        CHF
        CHW
        CLF
        CLP
        CNY
        COP
        COU
        CRC
        CUC
        CUP
        CVE
        CZK
        DJF
        DKK
        DOP
        DZD
        EGP
        ERN
        ETB
        EUR
        FJD
        FKP
        GBP
        GEL
        GHS
        GIP
        GMD
        GNF
        GTQ
        GYD
        HKD
        HNL
        HRK
        HTG
        HUF
        IDR
        ILS
        INR
        IQD
        IRR
        ISK
        JMD
        JOD
        JPY
        KES
        KGS
        KHR
        KMF
        KPW
        KRW
        KWD
        KYD
        KZT
        LAK
        LBP
        LKR
        LRD
        LSL
        LYD
        MAD
        MDL
        MGA
        MKD
        MMK
        MNT
        MOP
        ''' <summary>
        ''' MRO and MRU are separate members, and both texts can be read; nothing here relates one
        ''' to the other. The same holds for SLE and SLL, STD and STN, and VED, VEF and VES.
        ''' </summary>
        MRO
        MRU
        MUR
        MVR
        MWK
        MXN
        MXV
        MYR
        MZN
        NAD
        NGN
        NIO
        NOK
        NPR
        NZD
        OMR
        PAB
        PEN
        PGK
        PHP
        PKR
        PLN
        PYG
        QAR
        RON
        RSD
        RUB
        RWF
        SAR
        SBD
        SCR
        SDG
        SEK
        SGD
        SHP
        SLE
        SLL
        SOS
        SRD
        SSP
        STD
        STN
        SVC
        SYP
        SZL
        THB
        TJS
        TMT
        TND
        TOP
        ''' <summary>
        ''' Escaped because Try is a keyword; the member name, and so the XML text, is TRY.
        ''' </summary>
        [TRY]
        TTD
        TWD
        TZS
        UAH
        UGX
        USD
        USN
        UYI
        UYU
        UYW
        UZS
        VED
        VEF
        VES
        VND
        VUV
        WST
        XAF
        XAG
        XAU
        XBA
        XBB
        XBC
        XBD
        XCD
        XDR
        XOF
        XPD
        XPF
        XPT
        XSU
        XTS
        XUA
        XXX
        YER
        ZAR
        ZMW
        ZWL
    End Enum

    ''' <summary>
    ''' A list of valid types of codes for identifying accounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:EDIFICAS-EU:AccountingAccountType:D11A")>
    Public Enum AccountingAccountTypeContentType
        ''' <summary>
        ''' Numeric codes become ItemN members whose XmlEnum gives the text, while the integer is
        ''' the position. Item1 = 0 and Item7 = 6, so CInt(Item4) gives 3, not 4; use the XmlEnum
        ''' text wherever the code itself is needed.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
    End Enum

    ''' <summary>
    ''' A list of valid types of accounting amounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:EDIFICAS-EU:AccountingAmountType:D11A")>
    Public Enum AccountingAmountTypeContentType
        ''' <summary>
        ''' This is a separate type from the account type list, although both start at Item1 without
        ''' gaps. Converting by integer maps Item3 to Item3 only because of that shared start.
        ''' Reading 7 fails here because this list ends at Item6.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
    End Enum

    ''' <summary>
    ''' Action request/notification description code (UNTDID 1229).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:ActionCode:D22A")>
    Public Enum ActionCodeContentType
        ''' <summary>
        ''' Item1 to Item99 run in unbroken order, so ItemN has integer N - 1: Item50 is 49 and
        ''' Item99 is 98.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("72")> Item72
        <XmlEnum("73")> Item73
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        <XmlEnum("79")> Item79
        <XmlEnum("80")> Item80
        <XmlEnum("81")> Item81
        <XmlEnum("82")> Item82
        <XmlEnum("83")> Item83
        <XmlEnum("84")> Item84
        <XmlEnum("85")> Item85
        <XmlEnum("86")> Item86
        <XmlEnum("87")> Item87
        <XmlEnum("88")> Item88
        <XmlEnum("89")> Item89
        <XmlEnum("90")> Item90
        <XmlEnum("91")> Item91
        <XmlEnum("92")> Item92
        <XmlEnum("93")> Item93
        <XmlEnum("94")> Item94
        <XmlEnum("95")> Item95
        <XmlEnum("96")> Item96
        <XmlEnum("97")> Item97
        <XmlEnum("98")> Item98
        ''' <summary>
        ''' No member goes past 99, so text such as 100 makes Deserialize throw.
        ''' </summary>
        <XmlEnum("99")> Item99
    End Enum

    ''' <summary>
    ''' Address type code (UNTDID 3131).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AddressType:D22A")>
    Public Enum AddressTypeContentType
        ''' <summary>
        ''' Three members, Item1 = 0 to Item3 = 2. Any other text, including 0 or 4, fails to read,
        ''' and an unassigned field holds Item1.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
    End Enum

    ''' <summary>
    ''' Allowance or charge reason codes (UNTDID 7161 special services and UNTDID 5189 allowances).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AllowanceChargeReasonCode:D22A")>
    Public Enum AllowanceChargeReasonCodeContentType
        ''' <summary>
        ''' Letter codes come first and are written by name, AA = 0 through ZZZ = 160. The numeric
        ''' codes follow as Item41 = 161 through Item105 = 179, so one enum reads both kinds of
        ''' text.
        ''' </summary>
        AA
        AAA
        AAC
        AAD
        AAE
        AAF
        AAH
        AAI
        AAS
        AAT
        AAV
        AAY
        AAZ
        ABA
        ABB
        ABC
        ABD
        ABF
        ABK
        ABL
        ABN
        ABR
        ABS
        ABT
        ABU
        ACF
        ACG
        ACH
        ACI
        ACJ
        ACK
        ACL
        ACM
        ACS
        ADC
        ADE
        ADJ
        ADK
        ADL
        ADM
        ADN
        ADO
        ADP
        ADQ
        ADR
        ADT
        ADW
        ADY
        ADZ
        AEA
        AEB
        AEC
        AED
        AEF
        AEH
        AEI
        AEJ
        AEK
        AEL
        AEM
        AEN
        AEO
        AEP
        AES
        AET
        AEU
        AEV
        AEW
        AEX
        AEY
        AEZ
        AJ
        AU
        CA
        CAB
        CAD
        CAE
        CAF
        CAI
        CAJ
        CAK
        CAL
        CAM
        CAN
        CAO
        CAP
        CAQ
        CAR
        CAS
        CAT
        CAU
        CAV
        CAW
        CD
        CG
        CS
        CT
        DAB
        DAD
        DL
        EG
        EP
        ER
        FAA
        FAB
        FAC
        FC
        FH
        FI
        GAA
        HAA
        HD
        HH
        IAA
        IAB
        ID
        ''' <summary>
        ''' [IF] and [IS] below are escaped keywords, written as IF and IS.
        ''' </summary>
        [IF]
        IR
        [IS]
        KO
        L1
        LA
        LAA
        LAB
        LF
        MAE
        MI
        ML
        NAA
        OA
        PA
        PAA
        PC
        PL
        RAB
        RAC
        RAD
        RAF
        RE
        RF
        RH
        RV
        SA
        SAA
        SAD
        SAE
        SAI
        SG
        SH
        SM
        SU
        TAB
        TAC
        TT
        TV
        V1
        V2
        WH
        XAA
        YY
        ZZZ
        ''' <summary>
        ''' These numeric members repeat the names and texts of
        ''' AllowanceChargeIdentificationCodeContentType but not its integers: Item41 is 161 here
        ''' and 0 there. Convert between the two enums by name or XML text, never by casting the
        ''' integer.
        ''' </summary>
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("60")> Item60
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("88")> Item88
        <XmlEnum("95")> Item95
        <XmlEnum("100")> Item100
        <XmlEnum("102")> Item102
        <XmlEnum("103")> Item103
        <XmlEnum("104")> Item104
        <XmlEnum("105")> Item105
    End Enum

    ''' <summary>
    ''' Allowance or charge identification code (UNTDID 5189).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AllowanceChargeIdentificationCode:D22A")>
    Public Enum AllowanceChargeIdentificationCodeContentType
        ''' <summary>
        ''' The codes skip numbers, so positions drift away from the text: Item41 = 0, Item60 = 2,
        ''' Item100 = 14 and Item105 = 18. A code missing from the list, such as 61, fails to read.
        ''' </summary>
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("60")> Item60
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("88")> Item88
        <XmlEnum("95")> Item95
        <XmlEnum("100")> Item100
        <XmlEnum("102")> Item102
        <XmlEnum("103")> Item103
        <XmlEnum("104")> Item104
        <XmlEnum("105")> Item105
    End Enum

    ''' <summary>
    ''' Automatic data capture method code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AutomaticDataCaptureMethodCode:D22A")>
    Public Enum AutomaticDataCaptureMethodCodeContentType
        ''' <summary>
        ''' Nine members, Item1 = 0 to Item9 = 8. The same nine texts recur in several lists below,
        ''' each as a distinct type.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Cargo type classification code (UNTDID 7085).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CargoTypeCode:D22A")>
    Public Enum CargoTypeCodeContentType
        ''' <summary>
        ''' Item1 to Item20 give integers 0 to 19. There is no Item0, so the text 0 fails here even
        ''' though GoodsTypeCodeContentType accepts it.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
    End Enum

    ''' <summary>
    ''' Cargo operational category code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CargoOperationalCategoryCode:D22A")>
    Public Enum CargoOperationalCategoryCodeContentType
        ''' <summary>
        ''' This enum has the same nine texts as the capture method list but is a distinct type
        ''' under its own list namespace. Convert between the two by name rather than by integer, so
        ''' that a reordering cannot misalign them.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Commodity identification code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CommodityIdentificationCode:D22A")>
    Public Enum CommodityIdentificationCodeContentType
        ''' <summary>
        ''' Nine members again, with Item9 = 8 as the last, so the text 10 fails to read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Communication means type code (UNTDID 3155).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CommunicationMeansTypeCode:D22A")>
    Public Enum CommunicationMeansTypeCodeContentType
        ''' <summary>
        ''' Letter codes written by name, AB = 0 to XJ = 43. [AS] is 15 here while AS in the country
        ''' list is 10, so equal names in different enums never imply equal integers.
        ''' </summary>
        AB
        AD
        AF
        AG
        AH
        AI
        AJ
        AK
        AL
        AM
        AN
        AO
        AP
        AQ
        AR
        [AS]
        AT
        AU
        AV
        AW
        CA
        EI
        EM
        EX
        FT
        FX
        GM
        IE
        IM
        MA
        PB
        PS
        SW
        TE
        TG
        TL
        TM
        TT
        TX
        XF
        XG
        XH
        XI
        XJ
    End Enum

    ''' <summary>
    ''' Contact function code (UNTDID 3139).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:ContactFunctionCode:D22A")>
    Public Enum ContactFunctionCodeContentType
        ''' <summary>
        ''' AA through EH run without gaps. Within that run the integer is 26 times the first
        ''' letter's index plus the second letter's index, counting A as 0: BA = 26, CA = 52 and
        ''' [DO] = 3 × 26 + 14 = 92.
        ''' </summary>
        AA
        AB
        AC
        AD
        AE
        AF
        AG
        AH
        AI
        AJ
        AK
        AL
        AM
        AN
        AO
        AP
        AQ
        AR
        [AS]
        AT
        AU
        AV
        AW
        AX
        AY
        AZ
        BA
        BB
        BC
        BD
        BE
        BF
        BG
        BH
        BI
        BJ
        BK
        BL
        BM
        BN
        BO
        BP
        BQ
        BR
        BS
        BT
        BU
        BV
        BW
        BX
        BY
        BZ
        CA
        CB
        CC
        CD
        CE
        CF
        CG
        CH
        CI
        CJ
        CK
        CL
        CM
        CN
        CO
        CP
        CQ
        CR
        CS
        CT
        CU
        CV
        CW
        CX
        CY
        CZ
        DA
        DB
        DC
        DD
        DE
        DF
        DG
        DH
        DI
        DJ
        DK
        DL
        DM
        DN
        [DO]
        DP
        DQ
        DR
        DS
        DT
        DU
        DV
        DW
        DX
        DY
        DZ
        EA
        EB
        EC
        ED
        EE
        EF
        EG
        EH
        ''' <summary>
        ''' From GR on, the codes are sparse and the formula no longer holds: GR is 112 and the last
        ''' member, WK, is 136.
        ''' </summary>
        GR
        HE
        HG
        HM
        IC
        NT
        PD
        PE
        PM
        QA
        QC
        RD
        SA
        SC
        SD
        SR
        SU
        TA
        TD
        TI
        TR
        WH
        WI
        WJ
        WK
    End Enum

    ''' <summary>
    ''' Packaging danger level code (UNTDID 8339).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DangerousGoodsPackingCode:D22A")>
    Public Enum DangerousGoodsPackingCodeContentType
        ''' <summary>
        ''' Three members, Item1 = 0 to Item3 = 2; an unassigned field holds Item1.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
    End Enum

    ''' <summary>
    ''' Dangerous goods regulations code (UNTDID 8273).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DangerousGoodsRegulationCode:D22A")>
    Public Enum DangerousGoodsRegulationCodeContentType
        ''' <summary>
        ''' Letter codes written by name, ADR = 0 to ZZZ = 13. ADR and CFR also name members of
        ''' other enums here with other integers: CFR is 4 here and 2 in the delivery terms list.
        ''' </summary>
        ADR
        AGS
        ANR
        ARD
        CFR
        COM
        GVE
        GVS
        ICA
        IMD
        RGE
        RID
        ''' <summary>
        ''' UI is the only two-letter code in this list and is written by name like the others.
        ''' </summary>
        UI
        ZZZ
    End Enum

    ''' <summary>
    ''' Date only format code (subset of UNTDID 2379).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DateOnlyFormatCode:D21B")>
    Public Enum DateOnlyFormatCodeContentType
        ''' <summary>
        ''' The codes are not consecutive, so integers follow position only: Item2 = 0, Item101 = 3
        ''' and Item609 = 9. Any format text outside these ten fails to read.
        ''' </summary>
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("101")> Item101
        <XmlEnum("102")> Item102
        <XmlEnum("105")> Item105
        <XmlEnum("106")> Item106
        <XmlEnum("107")> Item107
        <XmlEnum("110")> Item110
        <XmlEnum("609")> Item609
    End Enum

    ''' <summary>
    ''' Delivery terms code (Incoterms).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DeliveryTermsCode:2020")>
    Public Enum DeliveryTermsCodeContentType
        ''' <summary>
        ''' Two numeric codes come first as Item1 = 0 and Item2 = 1, followed by the letter codes
        ''' CFR = 2 through FOB = 12. DPU is appended last as 13, and DAT remains a member beside
        ''' it.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        CFR
        CIF
        CIP
        CPT
        DAP
        DAT
        DDP
        EXW
        FAS
        FCA
        FOB
        DPU
    End Enum

    ''' <summary>
    ''' Delivery or transport terms function code (UNTDID 4055).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DeliveryTermsFunctionCode:D22A")>
    Public Enum DeliveryTermsFunctionCodeContentType
        ''' <summary>
        ''' Nine members, Item1 = 0 to Item9 = 8; an unassigned field holds Item1.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Document status code (UNTDID 1373).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DocumentStatusCode:D22A")>
    Public Enum DocumentStatusCodeContentType
        ''' <summary>
        ''' Item1 to Item51 run in order, so ItemN is N - 1 and Item51 is 50; the text 52 fails to
        ''' read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
    End Enum

    ''' <summary>
    ''' Duty or tax or fee type name code (UNTDID 5153).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DutyTaxFeeTypeCode:D22A")>
    Public Enum DutyTaxFeeTypeCodeContentType
        ''' <summary>
        ''' Three-letter codes written by name, AAA = 0 through VAT = 53 across 54 members. An
        ''' unassigned field holds AAA, not VAT.
        ''' </summary>
        AAA
        AAB
        AAC
        AAD
        AAE
        AAF
        AAG
        AAH
        AAI
        AAJ
        AAK
        AAL
        AAM
        ADD
        BOL
        CAP
        CAR
        COC
        CST
        CUD
        CVD
        ENV
        EXC
        EXP
        FET
        FRE
        GCN
        GST
        ILL
        IMP
        IND
        LAC
        LCN
        LDP
        LOC
        LST
        MCA
        MCD
        OTH
        PDB
        PDC
        PRF
        SCN
        SSS
        STT
        SUP
        SUR
        SWT
        TAC
        TOT
        TOX
        TTA
        VAD
        VAT
    End Enum

    ''' <summary>
    ''' Duty or tax or fee category code (UNTDID 5305).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DutyorTaxorFeeCategoryCode:D22A")>
    Public Enum DutyorTaxorFeeCategoryCodeContentType
        ''' <summary>
        ''' Single letters and AA to AE appear in text order, so A = 0, AA = 1, AE = 5, B = 6, S =
        ''' 19 and Z = 20. Letters without a member, such as N or P, fail to read.
        ''' </summary>
        A
        AA
        AB
        AC
        AD
        AE
        B
        C
        D
        E
        F
        G
        H
        I
        J
        K
        L
        M
        O
        S
        Z
    End Enum

    ''' <summary>
    ''' Event time reference code (UNTDID 2475).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:EventTimeReferenceCode:D22A")>
    Public Enum EventTimeReferenceCodeContentType
        ''' <summary>
        ''' Item1 to Item80, so ItemN is N - 1 and Item80 is 79.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("72")> Item72
        <XmlEnum("73")> Item73
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        <XmlEnum("79")> Item79
        <XmlEnum("80")> Item80
    End Enum

    ''' <summary>
    ''' Event time reference code for payment terms events (UNTDID 2475).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:EventTimeReferenceCode_PaymentTermsEvent:D22A")>
    Public Enum EventTimeReferenceCodePaymentTermsEventContentType
        ''' <summary>
        ''' This enum has the same eighty members in the same order as
        ''' EventTimeReferenceCodeContentType, so the integers line up. It is still a distinct type
        ''' under another list namespace, so convert by name to stay correct if either list changes.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("72")> Item72
        <XmlEnum("73")> Item73
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        <XmlEnum("79")> Item79
        <XmlEnum("80")> Item80
    End Enum

    ''' <summary>
    ''' Freight charge quantity unit basis code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:FreightChargeQuantityUnitBasisCode:D22A")>
    Public Enum FreightChargeQuantityUnitBasisCodeContentType
        ''' <summary>
        ''' Nine members, Item1 = 0 to Item9 = 8.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Rate or tariff class description code (UNTDID 5243).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:FreightChargeTariffCode:D22A")>
    Public Enum FreightChargeTariffCodeContentType
        ''' <summary>
        ''' Ten single letters written by name: A = 0, E = 3, K = 4 and S = 9. Letters without a
        ''' member, such as D, fail to read.
        ''' </summary>
        A
        B
        C
        E
        K
        M
        N
        Q
        R
        S
    End Enum

    ''' <summary>
    ''' Goods type code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:GoodsTypeCode:D22A")>
    Public Enum GoodsTypeCodeContentType
        ''' <summary>
        ''' This list starts at Item0, so here the integer equals the digit: Item7 = 7. No numeric
        ''' list above starts at Item0, so do not carry this match over to them.
        ''' </summary>
        <XmlEnum("0")> Item0
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Goods type extension code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:GoodsTypeExtensionCode:D22A")>
    Public Enum GoodsTypeExtensionCodeContentType
        ''' <summary>
        ''' Same ten texts and integers as GoodsTypeCodeContentType, but a distinct type with its
        ''' own list namespace.
        ''' </summary>
        <XmlEnum("0")> Item0
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
    End Enum

    ''' <summary>
    ''' Location function code qualifier (UNTDID 3227).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:LocationFunctionCode:D22A")>
    Public Enum LocationFunctionCodeContentType
        ''' <summary>
        ''' Item1 to Item300 run in unbroken order, so ItemN is N - 1; for example, Item150 = 149.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("72")> Item72
        <XmlEnum("73")> Item73
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        <XmlEnum("79")> Item79
        <XmlEnum("80")> Item80
        <XmlEnum("81")> Item81
        <XmlEnum("82")> Item82
        <XmlEnum("83")> Item83
        <XmlEnum("84")> Item84
        <XmlEnum("85")> Item85
        <XmlEnum("86")> Item86
        <XmlEnum("87")> Item87
        <XmlEnum("88")> Item88
        <XmlEnum("89")> Item89
        <XmlEnum("90")> Item90
        <XmlEnum("91")> Item91
        <XmlEnum("92")> Item92
        <XmlEnum("93")> Item93
        <XmlEnum("94")> Item94
        <XmlEnum("95")> Item95
        <XmlEnum("96")> Item96
        <XmlEnum("97")> Item97
        <XmlEnum("98")> Item98
        <XmlEnum("99")> Item99
        <XmlEnum("100")> Item100
        <XmlEnum("101")> Item101
        <XmlEnum("102")> Item102
        <XmlEnum("103")> Item103
        <XmlEnum("104")> Item104
        <XmlEnum("105")> Item105
        <XmlEnum("106")> Item106
        <XmlEnum("107")> Item107
        <XmlEnum("108")> Item108
        <XmlEnum("109")> Item109
        <XmlEnum("110")> Item110
        <XmlEnum("111")> Item111
        <XmlEnum("112")> Item112
        <XmlEnum("113")> Item113
        <XmlEnum("114")> Item114
        <XmlEnum("115")> Item115
        <XmlEnum("116")> Item116
        <XmlEnum("117")> Item117
        <XmlEnum("118")> Item118
        <XmlEnum("119")> Item119
        <XmlEnum("120")> Item120
        <XmlEnum("121")> Item121
        <XmlEnum("122")> Item122
        <XmlEnum("123")> Item123
        <XmlEnum("124")> Item124
        <XmlEnum("125")> Item125
        <XmlEnum("126")> Item126
        <XmlEnum("127")> Item127
        <XmlEnum("128")> Item128
        <XmlEnum("129")> Item129
        <XmlEnum("130")> Item130
        <XmlEnum("131")> Item131
        <XmlEnum("132")> Item132
        <XmlEnum("133")> Item133
        <XmlEnum("134")> Item134
        <XmlEnum("135")> Item135
        <XmlEnum("136")> Item136
        <XmlEnum("137")> Item137
        <XmlEnum("138")> Item138
        <XmlEnum("139")> Item139
        <XmlEnum("140")> Item140
        <XmlEnum("141")> Item141
        <XmlEnum("142")> Item142
        <XmlEnum("143")> Item143
        <XmlEnum("144")> Item144
        <XmlEnum("145")> Item145
        <XmlEnum("146")> Item146
        <XmlEnum("147")> Item147
        <XmlEnum("148")> Item148
        <XmlEnum("149")> Item149
        <XmlEnum("150")> Item150
        <XmlEnum("151")> Item151
        <XmlEnum("152")> Item152
        <XmlEnum("153")> Item153
        <XmlEnum("154")> Item154
        <XmlEnum("155")> Item155
        <XmlEnum("156")> Item156
        <XmlEnum("157")> Item157
        <XmlEnum("158")> Item158
        <XmlEnum("159")> Item159
        <XmlEnum("160")> Item160
        <XmlEnum("161")> Item161
        <XmlEnum("162")> Item162
        <XmlEnum("163")> Item163
        <XmlEnum("164")> Item164
        <XmlEnum("165")> Item165
        <XmlEnum("166")> Item166
        <XmlEnum("167")> Item167
        <XmlEnum("168")> Item168
        <XmlEnum("169")> Item169
        <XmlEnum("170")> Item170
        <XmlEnum("171")> Item171
        <XmlEnum("172")> Item172
        <XmlEnum("173")> Item173
        <XmlEnum("174")> Item174
        <XmlEnum("175")> Item175
        <XmlEnum("176")> Item176
        <XmlEnum("177")> Item177
        <XmlEnum("178")> Item178
        <XmlEnum("179")> Item179
        <XmlEnum("180")> Item180
        <XmlEnum("181")> Item181
        <XmlEnum("182")> Item182
        <XmlEnum("183")> Item183
        <XmlEnum("184")> Item184
        <XmlEnum("185")> Item185
        <XmlEnum("186")> Item186
        <XmlEnum("187")> Item187
        <XmlEnum("188")> Item188
        <XmlEnum("189")> Item189
        <XmlEnum("190")> Item190
        <XmlEnum("191")> Item191
        <XmlEnum("192")> Item192
        <XmlEnum("193")> Item193
        <XmlEnum("194")> Item194
        <XmlEnum("195")> Item195
        <XmlEnum("196")> Item196
        <XmlEnum("197")> Item197
        <XmlEnum("198")> Item198
        <XmlEnum("199")> Item199
        <XmlEnum("200")> Item200
        <XmlEnum("201")> Item201
        <XmlEnum("202")> Item202
        <XmlEnum("203")> Item203
        <XmlEnum("204")> Item204
        <XmlEnum("205")> Item205
        <XmlEnum("206")> Item206
        <XmlEnum("207")> Item207
        <XmlEnum("208")> Item208
        <XmlEnum("209")> Item209
        <XmlEnum("210")> Item210
        <XmlEnum("211")> Item211
        <XmlEnum("212")> Item212
        <XmlEnum("213")> Item213
        <XmlEnum("214")> Item214
        <XmlEnum("215")> Item215
        <XmlEnum("216")> Item216
        <XmlEnum("217")> Item217
        <XmlEnum("218")> Item218
        <XmlEnum("219")> Item219
        <XmlEnum("220")> Item220
        <XmlEnum("221")> Item221
        <XmlEnum("222")> Item222
        <XmlEnum("223")> Item223
        <XmlEnum("224")> Item224
        <XmlEnum("225")> Item225
        <XmlEnum("226")> Item226
        <XmlEnum("227")> Item227
        <XmlEnum("228")> Item228
        <XmlEnum("229")> Item229
        <XmlEnum("230")> Item230
        <XmlEnum("231")> Item231
        <XmlEnum("232")> Item232
        <XmlEnum("233")> Item233
        <XmlEnum("234")> Item234
        <XmlEnum("235")> Item235
        <XmlEnum("236")> Item236
        <XmlEnum("237")> Item237
        <XmlEnum("238")> Item238
        <XmlEnum("239")> Item239
        <XmlEnum("240")> Item240
        <XmlEnum("241")> Item241
        <XmlEnum("242")> Item242
        <XmlEnum("243")> Item243
        <XmlEnum("244")> Item244
        <XmlEnum("245")> Item245
        <XmlEnum("246")> Item246
        <XmlEnum("247")> Item247
        <XmlEnum("248")> Item248
        <XmlEnum("249")> Item249
        <XmlEnum("250")> Item250
        <XmlEnum("251")> Item251
        <XmlEnum("252")> Item252
        <XmlEnum("253")> Item253
        <XmlEnum("254")> Item254
        <XmlEnum("255")> Item255
        <XmlEnum("256")> Item256
        <XmlEnum("257")> Item257
        <XmlEnum("258")> Item258
        <XmlEnum("259")> Item259
        <XmlEnum("260")> Item260
        <XmlEnum("261")> Item261
        <XmlEnum("262")> Item262
        <XmlEnum("263")> Item263
        <XmlEnum("264")> Item264
        <XmlEnum("265")> Item265
        <XmlEnum("266")> Item266
        <XmlEnum("267")> Item267
        <XmlEnum("268")> Item268
        <XmlEnum("269")> Item269
        <XmlEnum("270")> Item270
        <XmlEnum("271")> Item271
        <XmlEnum("272")> Item272
        <XmlEnum("273")> Item273
        <XmlEnum("274")> Item274
        <XmlEnum("275")> Item275
        <XmlEnum("276")> Item276
        <XmlEnum("277")> Item277
        <XmlEnum("278")> Item278
        <XmlEnum("279")> Item279
        <XmlEnum("280")> Item280
        <XmlEnum("281")> Item281
        <XmlEnum("282")> Item282
        <XmlEnum("283")> Item283
        <XmlEnum("284")> Item284
        <XmlEnum("285")> Item285
        <XmlEnum("286")> Item286
        <XmlEnum("287")> Item287
        <XmlEnum("288")> Item288
        <XmlEnum("289")> Item289
        <XmlEnum("290")> Item290
        <XmlEnum("291")> Item291
        <XmlEnum("292")> Item292
        <XmlEnum("293")> Item293
        <XmlEnum("294")> Item294
        <XmlEnum("295")> Item295
        <XmlEnum("296")> Item296
        <XmlEnum("297")> Item297
        <XmlEnum("298")> Item298
        <XmlEnum("299")> Item299
        <XmlEnum("300")> Item300
        ''' <summary>
        ''' ZZZ follows the numbers as 300, one past Item300 at 299, so N - 1 holds only for the
        ''' numeric members.
        ''' </summary>
        ZZZ
    End Enum

    ''' <summary>
    ''' Units of measure for lengths (UN/ECE Recommendation 20).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MeasurementUnitCommonCode_Linear:2009")>
    Public Enum MeasurementUnitCommonCodeLinearContentType
        ''' <summary>
        ''' Unit codes such as A11 start with a letter, so they need no XmlEnum. Integers run from
        ''' A11 = 0 to YRD = 18, with MTR at 15.
        ''' </summary>
        A11
        A71
        AK
        B57
        C45
        CMT
        DMT
        FOT
        H79
        HMT
        INH
        KMT
        M50
        M51
        MMT
        MTR
        NMI
        SMI
        YRD
    End Enum

    ''' <summary>
    ''' Units of measure for volumes (UN/ECE Recommendation 20).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MeasurementUnitCommonCode_Volume:2009")>
    Public Enum MeasurementUnitCommonCodeVolumeContentType
        ''' <summary>
        ''' Volume codes run from BLL = 0 to YDQ = 20, with LTR at 10. A unit from another list,
        ''' such as MTR, fails to read here.
        ''' </summary>
        BLL
        CLT
        CMQ
        DLT
        DMQ
        FTQ
        GLI
        GLL
        HLT
        INQ
        LTR
        MLT
        MMQ
        MTQ
        OZA
        OZI
        PTI
        PTL
        QTI
        QTL
        YDQ
    End Enum

    ''' <summary>
    ''' Units of measure for weights (UN/ECE Recommendation 20).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MeasurementUnitCommonCode_Weight:2009")>
    Public Enum MeasurementUnitCommonCodeWeightContentType
        ''' <summary>
        ''' Weight codes run from APZ = 0 to TNE = 17, with KGM at 9. DG, DJ and MC are two-letter
        ''' codes in an otherwise three-letter list.
        ''' </summary>
        APZ
        CGM
        CTM
        DG
        DJ
        DTN
        GRM
        GRN
        HGM
        KGM
        KTN
        LBR
        LTN
        MC
        MGM
        ONZ
        STN
        TNE
    End Enum

    ''' <summary>
    ''' Message function code (UNTDID 1225).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MessageFunctionCode:D22A")>
    Public Enum MessageFunctionCodeContentType
        ''' <summary>
        ''' Item1 to Item70, so ItemN is N - 1 and the text 71 fails to read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
    End Enum

    ''' <summary>
    ''' Package type code (UN/ECE Recommendation 21).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PackageTypeCode:2006")>
    Public Enum PackageTypeCodeContentType
        ''' <summary>
        ''' Codes starting with a digit need the Item prefix and XmlEnum, and they come first:
        ''' Item1A = 0 through Item8C = 28. The letter codes follow by name, AA = 29 through ZZ =
        ''' 378.
        ''' </summary>
        <XmlEnum("1A")> Item1A
        <XmlEnum("1B")> Item1B
        <XmlEnum("1D")> Item1D
        <XmlEnum("1F")> Item1F
        <XmlEnum("1G")> Item1G
        <XmlEnum("1W")> Item1W
        <XmlEnum("2C")> Item2C
        <XmlEnum("3A")> Item3A
        <XmlEnum("3H")> Item3H
        ''' <summary>
        ''' Item43 and Item44 sit between Item3H and Item4A because positions follow the code text,
        ''' where 43 comes before 4A. As a result, Item43 is 9, not 43.
        ''' </summary>
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("4A")> Item4A
        <XmlEnum("4B")> Item4B
        <XmlEnum("4C")> Item4C
        <XmlEnum("4D")> Item4D
        <XmlEnum("4F")> Item4F
        <XmlEnum("4G")> Item4G
        <XmlEnum("4H")> Item4H
        <XmlEnum("5H")> Item5H
        <XmlEnum("5L")> Item5L
        <XmlEnum("5M")> Item5M
        <XmlEnum("6H")> Item6H
        <XmlEnum("6P")> Item6P
        <XmlEnum("7A")> Item7A
        <XmlEnum("7B")> Item7B
        ''' <summary>
        ''' Item8 holds the text 8 alone and is distinct from Item8A, so reading 8A gives Item8A =
        ''' 26.
        ''' </summary>
        <XmlEnum("8")> Item8
        <XmlEnum("8A")> Item8A
        <XmlEnum("8B")> Item8B
        <XmlEnum("8C")> Item8C
        AA
        AB
        AC
        AD
        AE
        AF
        AG
        AH
        AI
        AJ
        AL
        AM
        AP
        AT
        AV
        B4
        BA
        BB
        BC
        BD
        BE
        BF
        BG
        BH
        BI
        BJ
        BK
        BL
        BM
        BN
        BO
        BP
        BQ
        BR
        BS
        BT
        BU
        BV
        BW
        BX
        BY
        BZ
        CA
        CB
        CC
        CD
        CE
        CF
        CG
        CH
        CI
        CJ
        CK
        CL
        CM
        CN
        CO
        CP
        CQ
        CR
        CS
        CT
        CU
        CV
        CW
        CX
        CY
        CZ
        DA
        DB
        DC
        DG
        DH
        DI
        DJ
        DK
        DL
        DM
        DN
        DP
        DR
        DS
        DT
        DU
        DV
        DW
        DX
        DY
        EC
        ED
        EE
        EF
        EG
        EH
        EI
        EN
        FB
        FC
        FD
        FE
        FI
        FL
        FO
        FP
        FR
        FT
        FW
        FX
        GB
        GI
        GL
        GR
        GU
        GY
        GZ
        HA
        HB
        HC
        HG
        HN
        HR
        IA
        IB
        IC
        ID
        IE
        ''' <summary>
        ''' [IF], [IN], [ME], [OF] and [TO] in this list are escaped keywords, written without
        ''' brackets.
        ''' </summary>
        [IF]
        IG
        IH
        IK
        IL
        [IN]
        IZ
        JB
        JC
        JG
        JR
        JT
        JY
        KG
        KI
        LE
        LG
        LT
        LU
        LV
        LZ
        MA
        MB
        MC
        [ME]
        MR
        MS
        MT
        MW
        MX
        NA
        NE
        NF
        NG
        NS
        NT
        NU
        NV
        OA
        OB
        OC
        OD
        OE
        [OF]
        OK
        OT
        OU
        P2
        PA
        PB
        PC
        PD
        PE
        PF
        PG
        PH
        PI
        PJ
        PK
        PL
        PN
        PO
        PP
        PR
        PT
        PU
        PV
        PX
        PY
        PZ
        QA
        QB
        QC
        QD
        QF
        QG
        QH
        QJ
        QK
        QL
        QM
        QN
        QP
        QQ
        QR
        QS
        RD
        RG
        RJ
        RK
        RL
        RO
        RT
        RZ
        SA
        SB
        SC
        SD
        SE
        SH
        SI
        SK
        SL
        SM
        SO
        SP
        SS
        ST
        SU
        SV
        SW
        SX
        SY
        SZ
        T1
        TB
        TC
        TD
        TE
        TG
        TI
        TK
        TL
        TN
        [TO]
        TR
        TS
        TT
        TU
        TV
        TW
        TY
        TZ
        UC
        UN
        VA
        VG
        VI
        VK
        VL
        VN
        VO
        VP
        VQ
        VR
        VS
        VY
        WA
        WB
        WC
        WD
        WF
        WG
        WH
        WJ
        WK
        WL
        WM
        WN
        WP
        WQ
        WR
        WS
        WT
        WU
        WV
        WW
        WX
        WY
        WZ
        XA
        XB
        XC
        XD
        XF
        XG
        XH
        XJ
        XK
        YA
        YB
        YC
        YD
        YF
        YG
        YH
        YJ
        YK
        YL
        YM
        YN
        YP
        YQ
        YR
        YS
        YT
        YV
        YW
        YX
        YY
        YZ
        ZA
        ZB
        ZC
        ZD
        ZF
        ZG
        ZH
        ZJ
        ZK
        ZL
        ZM
        ZN
        ZP
        ZQ
        ZR
        ZS
        ZT
        ZU
        ZV
        ZW
        ZX
        ZY
        ''' <summary>
        ''' Appending a code after ZZ keeps all 379 existing integers; inserting one elsewhere
        ''' shifts every member after it.
        ''' </summary>
        ZZ
    End Enum

    ''' <summary>
    ''' Marking instructions code (UNTDID 4233).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PackagingMarkingCode:D22A")>
    Public Enum PackagingMarkingCodeContentType
        ''' <summary>
        ''' Item1 to Item30, so ItemN is N - 1 and Item30 is 29.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
    End Enum

    ''' <summary>
    ''' Party function code qualifier (UNTDID 3035).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PartyRoleCode:D22A")>
    Public Enum PartyRoleCodeContentType
        ''' <summary>
        ''' AA through HZ run without gaps. Within that run the integer is 26 times the first
        ''' letter's index plus the second letter's index, counting A as 0: CA = 52, [DO] = 92 and
        ''' HZ = 207.
        ''' </summary>
        AA
        AB
        AC
        AD
        AE
        AF
        AG
        AH
        AI
        AJ
        AK
        AL
        AM
        AN
        AO
        AP
        AQ
        AR
        [AS]
        AT
        AU
        AV
        AW
        AX
        AY
        AZ
        BA
        BB
        BC
        BD
        BE
        BF
        BG
        BH
        BI
        BJ
        BK
        BL
        BM
        BN
        BO
        BP
        BQ
        BR
        BS
        BT
        BU
        BV
        BW
        BX
        BY
        BZ
        CA
        CB
        CC
        CD
        CE
        CF
        CG
        CH
        CI
        CJ
        CK
        CL
        CM
        CN
        CO
        CP
        CQ
        CR
        CS
        CT
        CU
        CV
        CW
        CX
        CY
        CZ
        DA
        DB
        DC
        DD
        DE
        DF
        DG
        DH
        DI
        DJ
        DK
        DL
        DM
        DN
        [DO]
        DP
        DQ
        DR
        DS
        DT
        DU
        DV
        DW
        DX
        DY
        DZ
        EA
        EB
        EC
        ED
        EE
        EF
        EG
        EH
        EI
        EJ
        EK
        EL
        EM
        EN
        EO
        EP
        EQ
        ER
        ES
        ET
        EU
        EV
        EW
        EX
        EY
        EZ
        FA
        FB
        FC
        FD
        FE
        FF
        FG
        FH
        FI
        FJ
        FK
        FL
        FM
        FN
        FO
        FP
        FQ
        FR
        FS
        FT
        FU
        FV
        FW
        FX
        FY
        FZ
        GA
        GB
        GC
        GD
        GE
        GF
        GG
        GH
        GI
        GJ
        GK
        GL
        GM
        GN
        GO
        GP
        GQ
        GR
        GS
        GT
        GU
        GV
        GW
        GX
        GY
        GZ
        HA
        HB
        HC
        HD
        HE
        HF
        HG
        HH
        HI
        HJ
        HK
        HL
        HM
        HN
        HO
        HP
        HQ
        HR
        HS
        HT
        HU
        HV
        HW
        HX
        HY
        HZ
        ''' <summary>
        ''' From I1 on, the codes are sparse and mix digits with three-letter codes such as TCP and
        ''' XX1, so positions must be counted: I1 is 208 and ZZZ is 305.
        ''' </summary>
        I1
        I2
        IB
        II
        IM
        [IN]
        IV
        LA
        LN
        LP
        MR
        MS
        MT
        MV
        MX
        NI
        OB
        [OF]
        OI
        OO
        OP
        ''' <summary>
        ''' [OR] here and [IN] and [OF] above are escaped keywords, written as OR, IN and OF.
        ''' </summary>
        [OR]
        OS
        OT
        OV
        OY
        P1
        P2
        P3
        P4
        PA
        PB
        PC
        PD
        PE
        PF
        PG
        PH
        PI
        PJ
        PK
        PM
        PN
        PO
        PQ
        PR
        PS
        PT
        PW
        PX
        PY
        PZ
        RA
        RB
        RE
        RF
        RH
        RI
        RL
        RM
        RP
        RS
        RV
        RW
        SB
        SE
        SF
        SG
        SI
        SK
        SN
        SO
        SR
        SS
        ST
        SU
        SX
        SZ
        TC
        TCP
        TCR
        TD
        TM
        TR
        TS
        TT
        UC
        UD
        UHP
        UP
        VN
        WH
        WM
        WPA
        WS
        XX1
        XX2
        ZZZ
    End Enum

    ''' <summary>
    ''' Party function codes of the party paying a charge (UNTDID 3035).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PartyRoleCode_ChargePaying:D22A")>
    Public Enum PartyRoleCodeChargePayingContentType
        ''' <summary>
        ''' A separate type whose names also occur in PartyRoleCodeContentType with other integers:
        ''' CA is 0 here and 52 there, and ZZZ is 7 here and 305 there. Convert between the two by
        ''' name.
        ''' </summary>
        CA
        CN
        CZ
        FW
        OS
        PE
        PR
        ZZZ
    End Enum

    ''' <summary>
    ''' Payment guarantee means code (UNTDID 4431).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentGuaranteeMeansCode:D22A")>
    Public Enum PaymentGuaranteeMeansCodeContentType
        ''' <summary>
        ''' Codes jump in groups, so Item1 = 0, Item10 = 1, Item20 = 6, Item45 = 23 and ZZZ = 24. A
        ''' code in a gap, such as 15, fails to read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        ZZZ
    End Enum

    ''' <summary>
    ''' Payment channel code (UNTDID 4435).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentMeansChannelCode:D22A")>
    Public Enum PaymentMeansChannelCodeContentType
        ''' <summary>
        ''' Item1 to Item15 give 0 to 14, and ZZZ follows as 15.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        ZZZ
    End Enum

    ''' <summary>
    ''' Payment means code (UNTDID 4461).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentMeansCode:D22A")>
    Public Enum PaymentMeansCodeContentType
        ''' <summary>
        ''' Item1 to Item70 give 0 to 69 without gaps. After that the codes skip, so Item74 = 70,
        ''' Item91 = 75, Item97 = 81 and ZZZ = 82, and codes in the gaps, such as 71 or 80, fail to
        ''' read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        <XmlEnum("91")> Item91
        <XmlEnum("92")> Item92
        <XmlEnum("93")> Item93
        <XmlEnum("94")> Item94
        <XmlEnum("95")> Item95
        <XmlEnum("96")> Item96
        <XmlEnum("97")> Item97
        ZZZ
    End Enum

    ''' <summary>
    ''' Payment terms description identifier (UNTDID 4277).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentTermsDescriptionIdentifier:D22A")>
    Public Enum PaymentTermsDescriptionIdentifierContentType
        ''' <summary>
        ''' Item1 to Item20, so ItemN is N - 1; the text 21 fails to read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
    End Enum

    ''' <summary>
    ''' Payment terms type code qualifier (UNTDID 4279).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentTermsTypeCode:D22A")>
    Public Enum PaymentTermsTypeCodeContentType
        ''' <summary>
        ''' Item1 to Item80 followed by ZZZ, so Item80 = 79 and ZZZ = 80.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        <XmlEnum("7")> Item7
        <XmlEnum("8")> Item8
        <XmlEnum("9")> Item9
        <XmlEnum("10")> Item10
        <XmlEnum("11")> Item11
        <XmlEnum("12")> Item12
        <XmlEnum("13")> Item13
        <XmlEnum("14")> Item14
        <XmlEnum("15")> Item15
        <XmlEnum("16")> Item16
        <XmlEnum("17")> Item17
        <XmlEnum("18")> Item18
        <XmlEnum("19")> Item19
        <XmlEnum("20")> Item20
        <XmlEnum("21")> Item21
        <XmlEnum("22")> Item22
        <XmlEnum("23")> Item23
        <XmlEnum("24")> Item24
        <XmlEnum("25")> Item25
        <XmlEnum("26")> Item26
        <XmlEnum("27")> Item27
        <XmlEnum("28")> Item28
        <XmlEnum("29")> Item29
        <XmlEnum("30")> Item30
        <XmlEnum("31")> Item31
        <XmlEnum("32")> Item32
        <XmlEnum("33")> Item33
        <XmlEnum("34")> Item34
        <XmlEnum("35")> Item35
        <XmlEnum("36")> Item36
        <XmlEnum("37")> Item37
        <XmlEnum("38")> Item38
        <XmlEnum("39")> Item39
        <XmlEnum("40")> Item40
        <XmlEnum("41")> Item41
        <XmlEnum("42")> Item42
        <XmlEnum("43")> Item43
        <XmlEnum("44")> Item44
        <XmlEnum("45")> Item45
        <XmlEnum("46")> Item46
        <XmlEnum("47")> Item47
        <XmlEnum("48")> Item48
        <XmlEnum("49")> Item49
        <XmlEnum("50")> Item50
        <XmlEnum("51")> Item51
        <XmlEnum("52")> Item52
        <XmlEnum("53")> Item53
        <XmlEnum("54")> Item54
        <XmlEnum("55")> Item55
        <XmlEnum("56")> Item56
        <XmlEnum("57")> Item57
        <XmlEnum("58")> Item58
        <XmlEnum("59")> Item59
        <XmlEnum("60")> Item60
        <XmlEnum("61")> Item61
        <XmlEnum("62")> Item62
        <XmlEnum("63")> Item63
        <XmlEnum("64")> Item64
        <XmlEnum("65")> Item65
        <XmlEnum("66")> Item66
        <XmlEnum("67")> Item67
        <XmlEnum("68")> Item68
        <XmlEnum("69")> Item69
        <XmlEnum("70")> Item70
        <XmlEnum("71")> Item71
        <XmlEnum("72")> Item72
        <XmlEnum("73")> Item73
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        <XmlEnum("79")> Item79
        <XmlEnum("80")> Item80
        ZZZ
    End Enum

    ''' <summary>
    ''' Price type code (UNTDID 5375).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PriceTypeCode:D22A")>
    Public Enum PriceTypeCodeContentType
        ''' <summary>
        ''' Letter codes written by name, AA = 0 through WI = 27. The list is not contiguous: AF to
        ''' AH are absent and fail to read.
        ''' </summary>
        AA
        AB
        AC
        AD
        AE
        AI
        AQ
        CA
        CT
        CU
        DI
        EC
        NW
        PC
        PE
        PK
        PL
        PT
        PU
        PV
        PW
        QT
        SR
        TB
        TU
        TW
        WH
        WI
    End Enum

    ''' <summary>
    ''' Reference code qualifier (UNTDID 1153).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:ReferenceTypeCode:D22A")>
    Public Enum ReferenceTypeCodeContentType
        ''' <summary>
        ''' AAA through AZZ are all present in order, 676 members. Within that run the integer is 26
        ''' times the second letter's index plus the third letter's index, counting A as 0: AAK =
        ''' 10, ADD = 81 and ALL = 297.
        ''' </summary>
        AAA
        AAB
        AAC
        AAD
        AAE
        AAF
        AAG
        AAH
        AAI
        AAJ
        AAK
        AAL
        AAM
        AAN
        AAO
        AAP
        AAQ
        AAR
        AAS
        AAT
        AAU
        AAV
        AAW
        AAX
        AAY
        AAZ
        ABA
        ABB
        ABC
        ABD
        ABE
        ABF
        ABG
        ABH
        ABI
        ABJ
        ABK
        ABL
        ABM
        ABN
        ABO
        ABP
        ABQ
        ABR
        ABS
        ABT
        ABU
        ABV
        ABW
        ABX
        ABY
        ABZ
        ACA
        ACB
        ACC
        ACD
        ACE
        ACF
        ACG
        ACH
        ACI
        ACJ
        ACK
        ACL
        ACM
        ACN
        ACO
        ACP
        ACQ
        ACR
        ACS
        ACT
        ACU
        ACV
        ACW
        ACX
        ACY
        ACZ
        ADA
        ADB
        ADC
        ADD
        ADE
        ADF
        ADG
        ADH
        ADI
        ADJ
        ADK
        ADL
        ADM
        ADN
        ADO
        ADP
        ADQ
        ADR
        ADS
        ADT
        ADU
        ADV
        ADW
        ADX
        ADY
        ADZ
        AEA
        AEB
        AEC
        AED
        AEE
        AEF
        AEG
        AEH
        AEI
        AEJ
        AEK
        AEL
        AEM
        AEN
        AEO
        AEP
        AEQ
        AER
        AES
        AET
        AEU
        AEV
        AEW
        AEX
        AEY
        AEZ
        AFA
        AFB
        AFC
        AFD
        AFE
        AFF
        AFG
        AFH
        AFI
        AFJ
        AFK
        AFL
        AFM
        AFN
        AFO
        AFP
        AFQ
        AFR
        AFS
        AFT
        AFU
        AFV
        AFW
        AFX
        AFY
        AFZ
        AGA
        AGB
        AGC
        AGD
        AGE
        AGF
        AGG
        AGH
        AGI
        AGJ
        AGK
        AGL
        AGM
        AGN
        AGO
        AGP
        AGQ
        AGR
        AGS
        AGT
        AGU
        AGV
        AGW
        AGX
        AGY
        AGZ
        AHA
        AHB
        AHC
        AHD
        AHE
        AHF
        AHG
        AHH
        AHI
        AHJ
        AHK
        AHL
        AHM
        AHN
        AHO
        AHP
        AHQ
        AHR
        AHS
        AHT
        AHU
        AHV
        AHW
        AHX
        AHY
        AHZ
        AIA
        AIB
        AIC
        AID
        AIE
        AIF
        AIG
        AIH
        AII
        AIJ
        AIK
        AIL
        AIM
        AIN
        AIO
        AIP
        AIQ
        AIR
        AIS
        AIT
        AIU
        AIV
        AIW
        AIX
        AIY
        AIZ
        AJA
        AJB
        AJC
        AJD
        AJE
        AJF
        AJG
        AJH
        AJI
        AJJ
        AJK
        AJL
        AJM
        AJN
        AJO
        AJP
        AJQ
        AJR
        AJS
        AJT
        AJU
        AJV
        AJW
        AJX
        AJY
        AJZ
        AKA
        AKB
        AKC
        AKD
        AKE
        AKF
        AKG
        AKH
        AKI
        AKJ
        AKK
        AKL
        AKM
        AKN
        AKO
        AKP
        AKQ
        AKR
        AKS
        AKT
        AKU
        AKV
        AKW
        AKX
        AKY
        AKZ
        ALA
        ALB
        ALC
        ALD
        ALE
        ALF
        ALG
        ALH
        ALI
        ALJ
        ALK
        ALL
        ALM
        ALN
        ALO
        ALP
        ALQ
        ALR
        ALS
        ALT
        ALU
        ALV
        ALW
        ALX
        ALY
        ALZ
        AMA
        AMB
        AMC
        AMD
        AME
        AMF
        AMG
        AMH
        AMI
        AMJ
        AMK
        AML
        AMM
        AMN
        AMO
        AMP
        AMQ
        AMR
        AMS
        AMT
        AMU
        AMV
        AMW
        AMX
        AMY
        AMZ
        ANA
        ANB
        ANC
        ''' <summary>
        ''' [AND] is escaped because And is a keyword; by the formula above its integer is 13 × 26 +
        ''' 3 = 341.
        ''' </summary>
        [AND]
        ANE
        ANF
        ANG
        ANH
        ANI
        ANJ
        ANK
        ANL
        ANM
        ANN
        ANO
        ANP
        ANQ
        ANR
        ANS
        ANT
        ANU
        ANV
        ANW
        ANX
        ANY
        ANZ
        AOA
        AOB
        AOC
        AOD
        AOE
        AOF
        AOG
        AOH
        AOI
        AOJ
        AOK
        AOL
        AOM
        AON
        AOO
        AOP
        AOQ
        AOR
        AOS
        AOT
        AOU
        AOV
        AOW
        AOX
        AOY
        AOZ
        APA
        APB
        APC
        APD
        APE
        APF
        APG
        APH
        API
        APJ
        APK
        APL
        APM
        APN
        APO
        APP
        APQ
        APR
        APS
        APT
        APU
        APV
        APW
        APX
        APY
        APZ
        AQA
        AQB
        AQC
        AQD
        AQE
        AQF
        AQG
        AQH
        AQI
        AQJ
        AQK
        AQL
        AQM
        AQN
        AQO
        AQP
        AQQ
        AQR
        AQS
        AQT
        AQU
        AQV
        AQW
        AQX
        AQY
        AQZ
        ARA
        ARB
        ARC
        ARD
        ARE
        ARF
        ARG
        ARH
        ARI
        ARJ
        ARK
        ARL
        ARM
        ARN
        ARO
        ARP
        ARQ
        ARR
        ARS
        ART
        ARU
        ARV
        ARW
        ARX
        ARY
        ARZ
        ASA
        ASB
        ASC
        ASD
        ASE
        ASF
        ASG
        ASH
        ASI
        ASJ
        ASK
        ASL
        ASM
        ASN
        ASO
        ASP
        ASQ
        ASR
        ASS
        AST
        ASU
        ASV
        ASW
        ASX
        ASY
        ASZ
        ATA
        ATB
        ATC
        ATD
        ATE
        ATF
        ATG
        ATH
        ATI
        ATJ
        ATK
        ATL
        ATM
        ATN
        ATO
        ATP
        ATQ
        ATR
        ATS
        ATT
        ATU
        ATV
        ATW
        ATX
        ATY
        ATZ
        AUA
        AUB
        AUC
        AUD
        AUE
        AUF
        AUG
        AUH
        AUI
        AUJ
        AUK
        AUL
        AUM
        AUN
        AUO
        AUP
        AUQ
        AUR
        AUS
        AUT
        AUU
        AUV
        AUW
        AUX
        AUY
        AUZ
        AVA
        AVB
        AVC
        AVD
        AVE
        AVF
        AVG
        AVH
        AVI
        AVJ
        AVK
        AVL
        AVM
        AVN
        AVO
        AVP
        AVQ
        AVR
        AVS
        AVT
        AVU
        AVV
        AVW
        AVX
        AVY
        AVZ
        AWA
        AWB
        AWC
        AWD
        AWE
        AWF
        AWG
        AWH
        AWI
        AWJ
        AWK
        AWL
        AWM
        AWN
        AWO
        AWP
        AWQ
        AWR
        AWS
        AWT
        AWU
        AWV
        AWW
        AWX
        AWY
        AWZ
        AXA
        AXB
        AXC
        AXD
        AXE
        AXF
        AXG
        AXH
        AXI
        AXJ
        AXK
        AXL
        AXM
        AXN
        AXO
        AXP
        AXQ
        AXR
        AXS
        AXT
        AXU
        AXV
        AXW
        AXX
        AXY
        AXZ
        AYA
        AYB
        AYC
        AYD
        AYE
        AYF
        AYG
        AYH
        AYI
        AYJ
        AYK
        AYL
        AYM
        AYN
        AYO
        AYP
        AYQ
        AYR
        AYS
        AYT
        AYU
        AYV
        AYW
        AYX
        AYY
        AYZ
        AZA
        AZB
        AZC
        AZD
        AZE
        AZF
        AZG
        AZH
        AZI
        AZJ
        AZK
        AZL
        AZM
        AZN
        AZO
        AZP
        AZQ
        AZR
        AZS
        AZT
        AZU
        AZV
        AZW
        AZX
        AZY
        AZZ
        ''' <summary>
        ''' After AZZ the codes are sparse, so positions must be counted: BA = 676 and the final ZZZ
        ''' = 875, making 876 members in all.
        ''' </summary>
        BA
        BC
        BD
        BE
        BH
        BM
        BN
        BO
        BR
        BT
        BW
        CAS
        CAT
        CAU
        CAV
        CAW
        CAX
        CAY
        CAZ
        CBA
        CBB
        CD
        CEC
        CED
        CFE
        CFO
        CG
        CH
        CK
        CKN
        CMR
        CN
        CNO
        COF
        CP
        CR
        CRN
        CS
        CST
        CT
        CU
        CV
        CW
        CZ
        DA
        DAN
        DB
        DI
        DL
        DM
        DQ
        DR
        EA
        EB
        ED
        EE
        EEP
        EI
        EN
        EQ
        ER
        ERN
        ET
        EX
        FC
        FF
        FI
        FLW
        FN
        FO
        FS
        FT
        FV
        FX
        GA
        GC
        GD
        GDN
        GN
        HS
        HWB
        IA
        IB
        ICA
        ICE
        ICO
        II
        IL
        INB
        INN
        IO
        IP
        ''' <summary>
        ''' [IS] here and [ON] and [OR] below are escaped keywords, written as IS, ON and OR.
        ''' </summary>
        [IS]
        IT
        IV
        JB
        JE
        LA
        LAN
        LAR
        LB
        LC
        LI
        LO
        LRC
        LS
        MA
        MB
        MF
        MG
        MH
        MR
        MRN
        MS
        MSS
        MWB
        NA
        NF
        OH
        OI
        [ON]
        OP
        [OR]
        PB
        PC
        PD
        PE
        PF
        PI
        PK
        PL
        POR
        PP
        PQ
        PR
        PS
        PW
        PY
        RA
        RC
        RCN
        RE
        REN
        RF
        RR
        RT
        SA
        SB
        SD
        SE
        SEA
        SF
        SH
        SI
        SM
        SN
        SP
        SQ
        SRN
        SS
        STA
        SW
        SZ
        TB
        TCR
        TE
        TF
        TI
        TIN
        TL
        TN
        TP
        UAR
        UC
        UCN
        UN
        UO
        URI
        VA
        VC
        VGR
        VM
        VN
        VON
        VOR
        VP
        VR
        VS
        VT
        VV
        WE
        WM
        WN
        WR
        WS
        WY
        XA
        XC
        XP
        ZZZ
    End Enum

    ''' <summary>
    ''' Seal condition code (UNTDID 4517).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:SealConditionCode:D22A")>
    Public Enum SealConditionCodeContentType
        ''' <summary>
        ''' Five members, Item1 = 0 to Item5 = 4; the text 6 fails to read.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
    End Enum

    ''' <summary>
    ''' Sealing party name code (UNTDID 9303).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:SealingPartyRoleCode:D22A")>
    Public Enum SealingPartyRoleCodeContentType
        ''' <summary>
        ''' Seven letter codes written by name, AA = 0 to [TO] = 6, where [TO] escapes the To
        ''' keyword.
        ''' </summary>
        AA
        AB
        AC
        CA
        CU
        SH
        [TO]
    End Enum

End Namespace
