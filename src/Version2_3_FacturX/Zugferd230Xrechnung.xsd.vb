' Maps code lists and code-list agency identifiers from the UN/CEFACT namespaces to .NET enums, so
' that XmlSerializer can read and write them as XML text. Each enum stands alone and shares no
' state with the others, and no call order is needed. A member that carries XmlEnumAttribute
' serializes as that attribute's string. A member without it serializes as its own name. No member
' is given an explicit numeric value, so each member's integer is its position counted from zero,
' and that integer usually differs from the code text it writes.
Namespace Version2_3_FacturX

    ''' <summary>
    ''' These attributes act on the type as a whole, and the same set is repeated on every enum
    ''' below. XmlTypeAttribute places the type name in the code-list namespace.
    ''' SerializableAttribute allows runtime serialization but is not needed by XmlSerializer.
    ''' GeneratedCodeAttribute only marks the type for tools and does not change how values are
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TimeOnlyFormatCode:D21B")>
    Public Enum TimeOnlyFormatCodeContentType

        ''' <summary>
        ''' Item209 holds integer 0 but writes "209". The serializer goes through the attribute
        ''' text, so code that compares, stores or casts the integer must not assume it equals the
        ''' code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("209")>
        Item209

        ''' <summary>
        ''' Item401 is integer 1. Inserting a member above it would move it to 2 while its XML text
        ''' stays "401". That breaks only code that persists or casts integers, not the XML round
        ''' trip.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("401")>
        Item401

        <System.Xml.Serialization.XmlEnumAttribute("402")>
        Item402

        <System.Xml.Serialization.XmlEnumAttribute("404")>
        Item404

        ''' <summary>
        ''' Item406 is the last member, integer 4. Reading text such as "407" that matches no member
        ''' makes XmlSerializer throw, instead of falling back to any member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("406")>
        Item406
    End Enum

    ''' <summary>
    ''' This list shares the text "209" with the enum above, but the two are separate types in
    ''' separate XML namespaces. Values must be carried across by name or by code text, not by
    ''' integer cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TimePointFormatCode:D21B")>
    Public Enum TimePointFormatCodeContentType

        ''' <summary>
        ''' An unassigned field of this type holds 0, which is Item102, so it writes "102".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102

        <System.Xml.Serialization.XmlEnumAttribute("203")>
        Item203

        <System.Xml.Serialization.XmlEnumAttribute("205")>
        Item205

        ''' <summary>
        ''' Item209 here is integer 3 (the fourth member), while
        ''' TimeOnlyFormatCodeContentType.Item209 is 0. Casting the TimeOnly value through Integer
        ''' to this type therefore yields Item102, not Item209.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("209")>
        Item209

        <System.Xml.Serialization.XmlEnumAttribute("502")>
        Item502

        ''' <summary>
        ''' Item602 is the last member, integer 5.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("602")>
        Item602
    End Enum

    ''' <summary>
    ''' These members have no XmlEnumAttribute, so XmlSerializer writes and reads each member name
    ''' itself, matched exactly and case-sensitively. Renaming a member changes the XML it produces
    ''' and the text it accepts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportEquipmentCategoryCode:D22A")>
    Public Enum TransportEquipmentCategoryCodeContentType
        ''' <summary>
        ''' AA is integer 0, so an unassigned field of this type writes "AA".
        ''' </summary>
        AA
        AB
        AD
        AE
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
        AT
        BB
        BL
        ''' <summary>
        ''' The members run in alphabetical order of their code text from AA to UL. Comparing two
        ''' values by integer therefore gives the same order as comparing their codes, as long as
        ''' new members are inserted in alphabetical position.
        ''' </summary>
        BPN
        BPO
        BPP
        BPQ
        BPR
        BPS
        BPT
        BPU
        BPV
        BPW
        BPX
        BPY
        BPZ
        BR
        BX
        CH
        CN
        DPA
        DPB
        DPC
        DPD
        DPE
        DPF
        DPG
        DPH
        DPI
        DPJ
        DPK
        DPL
        DPM
        DPN
        DPO
        EFP
        EFQ
        EFR
        EFS
        EFT
        EFU
        EFV
        EFW
        EFX
        EFY
        EFZ
        EGA
        EGB
        EGC
        EGD
        EGE
        EGF
        EGG
        EGH
        EGI
        EYP
        FPN
        FPR
        IL
        LAR
        LU
        MPA
        PA
        PBP
        PFP
        PL
        PPA
        PST
        RF
        RG
        RGF
        RO
        RR
        SPP
        STR
        SW
        TE
        TP
        TS
        TSU
        ''' <summary>
        ''' UL is the last member, integer 95. Lowercase "ul" or any text not spelled exactly as a
        ''' member name fails deserialization.
        ''' </summary>
        UL
    End Enum

    ''' <summary>
    ''' The codes in this list are digits. A Visual Basic identifier cannot start with a digit, so
    ''' each member name carries an Item prefix and XmlEnumAttribute supplies the bare number as the
    ''' XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportEquipmentFullnessCode:D22A")>
    Public Enum TransportEquipmentFullnessCodeContentType

        ''' <summary>
        ''' The codes 1 to 13 are contiguous here, so the integer is the code minus one: Item1 is 0
        ''' and Item13 is 12. That relation holds only for this list.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3

        <System.Xml.Serialization.XmlEnumAttribute("4")>
        Item4

        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6

        <System.Xml.Serialization.XmlEnumAttribute("7")>
        Item7

        <System.Xml.Serialization.XmlEnumAttribute("8")>
        Item8

        <System.Xml.Serialization.XmlEnumAttribute("9")>
        Item9

        ''' <summary>
        ''' Item10 writes "10". Matching is on the whole string, so text such as "010" matches no
        ''' member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13
    End Enum

    ''' <summary>
    ''' The four-digit codes come in separate blocks, so the integer has no arithmetic relation to
    ''' the code. For example, Item1511 is integer 6, though 1511 minus 1501 is 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportMeansTypeCode:2007")>
    Public Enum TransportMeansTypeCodeContentType

        ''' <summary>
        ''' Item1501 is integer 0 and is what an unassigned field of this type writes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1501")>
        Item1501

        <System.Xml.Serialization.XmlEnumAttribute("1502")>
        Item1502

        <System.Xml.Serialization.XmlEnumAttribute("1503")>
        Item1503

        <System.Xml.Serialization.XmlEnumAttribute("1504")>
        Item1504

        <System.Xml.Serialization.XmlEnumAttribute("1505")>
        Item1505

        <System.Xml.Serialization.XmlEnumAttribute("1506")>
        Item1506

        <System.Xml.Serialization.XmlEnumAttribute("1511")>
        Item1511

        <System.Xml.Serialization.XmlEnumAttribute("1512")>
        Item1512

        <System.Xml.Serialization.XmlEnumAttribute("1513")>
        Item1513

        <System.Xml.Serialization.XmlEnumAttribute("1514")>
        Item1514

        <System.Xml.Serialization.XmlEnumAttribute("1515")>
        Item1515

        <System.Xml.Serialization.XmlEnumAttribute("1516")>
        Item1516

        <System.Xml.Serialization.XmlEnumAttribute("1517")>
        Item1517

        <System.Xml.Serialization.XmlEnumAttribute("1518")>
        Item1518

        <System.Xml.Serialization.XmlEnumAttribute("1519")>
        Item1519

        <System.Xml.Serialization.XmlEnumAttribute("1521")>
        Item1521

        <System.Xml.Serialization.XmlEnumAttribute("1522")>
        Item1522

        <System.Xml.Serialization.XmlEnumAttribute("1523")>
        Item1523

        <System.Xml.Serialization.XmlEnumAttribute("1524")>
        Item1524

        <System.Xml.Serialization.XmlEnumAttribute("1525")>
        Item1525

        <System.Xml.Serialization.XmlEnumAttribute("1531")>
        Item1531

        <System.Xml.Serialization.XmlEnumAttribute("1532")>
        Item1532

        <System.Xml.Serialization.XmlEnumAttribute("1533")>
        Item1533

        <System.Xml.Serialization.XmlEnumAttribute("1534")>
        Item1534

        <System.Xml.Serialization.XmlEnumAttribute("1541")>
        Item1541

        <System.Xml.Serialization.XmlEnumAttribute("1542")>
        Item1542

        <System.Xml.Serialization.XmlEnumAttribute("1543")>
        Item1543

        <System.Xml.Serialization.XmlEnumAttribute("1551")>
        Item1551

        <System.Xml.Serialization.XmlEnumAttribute("1552")>
        Item1552

        <System.Xml.Serialization.XmlEnumAttribute("1553")>
        Item1553

        <System.Xml.Serialization.XmlEnumAttribute("1591")>
        Item1591

        <System.Xml.Serialization.XmlEnumAttribute("1592")>
        Item1592

        <System.Xml.Serialization.XmlEnumAttribute("1593")>
        Item1593

        <System.Xml.Serialization.XmlEnumAttribute("1594")>
        Item1594

        <System.Xml.Serialization.XmlEnumAttribute("1601")>
        Item1601

        <System.Xml.Serialization.XmlEnumAttribute("1602")>
        Item1602

        <System.Xml.Serialization.XmlEnumAttribute("1603")>
        Item1603

        <System.Xml.Serialization.XmlEnumAttribute("1604")>
        Item1604

        <System.Xml.Serialization.XmlEnumAttribute("1605")>
        Item1605

        <System.Xml.Serialization.XmlEnumAttribute("1606")>
        Item1606

        <System.Xml.Serialization.XmlEnumAttribute("1607")>
        Item1607

        <System.Xml.Serialization.XmlEnumAttribute("1711")>
        Item1711

        <System.Xml.Serialization.XmlEnumAttribute("1712")>
        Item1712

        <System.Xml.Serialization.XmlEnumAttribute("1721")>
        Item1721

        ''' <summary>
        ''' No member maps to "1722", so that text fails deserialization. Item1723 follows Item1721
        ''' directly and is integer 44.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1723")>
        Item1723

        <System.Xml.Serialization.XmlEnumAttribute("1724")>
        Item1724

        <System.Xml.Serialization.XmlEnumAttribute("1725")>
        Item1725

        <System.Xml.Serialization.XmlEnumAttribute("1726")>
        Item1726

        <System.Xml.Serialization.XmlEnumAttribute("1727")>
        Item1727

        <System.Xml.Serialization.XmlEnumAttribute("1728")>
        Item1728

        <System.Xml.Serialization.XmlEnumAttribute("1729")>
        Item1729

        <System.Xml.Serialization.XmlEnumAttribute("1751")>
        Item1751

        <System.Xml.Serialization.XmlEnumAttribute("1752")>
        Item1752

        <System.Xml.Serialization.XmlEnumAttribute("1753")>
        Item1753

        <System.Xml.Serialization.XmlEnumAttribute("1761")>
        Item1761

        <System.Xml.Serialization.XmlEnumAttribute("1762")>
        Item1762

        <System.Xml.Serialization.XmlEnumAttribute("1763")>
        Item1763

        <System.Xml.Serialization.XmlEnumAttribute("1764")>
        Item1764

        <System.Xml.Serialization.XmlEnumAttribute("1765")>
        Item1765

        <System.Xml.Serialization.XmlEnumAttribute("1766")>
        Item1766

        <System.Xml.Serialization.XmlEnumAttribute("1781")>
        Item1781

        <System.Xml.Serialization.XmlEnumAttribute("1782")>
        Item1782

        <System.Xml.Serialization.XmlEnumAttribute("2201")>
        Item2201

        <System.Xml.Serialization.XmlEnumAttribute("2202")>
        Item2202

        <System.Xml.Serialization.XmlEnumAttribute("2203")>
        Item2203

        <System.Xml.Serialization.XmlEnumAttribute("2301")>
        Item2301

        <System.Xml.Serialization.XmlEnumAttribute("2302")>
        Item2302

        <System.Xml.Serialization.XmlEnumAttribute("2303")>
        Item2303

        <System.Xml.Serialization.XmlEnumAttribute("2304")>
        Item2304

        <System.Xml.Serialization.XmlEnumAttribute("2305")>
        Item2305

        ''' <summary>
        ''' Item3100 is integer 70. The codes from 3100 to 3138 are contiguous, so within that run
        ''' the integer rises by one with each code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("3100")>
        Item3100

        <System.Xml.Serialization.XmlEnumAttribute("3101")>
        Item3101

        <System.Xml.Serialization.XmlEnumAttribute("3102")>
        Item3102

        <System.Xml.Serialization.XmlEnumAttribute("3103")>
        Item3103

        <System.Xml.Serialization.XmlEnumAttribute("3104")>
        Item3104

        <System.Xml.Serialization.XmlEnumAttribute("3105")>
        Item3105

        <System.Xml.Serialization.XmlEnumAttribute("3106")>
        Item3106

        <System.Xml.Serialization.XmlEnumAttribute("3107")>
        Item3107

        <System.Xml.Serialization.XmlEnumAttribute("3108")>
        Item3108

        <System.Xml.Serialization.XmlEnumAttribute("3109")>
        Item3109

        <System.Xml.Serialization.XmlEnumAttribute("3110")>
        Item3110

        <System.Xml.Serialization.XmlEnumAttribute("3111")>
        Item3111

        <System.Xml.Serialization.XmlEnumAttribute("3112")>
        Item3112

        <System.Xml.Serialization.XmlEnumAttribute("3113")>
        Item3113

        <System.Xml.Serialization.XmlEnumAttribute("3114")>
        Item3114

        <System.Xml.Serialization.XmlEnumAttribute("3115")>
        Item3115

        <System.Xml.Serialization.XmlEnumAttribute("3116")>
        Item3116

        <System.Xml.Serialization.XmlEnumAttribute("3117")>
        Item3117

        <System.Xml.Serialization.XmlEnumAttribute("3118")>
        Item3118

        <System.Xml.Serialization.XmlEnumAttribute("3119")>
        Item3119

        <System.Xml.Serialization.XmlEnumAttribute("3120")>
        Item3120

        <System.Xml.Serialization.XmlEnumAttribute("3121")>
        Item3121

        <System.Xml.Serialization.XmlEnumAttribute("3122")>
        Item3122

        <System.Xml.Serialization.XmlEnumAttribute("3123")>
        Item3123

        <System.Xml.Serialization.XmlEnumAttribute("3124")>
        Item3124

        <System.Xml.Serialization.XmlEnumAttribute("3125")>
        Item3125

        <System.Xml.Serialization.XmlEnumAttribute("3126")>
        Item3126

        <System.Xml.Serialization.XmlEnumAttribute("3127")>
        Item3127

        <System.Xml.Serialization.XmlEnumAttribute("3128")>
        Item3128

        <System.Xml.Serialization.XmlEnumAttribute("3129")>
        Item3129

        <System.Xml.Serialization.XmlEnumAttribute("3130")>
        Item3130

        <System.Xml.Serialization.XmlEnumAttribute("3131")>
        Item3131

        <System.Xml.Serialization.XmlEnumAttribute("3132")>
        Item3132

        <System.Xml.Serialization.XmlEnumAttribute("3133")>
        Item3133

        <System.Xml.Serialization.XmlEnumAttribute("3134")>
        Item3134

        <System.Xml.Serialization.XmlEnumAttribute("3135")>
        Item3135

        <System.Xml.Serialization.XmlEnumAttribute("3136")>
        Item3136

        <System.Xml.Serialization.XmlEnumAttribute("3137")>
        Item3137

        <System.Xml.Serialization.XmlEnumAttribute("3138")>
        Item3138

        <System.Xml.Serialization.XmlEnumAttribute("3201")>
        Item3201

        <System.Xml.Serialization.XmlEnumAttribute("3301")>
        Item3301

        <System.Xml.Serialization.XmlEnumAttribute("3302")>
        Item3302

        <System.Xml.Serialization.XmlEnumAttribute("3303")>
        Item3303

        <System.Xml.Serialization.XmlEnumAttribute("3304")>
        Item3304

        ''' <summary>
        ''' Item4000 is integer 114, which shows how far the positions drift from the code values in
        ''' this list.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("4000")>
        Item4000

        <System.Xml.Serialization.XmlEnumAttribute("5000")>
        Item5000

        <System.Xml.Serialization.XmlEnumAttribute("8021")>
        Item8021

        <System.Xml.Serialization.XmlEnumAttribute("8022")>
        Item8022

        <System.Xml.Serialization.XmlEnumAttribute("8023")>
        Item8023

        <System.Xml.Serialization.XmlEnumAttribute("8161")>
        Item8161

        <System.Xml.Serialization.XmlEnumAttribute("8162")>
        Item8162

        <System.Xml.Serialization.XmlEnumAttribute("8163")>
        Item8163

        <System.Xml.Serialization.XmlEnumAttribute("8441")>
        Item8441

        <System.Xml.Serialization.XmlEnumAttribute("8442")>
        Item8442

        <System.Xml.Serialization.XmlEnumAttribute("8443")>
        Item8443

        <System.Xml.Serialization.XmlEnumAttribute("8444")>
        Item8444

        <System.Xml.Serialization.XmlEnumAttribute("8445")>
        Item8445

        <System.Xml.Serialization.XmlEnumAttribute("8446")>
        Item8446

        <System.Xml.Serialization.XmlEnumAttribute("8447")>
        Item8447

        <System.Xml.Serialization.XmlEnumAttribute("8448")>
        Item8448

        <System.Xml.Serialization.XmlEnumAttribute("8451")>
        Item8451

        <System.Xml.Serialization.XmlEnumAttribute("8452")>
        Item8452

        <System.Xml.Serialization.XmlEnumAttribute("8453")>
        Item8453

        ''' <summary>
        ''' Item8454 is the last member, integer 133. Appending new codes after it keeps every
        ''' existing integer unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("8454")>
        Item8454
    End Enum

    ''' <summary>
    ''' The codes 0 to 9 start at zero with no gaps, so in this list alone the integer equals the
    ''' code for every member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportModeCode:2")>
    Public Enum TransportModeCodeContentType

        <System.Xml.Serialization.XmlEnumAttribute("0")>
        Item0

        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3

        <System.Xml.Serialization.XmlEnumAttribute("4")>
        Item4

        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6

        <System.Xml.Serialization.XmlEnumAttribute("7")>
        Item7

        <System.Xml.Serialization.XmlEnumAttribute("8")>
        Item8

        ''' <summary>
        ''' Item9 is integer 9. An integer cast round-trips correctly here only because the list
        ''' starts at 0 and has no gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("9")>
        Item9
    End Enum

    ''' <summary>
    ''' The codes skip 7 to 9 and 14. The integer equals the code minus one only for Item1 to Item6:
    ''' Item10 is 6 and Item15 is 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportMovementStageCode:D22A")>
    Public Enum TransportMovementStageCodeContentType

        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3

        <System.Xml.Serialization.XmlEnumAttribute("4")>
        Item4

        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6

        ''' <summary>
        ''' Item10 is integer 6, and the text "7" matches no member of this list.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        ''' <summary>
        ''' "14" has no member, so Item15 follows Item13 directly, at integer 10.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("15")>
        Item15

        <System.Xml.Serialization.XmlEnumAttribute("16")>
        Item16

        <System.Xml.Serialization.XmlEnumAttribute("17")>
        Item17

        <System.Xml.Serialization.XmlEnumAttribute("18")>
        Item18

        <System.Xml.Serialization.XmlEnumAttribute("19")>
        Item19

        <System.Xml.Serialization.XmlEnumAttribute("20")>
        Item20

        <System.Xml.Serialization.XmlEnumAttribute("21")>
        Item21

        <System.Xml.Serialization.XmlEnumAttribute("22")>
        Item22

        <System.Xml.Serialization.XmlEnumAttribute("23")>
        Item23

        <System.Xml.Serialization.XmlEnumAttribute("24")>
        Item24

        <System.Xml.Serialization.XmlEnumAttribute("25")>
        Item25

        <System.Xml.Serialization.XmlEnumAttribute("26")>
        Item26

        <System.Xml.Serialization.XmlEnumAttribute("27")>
        Item27

        <System.Xml.Serialization.XmlEnumAttribute("28")>
        Item28

        <System.Xml.Serialization.XmlEnumAttribute("29")>
        Item29

        <System.Xml.Serialization.XmlEnumAttribute("30")>
        Item30

        <System.Xml.Serialization.XmlEnumAttribute("31")>
        Item31

        <System.Xml.Serialization.XmlEnumAttribute("32")>
        Item32

        <System.Xml.Serialization.XmlEnumAttribute("33")>
        Item33

        ''' <summary>
        ''' Item34 is the last member, integer 29.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34
    End Enum

    ''' <summary>
    ''' The single-letter codes serialize as the member names. A is integer 0 and so is the value of
    ''' an unassigned field. P is 3, even though the letters between C and P are absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportPaymentArrangementCode:D22A")>
    Public Enum TransportPaymentArrangementCodeContentType
        A
        B
        C
        ''' <summary>
        ''' Matching is case-sensitive, so "p" or a missing letter such as "D" fails
        ''' deserialization.
        ''' </summary>
        P
    End Enum

    ''' <summary>
    ''' The codes 29 to 34 are contiguous and are followed by 66. Item29 is 0, Item34 is 5 and
    ''' Item66 is 6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:StatusDescriptionCode_AccountingDebitCredit:D22A")>
    Public Enum StatusDescriptionCodeAccountingDebitCreditContentType

        <System.Xml.Serialization.XmlEnumAttribute("29")>
        Item29

        <System.Xml.Serialization.XmlEnumAttribute("30")>
        Item30

        <System.Xml.Serialization.XmlEnumAttribute("31")>
        Item31

        <System.Xml.Serialization.XmlEnumAttribute("32")>
        Item32

        <System.Xml.Serialization.XmlEnumAttribute("33")>
        Item33

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        ''' <summary>
        ''' Item66 is integer 6, so no offset or formula links the integers to the codes across this
        ''' whole list.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66
    End Enum

    ''' <summary>
    ''' Each agency-identifier enum from here to the end has exactly one member, Item6, which writes
    ''' "6". Being the zero value, it is also what an unassigned field holds, so such a field always
    ''' writes "6", and reading any other text fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum StatusCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' This has the same one-member shape as the enum above but is a distinct type. With Option
    ''' Strict On, values of one agency enum cannot be assigned to another without an explicit
    ''' conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TimeReferenceCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportEquipmentCategoryCodeListAgencyIDContentType

        ''' <summary>
        ''' All of these agency enums share the QualifiedDataType namespace and differ only in type
        ''' name. Renaming one changes its XML type name.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportEquipmentFullnessCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportMeansTypeCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportModeCodeListAgencyIDContentType

        ''' <summary>
        ''' Item6 is integer 0 here, as in every agency enum, so CInt on its value gives 0 and never
        ''' the "6" written to XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportMovementStageCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportServicePaymentArrangementCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' Any second agency value would have to be appended after Item6. Placing it first would make
    ''' it the zero value and change what unassigned fields write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TaxCategoryCodeListAgencyIDContentType

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TaxTypeCodeListAgencyIDContentType

        ''' <summary>
        ''' Item6 is the only text accepted for this type on input, and the only text written on
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

End Namespace
