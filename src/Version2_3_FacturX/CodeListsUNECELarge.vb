Namespace Version2_3_FacturX

    ''' <summary>
    ''' Gives each party role code a typed value, so XmlSerializer can read and write it as element
    ''' or attribute text. No member carries an XmlEnumAttribute, so the XML text is exactly the
    ''' member name as declared. Matching is case-sensitive: "aa", or any code not listed, makes
    ''' deserialization throw an InvalidOperationException instead of quietly giving a default. The
    ''' XmlTypeAttribute namespace keeps this type apart from the other enums in this namespace,
    ''' which reuse many of the same letter pairs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PartyRoleCode:D22A")>
    Public Enum PartyRoleCodeContentType
        ''' <summary>
        ''' AA is declared first, so its underlying Integer is 0, and it is also the value of any
        ''' field of this type that was never assigned. The enum cannot tell "not set" from AA, so
        ''' code that must tell them apart has to track that separately.
        ''' </summary>
        AA

        ''' <summary>
        ''' Members take consecutive Integer values in declaration order (AA = 0, AB = 1, AE = 2),
        ''' so inserting a code in the middle renumbers every member after it. XML output uses only
        ''' names and is not affected, but any stored or cast numeric value would change meaning.
        ''' </summary>
        AB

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

        ''' <summary>
        ''' The brackets escape a Visual Basic keyword so it can be used as an identifier. They are
        ''' not part of the name, so XmlSerializer writes and reads this member as plain "AS".
        ''' </summary>
        [AS]

        AT

        AU

        AV

        AW

        AX

        AY

        AZ

        ''' <summary>
        ''' Codes such as B1 start with a letter and are already legal identifiers, so they need no
        ''' XmlEnumAttribute. That is unlike the digit-first codes in PackageTypeCodeContentType.
        ''' </summary>
        B1

        B2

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

        C1

        C2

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

        ''' <summary>
        ''' Escaped keyword like [AS]; the serialized text is "DO", and code elsewhere refers to it
        ''' as PartyRoleCodeContentType.DO or with the brackets.
        ''' </summary>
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

        FR

        FT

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

        I1

        I2

        IB

        IC

        ID

        IE

        ''' <summary>
        ''' Escaped keyword; serializes as "IF". The same applies to [IN], [IS], [ME], [OF], [ON],
        ''' [OR] and [TO] further down.
        ''' </summary>
        [IF]

        IG

        IH

        II

        IJ

        IL

        IM

        [IN]

        IO

        IP

        IQ

        IR

        [IS]

        IT

        IU

        IV

        IW

        IX

        IY

        IZ

        JA

        JB

        JC

        JD

        JE

        JF

        JG

        JH

        LA

        LB

        LC

        LD

        LE

        LF

        LG

        LH

        LI

        LJ

        LK

        LL

        LM

        LN

        LO

        LP

        LQ

        LR

        LS

        LT

        LU

        LV

        LW

        LX

        LY

        LZ

        MA

        MB

        MC

        MD

        [ME]

        MF

        MG

        MH

        MI

        MJ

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

        NB

        NC

        ND

        NE

        NF

        NG

        NH

        NI

        NJ

        NK

        NL

        NM

        NN

        NO

        NP

        NQ

        NR

        NS

        NT

        NU

        NV

        NW

        NX

        NY

        NZ

        OA

        OB

        OC

        OD

        OE

        [OF]

        OG

        OH

        OI

        OJ

        OK

        OL

        OM

        [ON]

        OO

        OP

        OQ

        [OR]

        OS

        OT

        OU

        OV

        OW

        OX

        OY

        OZ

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

        PL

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

        ''' <summary>
        ''' Not every member is two characters long: RCH serializes as three letters, so code that
        ''' builds these values from strings must not assume a fixed width.
        ''' </summary>
        RCH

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

        SY

        SZ

        TA

        TB

        TC

        ''' <summary>
        ''' TCP and TCR sit between the two-letter codes TC and TD because the list is in
        ''' alphabetical text order. Their numeric values still follow position, so TC, TCP, TCR and
        ''' TD are consecutive integers.
        ''' </summary>
        TCP

        TCR

        TD

        TDW

        TE

        TF

        TG

        TH

        TI

        TJ

        TK

        TL

        TM

        TN

        [TO]

        TP

        TQ

        TR

        TS

        TT

        TU

        TV

        TW

        TX

        TY

        TZ

        UA

        UB

        UC

        UD

        UE

        UF

        UH

        ''' <summary>
        ''' UHP is another three-letter member among two-letter neighbours; Enum.Parse and
        ''' XmlSerializer both accept it only as the exact string "UHP".
        ''' </summary>
        UHP

        UI

        UJ

        UK

        UL

        UM

        UN

        UO

        UP

        UQ

        UR

        US

        UT

        UU

        UV

        UW

        UX

        UY

        UZ

        VN

        WA

        WB

        WC

        WD

        WE

        WF

        WG

        WH

        WI

        WJ

        WK

        WL

        WM

        WN

        WO

        WP

        ''' <summary>
        ''' WPA follows WP and comes before WQ; as with the other longer codes, no attribute is
        ''' needed because the name is already the serialized text.
        ''' </summary>
        WPA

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

        ''' <summary>
        ''' X1 to X9 are letter-first and serialize under their own names, so no Item prefix is
        ''' involved here.
        ''' </summary>
        X1

        X2

        X3

        X4

        X5

        X6

        X7

        X8

        X9

        XA

        XB

        XC

        XD

        XE

        XF

        XG

        XH

        XI

        XJ

        XK

        XL

        XM

        XN

        XO

        XP

        XQ

        XR

        XS

        XT

        XU

        XV

        XW

        XX

        XY

        XZ

        YA

        YB

        YC

        YD

        YE

        YF

        YG

        YH

        YI

        YJ

        YK

        YL

        YM

        YN

        YO

        YP

        YQ

        YR

        YS

        YT

        YU

        YV

        YW

        YX

        YY

        YZ

        Z1

        Z2

        Z3

        Z4

        Z5

        Z6

        Z7

        Z8

        Z9

        ZA

        ZB

        ZC

        ZD

        ZE

        ZF

        ZG

        ZH

        ZI

        ZJ

        ZK

        ZL

        ZM

        ZN

        ZO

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

        ZZ

        ''' <summary>
        ''' ZZZ is the last of 579 members, so its value is 578. No member is given an explicit
        ''' value, so values run without gaps from 0 to 578, and a numeric bounds check over that
        ''' range agrees with Enum.IsDefined for this type.
        ''' </summary>
        ZZZ
    End Enum

    ''' <summary>
    ''' Package type codes as a typed enum for XmlSerializer, in the package type code list
    ''' namespace. A Visual Basic identifier cannot begin with a digit, so the codes that do begin
    ''' with one get an Item prefix plus an XmlEnumAttribute holding the real text. All letter-first
    ''' members serialize under their own names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PackageTypeCode:2006")>
    Public Enum PackageTypeCodeContentType
        ''' <summary>
        ''' XmlEnumAttribute("1A") makes XmlSerializer write "1A" for Item1A and map "1A" back to it
        ''' when reading. The text "Item1A" is rejected on input, so renaming the member is harmless
        ''' for XML as long as the attribute keeps its string.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1A")>
        Item1A

        <System.Xml.Serialization.XmlEnumAttribute("1B")>
        Item1B

        <System.Xml.Serialization.XmlEnumAttribute("1D")>
        Item1D

        <System.Xml.Serialization.XmlEnumAttribute("1F")>
        Item1F

        <System.Xml.Serialization.XmlEnumAttribute("1G")>
        Item1G

        <System.Xml.Serialization.XmlEnumAttribute("1W")>
        Item1W

        <System.Xml.Serialization.XmlEnumAttribute("2C")>
        Item2C

        <System.Xml.Serialization.XmlEnumAttribute("3A")>
        Item3A

        <System.Xml.Serialization.XmlEnumAttribute("3H")>
        Item3H

        ''' <summary>
        ''' Purely numeric codes go through the same mapping. The underlying number of Item43 is its
        ''' position, 9, not 43. Casting the integer 43 to this type gives AV: 29 Item members take
        ''' 0 to 28, and then AA = 29, AB = 30 and so on up to AV = 43.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("4A")>
        Item4A

        <System.Xml.Serialization.XmlEnumAttribute("4B")>
        Item4B

        <System.Xml.Serialization.XmlEnumAttribute("4C")>
        Item4C

        <System.Xml.Serialization.XmlEnumAttribute("4D")>
        Item4D

        <System.Xml.Serialization.XmlEnumAttribute("4F")>
        Item4F

        <System.Xml.Serialization.XmlEnumAttribute("4G")>
        Item4G

        <System.Xml.Serialization.XmlEnumAttribute("4H")>
        Item4H

        <System.Xml.Serialization.XmlEnumAttribute("5H")>
        Item5H

        <System.Xml.Serialization.XmlEnumAttribute("5L")>
        Item5L

        <System.Xml.Serialization.XmlEnumAttribute("5M")>
        Item5M

        <System.Xml.Serialization.XmlEnumAttribute("6H")>
        Item6H

        <System.Xml.Serialization.XmlEnumAttribute("6P")>
        Item6P

        <System.Xml.Serialization.XmlEnumAttribute("7A")>
        Item7A

        <System.Xml.Serialization.XmlEnumAttribute("7B")>
        Item7B

        ''' <summary>
        ''' Item8 maps to the single character "8". Matching compares the whole string, so "8" never
        ''' matches Item8A, Item8B or Item8C, or the reverse.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("8")>
        Item8

        <System.Xml.Serialization.XmlEnumAttribute("8A")>
        Item8A

        <System.Xml.Serialization.XmlEnumAttribute("8B")>
        Item8B

        <System.Xml.Serialization.XmlEnumAttribute("8C")>
        Item8C

        ''' <summary>
        ''' AA is the first letter-only member, and its value is 29 because the 29 Item members come
        ''' before it. It shares a name with a member of PartyRoleCodeContentType, but the two types
        ''' are distinct, and a value of one cannot be passed where the other is expected without an
        ''' explicit conversion.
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

        AL

        AM

        AP

        AT

        AV

        ''' <summary>
        ''' B4 starts with a letter, so unlike Item1A and its neighbours it serializes under its own
        ''' name with no attribute.
        ''' </summary>
        B4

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
        ''' Keyword escape: XML text "IF". [IN], [ME], [OF] and [TO] below work the same way.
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

        ''' <summary>
        ''' T1 is letter-first and serializes as "T1" directly.
        ''' </summary>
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
        ''' ZZ closes the enum at value 377, that is 29 Item members plus 349 letter members, minus
        ''' one.
        ''' </summary>
        ZZ
    End Enum

    ''' <summary>
    ''' Reference type codes as a typed enum for XmlSerializer, in the reference type code list
    ''' namespace, with every member serialized under its own name. The first run is the complete
    ''' three-letter block AAA to AZZ. It is followed by a mixed run of two- and three-letter codes,
    ''' so declaration order is not alphabetical across the whole enum, and numeric values must not
    ''' be used to sort codes as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:ReferenceTypeCode:D22A")>
    Public Enum ReferenceTypeCodeContentType
        ''' <summary>
        ''' AAA has value 0, so it is the default of any unassigned field of this type.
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
        ''' [AND] escapes the keyword; the XML text is "AND".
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
        ''' AE starts the second run. Its value is 676, because the 26 × 26 members AAA to AZZ hold
        ''' 0 to 675. Text order would put AE before AAA's block ends, but its position here puts it
        ''' after AZZ.
        ''' </summary>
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

        ''' <summary>
        ''' Keyword escape; the serialized code is "AS".
        ''' </summary>
        [AS]

        AT

        AU

        AV

        AW

        AX

        AY

        AZ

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

        ''' <summary>
        ''' CAS begins a stretch where three-letter codes are interleaved with two-letter ones. Each
        ''' is still a distinct name, so CA-prefixed codes do not collide with the two-letter CD or
        ''' CG that follow.
        ''' </summary>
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

        FLN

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
        ''' Keyword escape; serialized as "IS", like [ON] and [OR] below.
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

        ''' <summary>
        ''' ZZZ is the last member, with value 898: the 676 three-letter members before AE plus 223
        ''' in the second run, minus one.
        ''' </summary>
        ZZZ
    End Enum

End Namespace
