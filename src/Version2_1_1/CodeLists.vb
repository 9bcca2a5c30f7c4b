Imports System.Xml.Serialization

Namespace Version2_1_1

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum AccountingAccountTypeCodeContentType
        ''' <summary>
        ''' An identifier cannot begin with a digit, so each member carries XmlEnum to map it to its
        ''' numeric XML text: Item1 is read from and written as "1". Being first, Item1 also has
        ''' underlying value 0, the default for an unassigned field of this type, so such a field is
        ''' written as "1" unless it is set.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        <XmlEnum("3")> Item3
        <XmlEnum("4")> Item4
        <XmlEnum("5")> Item5
        <XmlEnum("6")> Item6
        ''' <summary>
        ''' Last of seven members. During deserialization, any text other than "1" through "7" makes
        ''' XmlSerializer throw InvalidOperationException. Serializing an integer cast to this type
        ''' that matches no member also throws.
        ''' </summary>
        <XmlEnum("7")> Item7
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum AllowanceChargeReasonCodeContentType
        ''' <summary>
        ''' Members without XmlEnum are read and written using the member name itself, and the match
        ''' is case-sensitive: "AA" matches, "aa" does not. AA is first, so it has value 0 and is
        ''' what an unset field serializes as.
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
        ''' <summary>
        ''' Two-letter names sit between three-letter ones here. The order of members does not
        ''' affect their XML text, only their underlying integer values.
        ''' </summary>
        AJ
        AU
        ''' <summary>
        ''' This name also appears in CountryIDContentType. The two enums are separate types, so the
        ''' duplicate neither collides nor links them.
        ''' </summary>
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
        IR
        KO
        ''' <summary>
        ''' An identifier may contain a digit after its first letter, so L1 needs no XmlEnum and is
        ''' written as "L1".
        ''' </summary>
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
        ''' <summary>
        ''' Last alphabetic member. Inserting a new member before the numeric ones shifts the
        ''' underlying integer of every member after it, which matters wherever the integer rather
        ''' than the text is stored or compared.
        ''' </summary>
        ZZZ
        ''' <summary>
        ''' Numeric codes follow the alphabetic ones in the same type, so a single field can hold
        ''' either form. "41" maps to Item41, and the XmlEnum text must match exactly.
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
        ''' <summary>
        ''' A three-digit code. The match is exact string comparison, so text such as "0100" or "
        ''' 100" is rejected rather than mapped here.
        ''' </summary>
        <XmlEnum("100")> Item100
        <XmlEnum("102")> Item102
        <XmlEnum("103")> Item103
        <XmlEnum("104")> Item104
        ''' <summary>
        ''' Last member. Codes absent from this list, numeric or alphabetic, fail deserialization.
        ''' </summary>
        <XmlEnum("105")> Item105
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum CountryIDContentType
        ''' <summary>
        ''' Two-letter names written as is, in alphabetical order. AD is first, so it has value 0
        ''' and is the default for an unset field.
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
        ''' <summary>
        ''' The same name exists in other enums in this file. Each enum type maps its own member
        ''' independently.
        ''' </summary>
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
        ''' <summary>
        ''' This name is not reserved in the language, so it needs no brackets, unlike members such
        ''' as [IS] in ReferenceCodeContentType.
        ''' </summary>
        ID
        IE
        IL
        IM
        IO
        IQ
        IR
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
        TR
        TT
        TV
        TW
        TZ
        UA
        UG
        UM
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
        ''' Last member. A country code not listed here fails deserialization with
        ''' InvalidOperationException.
        ''' </summary>
        ZW
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum CurrencyCodeContentType
        ''' <summary>
        ''' Three-letter names, each serialized as its own text. AED is first, so it is value 0 and
        ''' the default for an unset field.
        ''' </summary>
        AED
        AFN
        ''' <summary>
        ''' Not a reserved word, so it is declared without brackets and written as "ALL".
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
        MRO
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
        SLL
        SOS
        SRD
        SSP
        STD
        SVC
        SYP
        SZL
        THB
        TJS
        TMT
        TND
        TOP
        TTD
        TWD
        TZS
        UAH
        UGX
        USD
        USN
        UYI
        UYU
        UZS
        VEF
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
        ''' <summary>
        ''' Last member. Text not listed, lowercase text included, is rejected when reading.
        ''' </summary>
        ZWL
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum DeliveryTermsCodeContentType
        ''' <summary>
        ''' Numeric and alphabetic codes share this enum. Only the two numeric ones need XmlEnum,
        ''' mapping "1" to Item1 and "2" to Item2. Item1 is value 0 and the default.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("2")> Item2
        ''' <summary>
        ''' From here the member names are the XML text, for example CFR is written as "CFR".
        ''' </summary>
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
        ''' <summary>
        ''' Last member. Unlisted terms fail deserialization.
        ''' </summary>
        FOB
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum ReferenceCodeContentType
        ''' <summary>
        ''' The longest list in this file, all written by member name. AAA is first, so it is value
        ''' 0 and the default for an unset field.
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
        ''' The brackets escape a reserved word. They are not part of the identifier, so the member
        ''' is read and written as "AND".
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
        ''' Two-letter members follow the long three-letter run. Order affects only underlying
        ''' integers, not the XML text.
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
        CM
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
        INO
        IP
        ''' <summary>
        ''' Bracketed because IS is a reserved word. The XML text is "IS" without brackets.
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
        ''' <summary>
        ''' Bracketed reserved word, serialized as "ON".
        ''' </summary>
        [ON]
        OP
        ''' <summary>
        ''' Bracketed reserved word, serialized as "OR".
        ''' </summary>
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
        ''' <summary>
        ''' Serialized as "URI", the member name itself.
        ''' </summary>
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
        ''' <summary>
        ''' Last member. Any reference code not listed is rejected when reading.
        ''' </summary>
        ZZZ
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum PaymentMeansCodeContentType
        ''' <summary>
        ''' Every member except the last carries XmlEnum mapping an ItemN name to the numeric text
        ''' N. Item1 is first and is the default for an unset field.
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
        ''' <summary>
        ''' The numbered sequence breaks after this member. There is no member for "71", "72" or
        ''' "73", so that text fails deserialization.
        ''' </summary>
        <XmlEnum("70")> Item70
        ''' <summary>
        ''' Resumes at "74". The underlying integers stay consecutive even though the XML codes do
        ''' not.
        ''' </summary>
        <XmlEnum("74")> Item74
        <XmlEnum("75")> Item75
        <XmlEnum("76")> Item76
        <XmlEnum("77")> Item77
        <XmlEnum("78")> Item78
        ''' <summary>
        ''' The codes jump from "78" to "91", and text between them is rejected.
        ''' </summary>
        <XmlEnum("91")> Item91
        <XmlEnum("92")> Item92
        <XmlEnum("93")> Item93
        <XmlEnum("94")> Item94
        <XmlEnum("95")> Item95
        <XmlEnum("96")> Item96
        <XmlEnum("97")> Item97
        ''' <summary>
        ''' The only alphabetic member in this enum. It needs no XmlEnum and is written as "ZZZ".
        ''' </summary>
        ZZZ
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum TaxTypeCodeContentType
        ''' <summary>
        ''' Three-letter names written as is. AAA is value 0 and the default.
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
        ''' <summary>
        ''' Not a reserved word, so no brackets are needed. It is distinct from the ADD member of
        ''' ReferenceCodeContentType because the two are separate types.
        ''' </summary>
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
        ''' <summary>
        ''' Last member. Any other tax type text fails deserialization.
        ''' </summary>
        VAT
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum TaxCategoryCodeContentType
        ''' <summary>
        ''' One-letter and two-letter names, each written as its own text. A is value 0, so an unset
        ''' field of this type serializes as "A".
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
        ''' <summary>
        ''' Last member. Letters not declared in this list, such as "N", are rejected when reading.
        ''' </summary>
        Z
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Enum TimeReferenceCodeContentType
        ''' <summary>
        ''' The smallest list in this file, mapping "5", "29" and "72" through XmlEnum. Item5 is
        ''' first, so it is the default for an unset field.
        ''' </summary>
        <XmlEnum("5")> Item5
        ''' <summary>
        ''' The numeric codes are not consecutive, but each maps exactly to its own text, so "29"
        ''' gives Item29.
        ''' </summary>
        <XmlEnum("29")> Item29
        ''' <summary>
        ''' Last member. Any text other than the three mapped numbers fails deserialization.
        ''' </summary>
        <XmlEnum("72")> Item72
    End Enum

End Namespace
