Imports System.Xml.Serialization

Namespace Version2_0

#Region "Codelists"
    ''' <remarks/>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum AccountingAccountTypeCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1")> _
        Item1

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2")> _
        Item2

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3")> _
        Item3

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4")> _
        Item4

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("5")> _
        Item5

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6")> _
        Item6

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("7")> _
        Item7
    End Enum

    ''' <remarks/>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum AllowanceChargeReasonCodeContentType

        '''<remarks/>
        AA

        '''<remarks/>
        AAA

        '''<remarks/>
        AAC

        '''<remarks/>
        AAD

        '''<remarks/>
        AAE

        '''<remarks/>
        AAF

        '''<remarks/>
        AAH

        '''<remarks/>
        AAI

        '''<remarks/>
        AAS

        '''<remarks/>
        AAT

        '''<remarks/>
        AAV

        '''<remarks/>
        AAY

        '''<remarks/>
        AAZ

        '''<remarks/>
        ABA

        '''<remarks/>
        ABB

        '''<remarks/>
        ABC

        '''<remarks/>
        ABD

        '''<remarks/>
        ABF

        '''<remarks/>
        ABK

        '''<remarks/>
        ABL

        '''<remarks/>
        ABN

        '''<remarks/>
        ABR

        '''<remarks/>
        ABS

        '''<remarks/>
        ABT

        '''<remarks/>
        ABU

        '''<remarks/>
        ACF

        '''<remarks/>
        ACG

        '''<remarks/>
        ACH

        '''<remarks/>
        ACI

        '''<remarks/>
        ACJ

        '''<remarks/>
        ACK

        '''<remarks/>
        ACL

        '''<remarks/>
        ACM

        '''<remarks/>
        ACS

        '''<remarks/>
        ADC

        '''<remarks/>
        ADE

        '''<remarks/>
        ADJ

        '''<remarks/>
        ADK

        '''<remarks/>
        ADL

        '''<remarks/>
        ADM

        '''<remarks/>
        ADN

        '''<remarks/>
        ADO

        '''<remarks/>
        ADP

        '''<remarks/>
        ADQ

        '''<remarks/>
        ADR

        '''<remarks/>
        ADT

        '''<remarks/>
        ADW

        '''<remarks/>
        ADY

        '''<remarks/>
        ADZ

        '''<remarks/>
        AEA

        '''<remarks/>
        AEB

        '''<remarks/>
        AEC

        '''<remarks/>
        AED

        '''<remarks/>
        AEF

        '''<remarks/>
        AEH

        '''<remarks/>
        AEI

        '''<remarks/>
        AEJ

        '''<remarks/>
        AEK

        '''<remarks/>
        AEL

        '''<remarks/>
        AEM

        '''<remarks/>
        AEN

        '''<remarks/>
        AEO

        '''<remarks/>
        AEP

        '''<remarks/>
        AES

        '''<remarks/>
        AET

        '''<remarks/>
        AEU

        '''<remarks/>
        AEV

        '''<remarks/>
        AEW

        '''<remarks/>
        AEX

        '''<remarks/>
        AEY

        '''<remarks/>
        AEZ

        '''<remarks/>
        AJ

        '''<remarks/>
        AU

        '''<remarks/>
        CA

        '''<remarks/>
        CAB

        '''<remarks/>
        CAD

        '''<remarks/>
        CAE

        '''<remarks/>
        CAF

        '''<remarks/>
        CAI

        '''<remarks/>
        CAJ

        '''<remarks/>
        CAK

        '''<remarks/>
        CAL

        '''<remarks/>
        CAM

        '''<remarks/>
        CAN

        '''<remarks/>
        CAO

        '''<remarks/>
        CAP

        '''<remarks/>
        CAQ

        '''<remarks/>
        CAR

        '''<remarks/>
        CAS

        '''<remarks/>
        CAT

        '''<remarks/>
        CAU

        '''<remarks/>
        CAV

        '''<remarks/>
        CAW

        '''<remarks/>
        CD

        '''<remarks/>
        CG

        '''<remarks/>
        CS

        '''<remarks/>
        CT

        '''<remarks/>
        DAB

        '''<remarks/>
        DAD

        '''<remarks/>
        DL

        '''<remarks/>
        EG

        '''<remarks/>
        EP

        '''<remarks/>
        ER

        '''<remarks/>
        FAA

        '''<remarks/>
        FAB

        '''<remarks/>
        FAC

        '''<remarks/>
        FC

        '''<remarks/>
        FH

        '''<remarks/>
        FI

        '''<remarks/>
        GAA

        '''<remarks/>
        HAA

        '''<remarks/>
        HD

        '''<remarks/>
        HH

        '''<remarks/>
        IAA

        '''<remarks/>
        IAB

        '''<remarks/>
        ID

        '''<remarks/>
        [IF]

        '''<remarks/>
        IR

        '''<remarks/>
        [IS]

        '''<remarks/>
        KO

        '''<remarks/>
        L1

        '''<remarks/>
        LA

        '''<remarks/>
        LAA

        '''<remarks/>
        LAB

        '''<remarks/>
        LF

        '''<remarks/>
        MAE

        '''<remarks/>
        MI

        '''<remarks/>
        ML

        '''<remarks/>
        NAA

        '''<remarks/>
        OA

        '''<remarks/>
        PA

        '''<remarks/>
        PAA

        '''<remarks/>
        PC

        '''<remarks/>
        PL

        '''<remarks/>
        RAB

        '''<remarks/>
        RAC

        '''<remarks/>
        RAD

        '''<remarks/>
        RAF

        '''<remarks/>
        RE

        '''<remarks/>
        RF

        '''<remarks/>
        RH

        '''<remarks/>
        RV

        '''<remarks/>
        SA

        '''<remarks/>
        SAA

        '''<remarks/>
        SAD

        '''<remarks/>
        SAE

        '''<remarks/>
        SAI

        '''<remarks/>
        SG

        '''<remarks/>
        SH

        '''<remarks/>
        SM

        '''<remarks/>
        SU

        '''<remarks/>
        TAB

        '''<remarks/>
        TAC

        '''<remarks/>
        TT

        '''<remarks/>
        TV

        '''<remarks/>
        V1

        '''<remarks/>
        V2

        '''<remarks/>
        WH

        '''<remarks/>
        XAA

        '''<remarks/>
        YY

        '''<remarks/>
        ZZZ

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("41")> _
        Item41

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("42")> _
        Item42

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("60")> _
        Item60

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("62")> _
        Item62

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("63")> _
        Item63

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("64")> _
        Item64

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("65")> _
        Item65

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("66")> _
        Item66

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("67")> _
        Item67

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("68")> _
        Item68

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("70")> _
        Item70

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("71")> _
        Item71

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("88")> _
        Item88

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("95")> _
        Item95

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("100")> _
        Item100

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("102")> _
        Item102

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("103")> _
        Item103

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("104")> _
        Item104

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("105")> _
        Item105
    End Enum

    ''' <remarks/>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum CountryIDContentType

        '''<remarks/>
        AD

        '''<remarks/>
        AE

        '''<remarks/>
        AF

        '''<remarks/>
        AG

        '''<remarks/>
        AI

        '''<remarks/>
        AL

        '''<remarks/>
        AM

        '''<remarks/>
        AO

        '''<remarks/>
        AQ

        '''<remarks/>
        AR

        '''<remarks/>
        [AS]

        '''<remarks/>
        AT

        '''<remarks/>
        AU

        '''<remarks/>
        AW

        '''<remarks/>
        AX

        '''<remarks/>
        AZ

        '''<remarks/>
        BA

        '''<remarks/>
        BB

        '''<remarks/>
        BD

        '''<remarks/>
        BE

        '''<remarks/>
        BF

        '''<remarks/>
        BG

        '''<remarks/>
        BH

        '''<remarks/>
        BI

        '''<remarks/>
        BJ

        '''<remarks/>
        BL

        '''<remarks/>
        BM

        '''<remarks/>
        BN

        '''<remarks/>
        BO

        '''<remarks/>
        BQ

        '''<remarks/>
        BR

        '''<remarks/>
        BS

        '''<remarks/>
        BT

        '''<remarks/>
        BV

        '''<remarks/>
        BW

        '''<remarks/>
        BY

        '''<remarks/>
        BZ

        '''<remarks/>
        CA

        '''<remarks/>
        CC

        '''<remarks/>
        CD

        '''<remarks/>
        CF

        '''<remarks/>
        CG

        '''<remarks/>
        CH

        '''<remarks/>
        CI

        '''<remarks/>
        CK

        '''<remarks/>
        CL

        '''<remarks/>
        CM

        '''<remarks/>
        CN

        '''<remarks/>
        CO

        '''<remarks/>
        CR

        '''<remarks/>
        CU

        '''<remarks/>
        CV

        '''<remarks/>
        CW

        '''<remarks/>
        CX

        '''<remarks/>
        CY

        '''<remarks/>
        CZ

        '''<remarks/>
        DE

        '''<remarks/>
        DJ

        '''<remarks/>
        DK

        '''<remarks/>
        DM

        '''<remarks/>
        [DO]

        '''<remarks/>
        DZ

        '''<remarks/>
        EC

        '''<remarks/>
        EE

        '''<remarks/>
        EG

        '''<remarks/>
        EH

        '''<remarks/>
        ER

        '''<remarks/>
        ES

        '''<remarks/>
        ET

        '''<remarks/>
        FI

        '''<remarks/>
        FJ

        '''<remarks/>
        FK

        '''<remarks/>
        FM

        '''<remarks/>
        FO

        '''<remarks/>
        FR

        '''<remarks/>
        GA

        '''<remarks/>
        GB

        '''<remarks/>
        GD

        '''<remarks/>
        GE

        '''<remarks/>
        GF

        '''<remarks/>
        GG

        '''<remarks/>
        GH

        '''<remarks/>
        GI

        '''<remarks/>
        GL

        '''<remarks/>
        GM

        '''<remarks/>
        GN

        '''<remarks/>
        GP

        '''<remarks/>
        GQ

        '''<remarks/>
        GR

        '''<remarks/>
        GS

        '''<remarks/>
        GT

        '''<remarks/>
        GU

        '''<remarks/>
        GW

        '''<remarks/>
        GY

        '''<remarks/>
        HK

        '''<remarks/>
        HM

        '''<remarks/>
        HN

        '''<remarks/>
        HR

        '''<remarks/>
        HT

        '''<remarks/>
        HU

        '''<remarks/>
        ID

        '''<remarks/>
        IE

        '''<remarks/>
        IL

        '''<remarks/>
        IM

        '''<remarks/>
        [IN]

        '''<remarks/>
        IO

        '''<remarks/>
        IQ

        '''<remarks/>
        IR

        '''<remarks/>
        [IS]

        '''<remarks/>
        IT

        '''<remarks/>
        JE

        '''<remarks/>
        JM

        '''<remarks/>
        JO

        '''<remarks/>
        JP

        '''<remarks/>
        KE

        '''<remarks/>
        KG

        '''<remarks/>
        KH

        '''<remarks/>
        KI

        '''<remarks/>
        KM

        '''<remarks/>
        KN

        '''<remarks/>
        KP

        '''<remarks/>
        KR

        '''<remarks/>
        KW

        '''<remarks/>
        KY

        '''<remarks/>
        KZ

        '''<remarks/>
        LA

        '''<remarks/>
        LB

        '''<remarks/>
        LC

        '''<remarks/>
        LI

        '''<remarks/>
        LK

        '''<remarks/>
        LR

        '''<remarks/>
        LS

        '''<remarks/>
        LT

        '''<remarks/>
        LU

        '''<remarks/>
        LV

        '''<remarks/>
        LY

        '''<remarks/>
        MA

        '''<remarks/>
        MC

        '''<remarks/>
        MD

        '''<remarks/>
        [ME]

        '''<remarks/>
        MF

        '''<remarks/>
        MG

        '''<remarks/>
        MH

        '''<remarks/>
        MK

        '''<remarks/>
        ML

        '''<remarks/>
        MM

        '''<remarks/>
        MN

        '''<remarks/>
        MO

        '''<remarks/>
        MP

        '''<remarks/>
        MQ

        '''<remarks/>
        MR

        '''<remarks/>
        MS

        '''<remarks/>
        MT

        '''<remarks/>
        MU

        '''<remarks/>
        MV

        '''<remarks/>
        MW

        '''<remarks/>
        MX

        '''<remarks/>
        MY

        '''<remarks/>
        MZ

        '''<remarks/>
        NA

        '''<remarks/>
        NC

        '''<remarks/>
        NE

        '''<remarks/>
        NF

        '''<remarks/>
        NG

        '''<remarks/>
        NI

        '''<remarks/>
        NL

        '''<remarks/>
        NO

        '''<remarks/>
        NP

        '''<remarks/>
        NR

        '''<remarks/>
        NU

        '''<remarks/>
        NZ

        '''<remarks/>
        OM

        '''<remarks/>
        PA

        '''<remarks/>
        PE

        '''<remarks/>
        PF

        '''<remarks/>
        PG

        '''<remarks/>
        PH

        '''<remarks/>
        PK

        '''<remarks/>
        PL

        '''<remarks/>
        PM

        '''<remarks/>
        PN

        '''<remarks/>
        PR

        '''<remarks/>
        PS

        '''<remarks/>
        PT

        '''<remarks/>
        PW

        '''<remarks/>
        PY

        '''<remarks/>
        QA

        '''<remarks/>
        RE

        '''<remarks/>
        RO

        '''<remarks/>
        RS

        '''<remarks/>
        RU

        '''<remarks/>
        RW

        '''<remarks/>
        SA

        '''<remarks/>
        SB

        '''<remarks/>
        SC

        '''<remarks/>
        SD

        '''<remarks/>
        SE

        '''<remarks/>
        SG

        '''<remarks/>
        SH

        '''<remarks/>
        SI

        '''<remarks/>
        SJ

        '''<remarks/>
        SK

        '''<remarks/>
        SL

        '''<remarks/>
        SM

        '''<remarks/>
        SN

        '''<remarks/>
        SO

        '''<remarks/>
        SR

        '''<remarks/>
        SS

        '''<remarks/>
        ST

        '''<remarks/>
        SV

        '''<remarks/>
        SX

        '''<remarks/>
        SY

        '''<remarks/>
        SZ

        '''<remarks/>
        TC

        '''<remarks/>
        TD

        '''<remarks/>
        TF

        '''<remarks/>
        TG

        '''<remarks/>
        TH

        '''<remarks/>
        TJ

        '''<remarks/>
        TK

        '''<remarks/>
        TL

        '''<remarks/>
        TM

        '''<remarks/>
        TN

        '''<remarks/>
        [TO]

        '''<remarks/>
        TR

        '''<remarks/>
        TT

        '''<remarks/>
        TV

        '''<remarks/>
        TW

        '''<remarks/>
        TZ

        '''<remarks/>
        UA

        '''<remarks/>
        UG

        '''<remarks/>
        UM

        '''<remarks/>
        US

        '''<remarks/>
        UY

        '''<remarks/>
        UZ

        '''<remarks/>
        VA

        '''<remarks/>
        VC

        '''<remarks/>
        VE

        '''<remarks/>
        VG

        '''<remarks/>
        VI

        '''<remarks/>
        VN

        '''<remarks/>
        VU

        '''<remarks/>
        WF

        '''<remarks/>
        WS

        '''<remarks/>
        YE

        '''<remarks/>
        YT

        '''<remarks/>
        ZA

        '''<remarks/>
        ZM

        '''<remarks/>
        ZW
    End Enum

    ''' <remarks/>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum CurrencyCodeContentType

        '''<remarks/>
        AED

        '''<remarks/>
        AFN

        '''<remarks/>
        ALL

        '''<remarks/>
        AMD

        '''<remarks/>
        ANG

        '''<remarks/>
        AOA

        '''<remarks/>
        ARS

        '''<remarks/>
        AUD

        '''<remarks/>
        AWG

        '''<remarks/>
        AZN

        '''<remarks/>
        BAM

        '''<remarks/>
        BBD

        '''<remarks/>
        BDT

        '''<remarks/>
        BGN

        '''<remarks/>
        BHD

        '''<remarks/>
        BIF

        '''<remarks/>
        BMD

        '''<remarks/>
        BND

        '''<remarks/>
        BOB

        '''<remarks/>
        BOV

        '''<remarks/>
        BRL

        '''<remarks/>
        BSD

        '''<remarks/>
        BTN

        '''<remarks/>
        BWP

        '''<remarks/>
        BYN

        '''<remarks/>
        BZD

        '''<remarks/>
        CAD

        '''<remarks/>
        CDF

        '''<remarks/>
        CHE

        '''<remarks/>
        CHF

        '''<remarks/>
        CHW

        '''<remarks/>
        CLF

        '''<remarks/>
        CLP

        '''<remarks/>
        CNY

        '''<remarks/>
        COP

        '''<remarks/>
        COU

        '''<remarks/>
        CRC

        '''<remarks/>
        CUC

        '''<remarks/>
        CUP

        '''<remarks/>
        CVE

        '''<remarks/>
        CZK

        '''<remarks/>
        DJF

        '''<remarks/>
        DKK

        '''<remarks/>
        DOP

        '''<remarks/>
        DZD

        '''<remarks/>
        EGP

        '''<remarks/>
        ERN

        '''<remarks/>
        ETB

        '''<remarks/>
        EUR

        '''<remarks/>
        FJD

        '''<remarks/>
        FKP

        '''<remarks/>
        GBP

        '''<remarks/>
        GEL

        '''<remarks/>
        GHS

        '''<remarks/>
        GIP

        '''<remarks/>
        GMD

        '''<remarks/>
        GNF

        '''<remarks/>
        GTQ

        '''<remarks/>
        GYD

        '''<remarks/>
        HKD

        '''<remarks/>
        HNL

        '''<remarks/>
        HRK

        '''<remarks/>
        HTG

        '''<remarks/>
        HUF

        '''<remarks/>
        IDR

        '''<remarks/>
        ILS

        '''<remarks/>
        INR

        '''<remarks/>
        IQD

        '''<remarks/>
        IRR

        '''<remarks/>
        ISK

        '''<remarks/>
        JMD

        '''<remarks/>
        JOD

        '''<remarks/>
        JPY

        '''<remarks/>
        KES

        '''<remarks/>
        KGS

        '''<remarks/>
        KHR

        '''<remarks/>
        KMF

        '''<remarks/>
        KPW

        '''<remarks/>
        KRW

        '''<remarks/>
        KWD

        '''<remarks/>
        KYD

        '''<remarks/>
        KZT

        '''<remarks/>
        LAK

        '''<remarks/>
        LBP

        '''<remarks/>
        LKR

        '''<remarks/>
        LRD

        '''<remarks/>
        LSL

        '''<remarks/>
        LYD

        '''<remarks/>
        MAD

        '''<remarks/>
        MDL

        '''<remarks/>
        MGA

        '''<remarks/>
        MKD

        '''<remarks/>
        MMK

        '''<remarks/>
        MNT

        '''<remarks/>
        MOP

        '''<remarks/>
        MRO

        '''<remarks/>
        MUR

        '''<remarks/>
        MVR

        '''<remarks/>
        MWK

        '''<remarks/>
        MXN

        '''<remarks/>
        MXV

        '''<remarks/>
        MYR

        '''<remarks/>
        MZN

        '''<remarks/>
        NAD

        '''<remarks/>
        NGN

        '''<remarks/>
        NIO

        '''<remarks/>
        NOK

        '''<remarks/>
        NPR

        '''<remarks/>
        NZD

        '''<remarks/>
        OMR

        '''<remarks/>
        PAB

        '''<remarks/>
        PEN

        '''<remarks/>
        PGK

        '''<remarks/>
        PHP

        '''<remarks/>
        PKR

        '''<remarks/>
        PLN

        '''<remarks/>
        PYG

        '''<remarks/>
        QAR

        '''<remarks/>
        RON

        '''<remarks/>
        RSD

        '''<remarks/>
        RUB

        '''<remarks/>
        RWF

        '''<remarks/>
        SAR

        '''<remarks/>
        SBD

        '''<remarks/>
        SCR

        '''<remarks/>
        SDG

        '''<remarks/>
        SEK

        '''<remarks/>
        SGD

        '''<remarks/>
        SHP

        '''<remarks/>
        SLL

        '''<remarks/>
        SOS

        '''<remarks/>
        SRD

        '''<remarks/>
        SSP

        '''<remarks/>
        STD

        '''<remarks/>
        SVC

        '''<remarks/>
        SYP

        '''<remarks/>
        SZL

        '''<remarks/>
        THB

        '''<remarks/>
        TJS

        '''<remarks/>
        TMT

        '''<remarks/>
        TND

        '''<remarks/>
        TOP

        '''<remarks/>
        [TRY]

        '''<remarks/>
        TTD

        '''<remarks/>
        TWD

        '''<remarks/>
        TZS

        '''<remarks/>
        UAH

        '''<remarks/>
        UGX

        '''<remarks/>
        USD

        '''<remarks/>
        USN

        '''<remarks/>
        UYI

        '''<remarks/>
        UYU

        '''<remarks/>
        UZS

        '''<remarks/>
        VEF

        '''<remarks/>
        VND

        '''<remarks/>
        VUV

        '''<remarks/>
        WST

        '''<remarks/>
        XAF

        '''<remarks/>
        XAG

        '''<remarks/>
        XAU

        '''<remarks/>
        XBA

        '''<remarks/>
        XBB

        '''<remarks/>
        XBC

        '''<remarks/>
        XBD

        '''<remarks/>
        XCD

        '''<remarks/>
        XDR

        '''<remarks/>
        XOF

        '''<remarks/>
        XPD

        '''<remarks/>
        XPF

        '''<remarks/>
        XPT

        '''<remarks/>
        XSU

        '''<remarks/>
        XTS

        '''<remarks/>
        XUA

        '''<remarks/>
        XXX

        '''<remarks/>
        YER

        '''<remarks/>
        ZAR

        '''<remarks/>
        ZMW

        '''<remarks/>
        ZWL
    End Enum

    ''' <remarks/>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum DeliveryTermsCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1")> _
        Item1

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2")> _
        Item2

        '''<remarks/>
        CFR

        '''<remarks/>
        CIF

        '''<remarks/>
        CIP

        '''<remarks/>
        CPT

        '''<remarks/>
        DAP

        '''<remarks/>
        DAT

        '''<remarks/>
        DDP

        '''<remarks/>
        EXW

        '''<remarks/>
        FAS

        '''<remarks/>
        FCA

        '''<remarks/>
        FOB
    End Enum
#End Region

End Namespace
