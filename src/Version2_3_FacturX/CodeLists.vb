' Declares the code-list enumerations that XmlSerializer uses to turn fixed code strings in the
' XML into typed values and back again. Each enum has an XmlTypeAttribute giving the XML namespace
' of its code list. Each member is tied to exactly one literal code. Numeric codes cannot be
' Visual Basic identifiers, so they are spelled ItemN and carry an XmlEnumAttribute; letter codes
' have no attribute and use the member name itself. Alongside the code lists sit several
' single-member agency-ID enums whose only accepted text is "6". The enums hold no state and need
' no call order, and their integer values come from declaration order, not from the codes they
' stand for.
Namespace Version2_3_FacturX

    ''' <summary>
    ''' A list of valid types of codes for identifying accounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:EDIFICAS-EU:AccountingAccountType:D11A")>
    Public Enum AccountingAccountTypeContentType

        ''' <summary>
        ''' XmlSerializer writes and reads this member as the text "1", and text matching no member
        ''' makes deserialization fail with an exception. No member has an explicit value, so the
        ''' integers count up from 0 in declaration order: Item1 is 0 and Item7 is 6. Code that
        ''' casts a code number to this type therefore gets the wrong member; for example, CType(3,
        ''' AccountingAccountTypeContentType) yields Item4, not Item3.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        ''' <summary>
        ''' Integer value 1, XML text "2". Inserting a member above this one would shift every later
        ''' integer while leaving the XML text unchanged. That only matters to code that stores or
        ''' compares the integers.
        ''' </summary>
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
        ''' Last member, with integer value 6 and XML text "7". Parsing goes by the attribute
        ''' string, not by the member name, so the two must be kept in step by hand.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("7")>
        Item7
    End Enum


    ''' <summary>
    ''' Same shape as AccountingAccountTypeContentType but with six codes: "1" to "6" map to Item1
    ''' to Item6, with integer values 0 to 5. The distinct XmlTypeAttribute namespace keeps the two
    ''' enums apart as XML types even though their member names overlap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:EDIFICAS-EU:AccountingAmountType:D11A")>
    Public Enum AccountingAmountTypeContentType

        ''' <summary>
        ''' Item1 is the first member, so it is the default value of this type. A variable of this
        ''' type that is never assigned holds Item1 and would serialize as "1".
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

        ''' <summary>
        ''' Item6 here has integer value 5, while Item6 in the agency-ID enums below has integer
        ''' value 0. Members with the same name in different enums are unrelated values.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AccountingDebitCreditStatusCodeListAgencyIDContentType

        ''' <summary>
        ''' As the sole member, Item6 is also the default value 0 of this type. A field of this type
        ''' that is never assigned already holds Item6 and serializes as "6". Any text other than
        ''' "6" cannot be deserialized into it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AccountingDocumentCodeListAgencyIDContentType

        ''' <summary>
        ''' Same single-code shape and same XML namespace as the agency enum above. The two are
        ''' still separate CLR types, so a value of one cannot be assigned to a field of the other
        ''' without a conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

End Namespace

Namespace Version2_3_3_FacturX

    ''' <summary>
    ''' Contains status codes that indicate whether a line item is a debit or credit item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:StatusDescriptionCode_AccountingDebitCredit:D22A")>
    Public Enum StatusDescriptionCodeAccountingDebitCreditContentType

        ''' <summary>
        ''' Codes here start at 29 and jump from 34 to 66, but the integers run 0 to 6 by position,
        ''' so Item29 is 0. The XML text, not the integer, is what gets read or written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("29")>
        Item29

        <System.Xml.Serialization.XmlEnumAttribute("30")>
        Item30

        <System.Xml.Serialization.XmlEnumAttribute("31")>
        Item31

        ''' <summary>
        ''' Item32 has integer value 3. Only the attribute text "32" links it to the code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("32")>
        Item32

        <System.Xml.Serialization.XmlEnumAttribute("33")>
        Item33

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        ''' <summary>
        ''' Item66 has integer value 6. The gap in the code numbers between 34 and 66 leaves no gap
        ''' in the integers.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum StatusCodeListAgencyIDContentType

        ''' <summary>
        ''' Single accepted text "6", and Item6 is the type's default value 0. The attribute string
        ''' is the only part the serializer compares against the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TaxTypeCodeListAgencyIDContentType

        ''' <summary>
        ''' Another single-member agency enum in the shared QualifiedDataType namespace. Its
        ''' behaviour matches the others: only "6" parses, and an unassigned value is Item6.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TaxCategoryCodeListAgencyIDContentType

        ''' <summary>
        ''' Only "6" is accepted. Because Item6 is the only member, every valid value of this type
        ''' is the same value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid codes for identifying time-related formats pertaining to either a duration, a time point, or a local time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TimePointFormatCode:D21B")>
    Public Enum TimePointFormatCodeContentType

        ''' <summary>
        ''' Six codes, from XML text "102" to "602", with integer values 0 to 5. The code 209 also
        ''' appears in TimeOnlyFormatCodeContentType, but the two members are unrelated: here
        ''' Item209 is 3, there it is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102

        <System.Xml.Serialization.XmlEnumAttribute("203")>
        Item203

        <System.Xml.Serialization.XmlEnumAttribute("205")>
        Item205

        ''' <summary>
        ''' Item209 has integer value 3 in this enum. Converting between this type and
        ''' TimeOnlyFormatCodeContentType must go through the XML text or member name, never the
        ''' integer.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("209")>
        Item209

        <System.Xml.Serialization.XmlEnumAttribute("502")>
        Item502

        ''' <summary>
        ''' Last member, with integer value 5 and XML text "602".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("602")>
        Item602
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TimeReferenceCodeListAgencyIDContentType

        ''' <summary>
        ''' Single-member agency enum: only "6" is accepted, and the default value already equals
        ''' Item6.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid time only format codes pertaining to either a duration, a time point, or a local time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TimeOnlyFormatCode:D21B")>
    Public Enum TimeOnlyFormatCodeContentType

        ''' <summary>
        ''' Item209 is the first member here, so its integer value is 0 and it is this type's
        ''' default value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("209")>
        Item209

        <System.Xml.Serialization.XmlEnumAttribute("401")>
        Item401

        ''' <summary>
        ''' Item402 has integer value 2. The codes jump from 209 to 401, and the integers still run
        ''' consecutively.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("402")>
        Item402

        <System.Xml.Serialization.XmlEnumAttribute("404")>
        Item404

        ''' <summary>
        ''' Last member, with integer value 4 and XML text "406".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("406")>
        Item406
    End Enum


    ''' <summary>
    ''' A list of valid codes for transport modes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportModeCode:2")>
    Public Enum TransportModeCodeContentType

        ''' <summary>
        ''' Item0 through Item9 are declared in order with no gaps, so here each member's integer
        ''' happens to equal its code: Item0 is 0 and Item9 is 9. This holds only while the list
        ''' stays contiguous and ordered. Inserting or reordering a code would break it for every
        ''' member after that point.
        ''' </summary>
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

        ''' <summary>
        ''' Item5 has integer value 5, matching its code only because of the contiguous run starting
        ''' at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5

        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6

        <System.Xml.Serialization.XmlEnumAttribute("7")>
        Item7

        <System.Xml.Serialization.XmlEnumAttribute("8")>
        Item8

        ''' <summary>
        ''' Last member, with integer value 9 and XML text "9".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("9")>
        Item9
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportModeCodeListAgencyIDContentType

        ''' <summary>
        ''' Only "6" parses into this agency type, and Item6 is its default value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid codes for movement stage codes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportMovementStageCode:D22A")>
    Public Enum TransportMovementStageCodeContentType

        ''' <summary>
        ''' Codes 1 to 6 take integer values 0 to 5. Codes 7 to 9 and 14 are absent, so from Item10
        ''' onward each integer falls further behind its code, ending at Item34 with value 29.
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

        ''' <summary>
        ''' Item10 has integer value 6, not 10, because it follows six members.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        ''' <summary>
        ''' Item13 has integer value 9.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        ''' <summary>
        ''' Code 14 is not a member, so the text "14" fails to deserialize. Item15 follows Item13
        ''' directly and has integer value 10.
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

        ''' <summary>
        ''' Item24 has integer value 19. From Item15 on, each integer is the code minus 5.
        ''' </summary>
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
        ''' Last member, with integer value 29 and XML text "34".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportMovementStageCodeListAgencyIDContentType

        ''' <summary>
        ''' Only "6" is accepted. An unassigned value of this type is Item6.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid codes for transport payment arrangements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportPaymentArrangementCode:D22A")>
    Public Enum TransportPaymentArrangementCodeContentType

        ''' <summary>
        ''' This member has no XmlEnumAttribute, so XmlSerializer uses the member name as the XML
        ''' text: A is read and written as "A". The match is against the exact string, so "a" does
        ''' not parse. Renaming a member changes the XML it produces. A is 0 and is also this type's
        ''' default value.
        ''' </summary>
        A

        ''' <summary>
        ''' Written and read as "B", integer value 1.
        ''' </summary>
        B

        ''' <summary>
        ''' Written and read as "C", integer value 2.
        ''' </summary>
        C

        ''' <summary>
        ''' Written and read as "P", integer value 3. The letters skip from C to P with no effect on
        ''' the integers.
        ''' </summary>
        P
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportServicePaymentArrangementCodeListAgencyIDContentType

        ''' <summary>
        ''' Only "6" is accepted, and the default value of this type equals Item6.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid codes for transport equipment categories.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportEquipmentCategoryCode:D22A")>
    Public Enum TransportEquipmentCategoryCodeContentType

        ''' <summary>
        ''' Letter codes are valid identifiers, so no member of this enum has an XmlEnumAttribute
        ''' and each name is its XML text. AA comes first, so it is 0 and the type's default value.
        ''' The list has 96 members, ending with UL at 95.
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
        ''' Two- and three-letter codes are mixed in one list. Each is matched as a whole string, so
        ''' text such as "BP" alone matches no member. BPN has integer value 18.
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

        ''' <summary>
        ''' DPA has integer value 35. The DPA to DPO run holds integers 35 to 49.
        ''' </summary>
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

        ''' <summary>
        ''' EFP has integer value 50. The EFP to EGI run holds integers 50 to 69.
        ''' </summary>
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

        ''' <summary>
        ''' IL has integer value 73.
        ''' </summary>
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

        ''' <summary>
        ''' RR has integer value 87.
        ''' </summary>
        RR

        SPP

        STR

        SW

        TE

        TP

        TS

        TSU

        ''' <summary>
        ''' Last member, UL, with integer value 95.
        ''' </summary>
        UL
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportEquipmentCategoryCodeListAgencyIDContentType

        ''' <summary>
        ''' Single accepted text "6"; Item6 is the default value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid codes for describing the fullness level of transport equipment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportEquipmentFullnessCode:D22A")>
    Public Enum TransportEquipmentFullnessCodeContentType

        ''' <summary>
        ''' Codes "1" to "13" map to Item1 to Item13 with integer values 0 to 12, so each integer is
        ''' one less than its code.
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

        ''' <summary>
        ''' Item9 has integer value 8.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("9")>
        Item9

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        ''' <summary>
        ''' Last member, with integer value 12 and XML text "13".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportEquipmentFullnessCodeListAgencyIDContentType

        ''' <summary>
        ''' Only "6" parses into this agency type.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum


    ''' <summary>
    ''' A list of valid codes for transport means types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:TransportMeansTypeCode:2007")>
    Public Enum TransportMeansTypeCodeContentType

        ''' <summary>
        ''' The list holds four-digit codes from "1501" to "8454" in ascending order with many gaps,
        ''' 134 members in all. The integers run 0 to 133 by position, so Item1501 is 0 and Item8454
        ''' is 133. Because the list is sorted, comparing integers preserves code order, but no
        ''' integer equals its code.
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

        ''' <summary>
        ''' Item1551 has integer value 27.
        ''' </summary>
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

        ''' <summary>
        ''' Item2201 has integer value 62.
        ''' </summary>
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
        ''' Item3100 has integer value 70. From here to Item3138 the codes are contiguous, so
        ''' Item3138 has value 108.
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
        ''' Item4000 has integer value 114 and is followed directly by Item5000 at 115.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("4000")>
        Item4000

        <System.Xml.Serialization.XmlEnumAttribute("5000")>
        Item5000

        ''' <summary>
        ''' Item8021 has integer value 116.
        ''' </summary>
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

        ''' <summary>
        ''' Item8441 has integer value 122.
        ''' </summary>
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
        ''' Last member, with integer value 133 and XML text "8454".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("8454")>
        Item8454
    End Enum


    ''' <summary>
    ''' Identifies a designated agency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum TransportMeansTypeCodeListAgencyIDContentType

        ''' <summary>
        ''' Only "6" is accepted, and an unassigned value of this type already equals Item6.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

End Namespace
