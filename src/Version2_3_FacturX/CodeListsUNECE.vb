Namespace Version2_3_FacturX

    ''' <summary>
    ''' Numeric codes cannot be VB identifiers, so each member gets an ItemN name and
    ''' XmlEnumAttribute carries the real text; the serializer writes and matches only that text.
    ''' The list runs from "1" to "99" without gaps, so each member's integer value is its code
    ''' minus one: Item1 is 0, Item50 is 49 and Item99 is 98. Code that needs the code number must
    ''' take it from the XML text or the member name, not from CInt, which is off by one here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:ActionCode:D22A")>
    Public Enum ActionCodeContentType
        ''' <summary>
        ''' Item1 is member 0 and therefore the value of any field of this type that was never
        ''' assigned, so an omitted assignment serializes as "1" rather than leaving the value out.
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
        ''' Text comparison on read is exact: "09" or "9.0" does not match Item9's "9" and makes
        ''' Deserialize throw.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("9")>
        Item9

        ''' <summary>
        ''' Item10 starts the two-digit codes, at integer 9; the text has no leading zero.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        <System.Xml.Serialization.XmlEnumAttribute("77")>
        Item77

        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79

        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80

        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81

        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82

        <System.Xml.Serialization.XmlEnumAttribute("83")>
        Item83

        <System.Xml.Serialization.XmlEnumAttribute("84")>
        Item84

        <System.Xml.Serialization.XmlEnumAttribute("85")>
        Item85

        <System.Xml.Serialization.XmlEnumAttribute("86")>
        Item86

        <System.Xml.Serialization.XmlEnumAttribute("87")>
        Item87

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("89")>
        Item89

        <System.Xml.Serialization.XmlEnumAttribute("90")>
        Item90

        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91

        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92

        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93

        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96

        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97

        <System.Xml.Serialization.XmlEnumAttribute("98")>
        Item98

        ''' <summary>
        ''' No member has text above "99", so reading "100" throws. In the other direction,
        ''' Serialize throws when a field holds an integer cast to this type that names no member,
        ''' such as CType(99, ActionCodeContentType), because the integers stop at 98.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("99")>
        Item99
    End Enum

    ''' <summary>
    ''' Three contiguous members, "1" to "3", with integer values 0 to 2. Any other text, including
    ''' "0" or "4", has no member and makes reading fail; an unset field writes "1".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AddressType:D22A")>
    Public Enum AddressTypeContentType
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3
    End Enum

    ''' <summary>
    ''' Nineteen members whose codes have gaps: 41, 42, 60, 62 to 68, 70, 71, 88, 95, 100 and 102 to
    ''' 105. Integer values follow declaration order, not the code, so they run from 0 to 18: Item41
    ''' is 0, Item60 is 2, Item88 is 12 and Item105 is 18. Any code in a gap, for example "43" or
    ''' "101", is rejected on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AllowanceChargeIdentificationCode:D22A")>
    Public Enum AllowanceChargeIdentificationCodeContentType
        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        ''' <summary>
        ''' Item70 follows Item68 directly, so "69" has no member; Item70's integer value is 10.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        ''' <summary>
        ''' Item100 is the first three-digit code and has integer value 14; "0100" does not match
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("100")>
        Item100

        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102

        <System.Xml.Serialization.XmlEnumAttribute("103")>
        Item103

        <System.Xml.Serialization.XmlEnumAttribute("104")>
        Item104

        <System.Xml.Serialization.XmlEnumAttribute("105")>
        Item105
    End Enum

    ''' <summary>
    ''' The list has two blocks. The first holds 161 letter or letter-digit codes written by name,
    ''' ending with ZZZ. The second holds the same nineteen numeric codes, with the same ItemN names
    ''' and XmlEnumAttribute texts, as AllowanceChargeIdentificationCodeContentType. Together that
    ''' is 180 members with integer values 0 to 179, so a reason field can carry either kind of code
    ''' in the same text slot. AA is member 0 and is what an unassigned field writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AllowanceChargeReasonCode:D22A")>
    Public Enum AllowanceChargeReasonCodeContentType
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
        ''' IF and IS are VB keywords, so they are bracketed; the names, and the XML text, are "IF"
        ''' and "IS" without brackets.
        ''' </summary>
        [IF]

        IR

        [IS]

        KO

        ''' <summary>
        ''' L1, V1 and V2 mix letters and digits, but they begin with a letter, so they are valid
        ''' identifiers and are written by name with no XmlEnumAttribute.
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
        ''' ZZZ closes the letter block at integer value 160. Because it sits between the letter
        ''' codes and the numeric ones, adding a letter code after it would shift every numeric
        ''' member's integer by one while leaving their XML text unchanged.
        ''' </summary>
        ZZZ

        ''' <summary>
        ''' This Item41 has integer value 161, while
        ''' AllowanceChargeIdentificationCodeContentType.Item41 has 0, although both write "41". A
        ''' cast between the two enums converts by integer: casting the identification Item41 to
        ''' this type yields AA, and casting this Item41 to that type yields 161, which names no
        ''' member there and is rejected by Serialize. Convert through the text or the member name
        ''' instead.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("100")>
        Item100

        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102

        <System.Xml.Serialization.XmlEnumAttribute("103")>
        Item103

        <System.Xml.Serialization.XmlEnumAttribute("104")>
        Item104

        ''' <summary>
        ''' Item105 is the last member, at integer value 179.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("105")>
        Item105
    End Enum

    ''' <summary>
    ''' Nine contiguous codes, "1" to "9", with integer values 0 to 8. "0" and "10" are rejected on
    ''' read, and an unset field writes "1".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:AutomaticDataCaptureMethodCode:D22A")>
    Public Enum AutomaticDataCaptureMethodCodeContentType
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
    End Enum

    ''' <summary>
    ''' This enum is the type of CargoOperationalCategoryCodeType.Value, which XmlTextAttribute
    ''' writes as the element's text. A new CargoOperationalCategoryCodeType therefore carries Item1
    ''' (integer 0) and writes "1" as its text until Value is set. Only "1" to "5" exist, so reading
    ''' "6" or an empty element fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CargoOperationalCategoryCode:D22A")>
    Public Enum CargoOperationalCategoryCodeContentType
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3

        <System.Xml.Serialization.XmlEnumAttribute("4")>
        Item4

        ''' <summary>
        ''' Item5 ends the list at integer 4; casting 5 to this type gives no member, and Serialize
        ''' throws on it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5
    End Enum

    ''' <summary>
    ''' The codes start at "0", so here, unlike the numeric lists that start at "1", each member's
    ''' integer value equals its code: Item0 is 0 and Item9 is 9. That equality holds only because
    ''' declaration order starts at zero with no gaps. Inserting or removing a member breaks it, so
    ''' code should still convert through the text rather than rely on CInt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CargoTypeCode:1996Rev2Final")>
    Public Enum CargoTypeCodeContentType
        ''' <summary>
        ''' Item0 is the zero default, so an unset field of this type writes "0", which in the
        ''' output cannot be told apart from a deliberately chosen code.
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
    End Enum

    ''' <summary>
    ''' Codes are two-digit text with a leading zero, so input such as "1" does not match Item01's
    ''' "01" and is rejected. This enum is the Value type of CargoCommodityCategoryCodeType, written
    ''' as element text, so a new instance of that class writes "01" until Value is set. There are
    ''' 96 members: "01" to "76" and "78" to "97".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CommodityIdentificationCode:D22A")>
    Public Enum CommodityIdentificationCodeContentType
        ''' <summary>
        ''' Item01 is integer 0. Up to Item76 (75), each ItemNN has integer NN minus one; after
        ''' that, the absent 77 shifts the rest down by one more.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("01")>
        Item01

        <System.Xml.Serialization.XmlEnumAttribute("02")>
        Item02

        <System.Xml.Serialization.XmlEnumAttribute("03")>
        Item03

        <System.Xml.Serialization.XmlEnumAttribute("04")>
        Item04

        <System.Xml.Serialization.XmlEnumAttribute("05")>
        Item05

        <System.Xml.Serialization.XmlEnumAttribute("06")>
        Item06

        <System.Xml.Serialization.XmlEnumAttribute("07")>
        Item07

        <System.Xml.Serialization.XmlEnumAttribute("08")>
        Item08

        <System.Xml.Serialization.XmlEnumAttribute("09")>
        Item09

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        ''' <summary>
        ''' There is no Item77, so "77" is rejected and the integers from here on are the code minus
        ''' two: Item78 is 76, Item90 is 88 and Item97 is 95.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79

        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80

        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81

        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82

        <System.Xml.Serialization.XmlEnumAttribute("83")>
        Item83

        <System.Xml.Serialization.XmlEnumAttribute("84")>
        Item84

        <System.Xml.Serialization.XmlEnumAttribute("85")>
        Item85

        <System.Xml.Serialization.XmlEnumAttribute("86")>
        Item86

        <System.Xml.Serialization.XmlEnumAttribute("87")>
        Item87

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("89")>
        Item89

        <System.Xml.Serialization.XmlEnumAttribute("90")>
        Item90

        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91

        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92

        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93

        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96

        ''' <summary>
        ''' Item97 is the last member; "98" and "99" have no member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97
    End Enum

    ''' <summary>
    ''' Forty-four communication-means codes written by name, with AA at integer 0 through XJ at 43.
    ''' Matching is case-sensitive, so "em" does not read as EM. AA is what an unset field writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:CommunicationMeansTypeCode:D22A")>
    Public Enum CommunicationMeansTypeCodeContentType
        AA

        AB

        AC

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

        ''' <summary>
        ''' AS is a VB keyword, hence the brackets; it serializes as "AS".
        ''' </summary>
        [AS]

        AU

        AV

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
    ''' One hundred and nine contact-function codes written by name, with AA at 0 through ZZZ at
    ''' 108. The two-letter codes run alphabetically but with gaps, such as CH to CM and every code
    ''' starting with F, so a member's position cannot be computed from its letters; it comes only
    ''' from declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:ContactFunctionCode:D22A")>
    Public Enum ContactFunctionCodeContentType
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

        ''' <summary>
        ''' [AS] here and [IN] below are bracketed VB keywords; both serialize as the bare letters.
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

        ''' <summary>
        ''' CN follows CG with CH to CM absent, so "CH" is rejected on read; CN's integer is 59.
        ''' </summary>
        CN

        CO

        CP

        CR

        CW

        DE

        DI

        DL

        EB

        EC

        ED

        EX

        ''' <summary>
        ''' GR follows EX, so no code starting with F or GA to GQ has a member; GR's integer is 71.
        ''' </summary>
        GR

        HE

        HG

        HM

        IC

        [IN]

        LB

        LO

        MC

        MD

        MH

        MR

        MS

        NT

        OC

        PA

        PD

        PE

        PM

        QA

        QC

        RD

        RP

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

        WZ

        ''' <summary>
        ''' ZZZ is last, at integer value 108, so it is never the default for an unset field; that
        ''' default is AA.
        ''' </summary>
        ZZZ
    End Enum

    ''' <summary>
    ''' Three codes, "1" to "3", with integers 0 to 2. An unset field writes "1", and reading any
    ''' other text fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DangerousGoodsPackingCode:D22A")>
    Public Enum DangerousGoodsPackingCodeContentType
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3
    End Enum

    ''' <summary>
    ''' Seventeen regulation codes written by name, with ADR at 0 through ZZZ at 16. UI is the only
    ''' two-letter code in the list but needs no special handling, since the serializer matches
    ''' whole strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DangerousGoodsRegulationCode:D22A")>
    Public Enum DangerousGoodsRegulationCodeContentType
        ADR

        ADS

        ADT

        ADU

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

        UI

        ZZZ
    End Enum

    ''' <summary>
    ''' A single member whose text is "102". Because it is also member 0, every field of this type
    ''' holds it unless an integer is forced in by a cast, so writing yields "102" and reading
    ''' anything else, such as "101", throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DateOnlyFormatCode:D21B")>
    Public Enum DateOnlyFormatCodeContentType
        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102
    End Enum

    ''' <summary>
    ''' Two numeric codes, written as "1" and "2" through XmlEnumAttribute, come before twelve
    ''' letter codes written by name. Integer values follow that order: Item1 is 0, Item2 is 1, CFR
    ''' is 2 and FOB is 13.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DeliveryTermsCode:2020")>
    Public Enum DeliveryTermsCodeContentType
        ''' <summary>
        ''' Item1 is the zero default, so an unset delivery-terms field writes "1", not one of the
        ''' letter codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        ''' <summary>
        ''' CFR is the first letter code, at integer 2. CFR is also a member of
        ''' DangerousGoodsRegulationCodeContentType, but the two enums are unrelated types with
        ''' different integers (2 here, 7 there), so a cast between them does not keep the code.
        ''' </summary>
        CFR

        CIF

        CIP

        CPT

        DAP

        DAT

        DDP

        DPU

        EXW

        FAS

        FCA

        FOB
    End Enum

    ''' <summary>
    ''' Thirteen contiguous codes, "1" to "13". Each ItemN has integer N minus one, so Item13 is 12,
    ''' and reading "0" or "14" throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DeliveryTermsFunctionCode:D22A")>
    Public Enum DeliveryTermsFunctionCodeContentType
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
    ''' Fifty-one contiguous codes, "1" to "51", each with integer value code minus one: Item1 is 0
    ''' and Item51 is 50. An unset status field writes "1".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DocumentStatusCode:D22A")>
    Public Enum DocumentStatusCodeContentType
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        ''' <summary>
        ''' Item51 ends the list; a cast of 51 to this type names no member and makes Serialize
        ''' throw.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51
    End Enum

    ''' <summary>
    ''' Fifty-four three-letter codes written by name, with AAA at integer 0 through VAT at 53.
    ''' Because VAT is last, it is not the default: an unset field of this type writes "AAA", so the
    ''' value has to be assigned explicitly whenever a specific type is meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DutyTaxFeeTypeCode:D22A")>
    Public Enum DutyTaxFeeTypeCodeContentType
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
    ''' Twenty-one one- or two-letter codes written by name. The single letters are not a full
    ''' alphabet: after M come only O, S and Z, so "N", "P" or "Q" has no member and reading it
    ''' throws. Integers follow declaration order, with S at 19 and Z at 20; A is the zero default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DutyorTaxorFeeCategoryCode:D22A")>
    Public Enum DutyorTaxorFeeCategoryCodeContentType
        A

        AA

        AB

        AC

        AD

        AE

        ''' <summary>
        ''' B is declared after the two-letter A codes, so its integer value is 6, not 1;
        ''' alphabetical position and integer value differ here.
        ''' </summary>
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
    ''' Seventy-seven contiguous codes, "1" to "77", each with integer value code minus one; an
    ''' unset field writes "1".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:EventTimeReferenceCode:D22A")>
    Public Enum EventTimeReferenceCodeContentType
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        ''' <summary>
        ''' Item77 is the last member here, at integer 76, whereas
        ''' EventTimeReferenceCodePaymentTermsEventContentType below keeps only five of these codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("77")>
        Item77
    End Enum

    ''' <summary>
    ''' A five-member subset of the event-time codes: "5", "24", "29", "45" and "71", at integers 0
    ''' to 4. The texts match members of EventTimeReferenceCodeContentType, but the integers do not:
    ''' Item71 is 4 here, and casting it to the full enum gives that enum's Item5, which writes "5".
    ''' Convert between the two through the text. Reading any of the other 72 codes into this type
    ''' throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:EventTimeReferenceCode_PaymentTermsEvent:D22A")>
    Public Enum EventTimeReferenceCodePaymentTermsEventContentType
        ''' <summary>
        ''' Item5 is the zero default, so an unset payment-terms event writes "5".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5

        <System.Xml.Serialization.XmlEnumAttribute("24")>
        Item24

        <System.Xml.Serialization.XmlEnumAttribute("29")>
        Item29

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71
    End Enum

    ''' <summary>
    ''' Nine contiguous codes, "1" to "9", with integers 0 to 8; an unset field writes "1".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:FreightChargeQuantityUnitBasisCode:D22A")>
    Public Enum FreightChargeQuantityUnitBasisCodeContentType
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
    End Enum

    ''' <summary>
    ''' Twenty-six single-letter codes, A to Z, written by name, so each member's integer is its
    ''' alphabet position minus one: A is 0, M is 12 and Z is 25. Any two-letter or lower-case text
    ''' fails on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:FreightChargeTariffCode:D22A")>
    Public Enum FreightChargeTariffCodeContentType
        A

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

        N

        O

        P

        Q

        R

        S

        T

        U

        V

        W

        X

        Y

        Z
    End Enum

    ''' <summary>
    ''' Same code set as CommodityIdentificationCodeContentType: two-digit text with a leading zero,
    ''' "01" to "76" and "78" to "97", 96 members in all. Because both enums declare the same
    ''' sequence, a cast between them lands on the member with the same text, but only while both
    ''' lists stay identical; converting through the text does not depend on that.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:GoodsTypeCode:D22A")>
    Public Enum GoodsTypeCodeContentType
        ''' <summary>
        ''' Item01 is the zero default and writes "01"; "1" without the zero does not read back as
        ''' this member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("01")>
        Item01

        <System.Xml.Serialization.XmlEnumAttribute("02")>
        Item02

        <System.Xml.Serialization.XmlEnumAttribute("03")>
        Item03

        <System.Xml.Serialization.XmlEnumAttribute("04")>
        Item04

        <System.Xml.Serialization.XmlEnumAttribute("05")>
        Item05

        <System.Xml.Serialization.XmlEnumAttribute("06")>
        Item06

        <System.Xml.Serialization.XmlEnumAttribute("07")>
        Item07

        <System.Xml.Serialization.XmlEnumAttribute("08")>
        Item08

        <System.Xml.Serialization.XmlEnumAttribute("09")>
        Item09

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        ''' <summary>
        ''' No Item77 exists, so "77" is rejected, and Item78 has integer 76, the same position it
        ''' has in the commodity list.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79

        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80

        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81

        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82

        <System.Xml.Serialization.XmlEnumAttribute("83")>
        Item83

        <System.Xml.Serialization.XmlEnumAttribute("84")>
        Item84

        <System.Xml.Serialization.XmlEnumAttribute("85")>
        Item85

        <System.Xml.Serialization.XmlEnumAttribute("86")>
        Item86

        <System.Xml.Serialization.XmlEnumAttribute("87")>
        Item87

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("89")>
        Item89

        <System.Xml.Serialization.XmlEnumAttribute("90")>
        Item90

        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91

        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92

        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93

        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96

        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97
    End Enum

    ''' <summary>
    ''' A third copy of the same 96-member, two-digit sequence, declared as its own type; integers
    ''' run from 0 to 95, with Item78 at 76 and Item97 at 95.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:GoodsTypeExtensionCode:D22A")>
    Public Enum GoodsTypeExtensionCodeContentType
        <System.Xml.Serialization.XmlEnumAttribute("01")>
        Item01

        <System.Xml.Serialization.XmlEnumAttribute("02")>
        Item02

        <System.Xml.Serialization.XmlEnumAttribute("03")>
        Item03

        <System.Xml.Serialization.XmlEnumAttribute("04")>
        Item04

        <System.Xml.Serialization.XmlEnumAttribute("05")>
        Item05

        <System.Xml.Serialization.XmlEnumAttribute("06")>
        Item06

        <System.Xml.Serialization.XmlEnumAttribute("07")>
        Item07

        <System.Xml.Serialization.XmlEnumAttribute("08")>
        Item08

        <System.Xml.Serialization.XmlEnumAttribute("09")>
        Item09

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        ''' <summary>
        ''' Item76 (integer 75) is followed directly by Item78.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79

        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80

        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81

        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82

        <System.Xml.Serialization.XmlEnumAttribute("83")>
        Item83

        <System.Xml.Serialization.XmlEnumAttribute("84")>
        Item84

        <System.Xml.Serialization.XmlEnumAttribute("85")>
        Item85

        <System.Xml.Serialization.XmlEnumAttribute("86")>
        Item86

        <System.Xml.Serialization.XmlEnumAttribute("87")>
        Item87

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("89")>
        Item89

        <System.Xml.Serialization.XmlEnumAttribute("90")>
        Item90

        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91

        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92

        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93

        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96

        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97
    End Enum

    ''' <summary>
    ''' Three hundred contiguous numeric codes, "1" to "300", followed by ZZZ, for 301 members in
    ''' all. For the numeric members the integer is the code minus one, so Item1 is 0 and Item300 is
    ''' 299, and ZZZ is 300. An unset location function writes "1".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:LocationFunctionCode:D22A")>
    Public Enum LocationFunctionCodeContentType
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
        ''' Item10 starts the two-digit codes. As with every member here, the text has no leading
        ''' zero, so "010" is rejected.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        <System.Xml.Serialization.XmlEnumAttribute("77")>
        Item77

        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79

        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80

        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81

        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82

        <System.Xml.Serialization.XmlEnumAttribute("83")>
        Item83

        <System.Xml.Serialization.XmlEnumAttribute("84")>
        Item84

        <System.Xml.Serialization.XmlEnumAttribute("85")>
        Item85

        <System.Xml.Serialization.XmlEnumAttribute("86")>
        Item86

        <System.Xml.Serialization.XmlEnumAttribute("87")>
        Item87

        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88

        <System.Xml.Serialization.XmlEnumAttribute("89")>
        Item89

        <System.Xml.Serialization.XmlEnumAttribute("90")>
        Item90

        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91

        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92

        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93

        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96

        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97

        <System.Xml.Serialization.XmlEnumAttribute("98")>
        Item98

        <System.Xml.Serialization.XmlEnumAttribute("99")>
        Item99

        ''' <summary>
        ''' Item100 begins the three-digit codes, at integer 99.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("100")>
        Item100

        <System.Xml.Serialization.XmlEnumAttribute("101")>
        Item101

        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102

        <System.Xml.Serialization.XmlEnumAttribute("103")>
        Item103

        <System.Xml.Serialization.XmlEnumAttribute("104")>
        Item104

        <System.Xml.Serialization.XmlEnumAttribute("105")>
        Item105

        <System.Xml.Serialization.XmlEnumAttribute("106")>
        Item106

        <System.Xml.Serialization.XmlEnumAttribute("107")>
        Item107

        <System.Xml.Serialization.XmlEnumAttribute("108")>
        Item108

        <System.Xml.Serialization.XmlEnumAttribute("109")>
        Item109

        <System.Xml.Serialization.XmlEnumAttribute("110")>
        Item110

        <System.Xml.Serialization.XmlEnumAttribute("111")>
        Item111

        <System.Xml.Serialization.XmlEnumAttribute("112")>
        Item112

        <System.Xml.Serialization.XmlEnumAttribute("113")>
        Item113

        <System.Xml.Serialization.XmlEnumAttribute("114")>
        Item114

        <System.Xml.Serialization.XmlEnumAttribute("115")>
        Item115

        <System.Xml.Serialization.XmlEnumAttribute("116")>
        Item116

        <System.Xml.Serialization.XmlEnumAttribute("117")>
        Item117

        <System.Xml.Serialization.XmlEnumAttribute("118")>
        Item118

        <System.Xml.Serialization.XmlEnumAttribute("119")>
        Item119

        <System.Xml.Serialization.XmlEnumAttribute("120")>
        Item120

        <System.Xml.Serialization.XmlEnumAttribute("121")>
        Item121

        <System.Xml.Serialization.XmlEnumAttribute("122")>
        Item122

        <System.Xml.Serialization.XmlEnumAttribute("123")>
        Item123

        <System.Xml.Serialization.XmlEnumAttribute("124")>
        Item124

        <System.Xml.Serialization.XmlEnumAttribute("125")>
        Item125

        <System.Xml.Serialization.XmlEnumAttribute("126")>
        Item126

        <System.Xml.Serialization.XmlEnumAttribute("127")>
        Item127

        <System.Xml.Serialization.XmlEnumAttribute("128")>
        Item128

        <System.Xml.Serialization.XmlEnumAttribute("129")>
        Item129

        <System.Xml.Serialization.XmlEnumAttribute("130")>
        Item130

        <System.Xml.Serialization.XmlEnumAttribute("131")>
        Item131

        <System.Xml.Serialization.XmlEnumAttribute("132")>
        Item132

        <System.Xml.Serialization.XmlEnumAttribute("133")>
        Item133

        <System.Xml.Serialization.XmlEnumAttribute("134")>
        Item134

        <System.Xml.Serialization.XmlEnumAttribute("135")>
        Item135

        <System.Xml.Serialization.XmlEnumAttribute("136")>
        Item136

        <System.Xml.Serialization.XmlEnumAttribute("137")>
        Item137

        <System.Xml.Serialization.XmlEnumAttribute("138")>
        Item138

        <System.Xml.Serialization.XmlEnumAttribute("139")>
        Item139

        <System.Xml.Serialization.XmlEnumAttribute("140")>
        Item140

        <System.Xml.Serialization.XmlEnumAttribute("141")>
        Item141

        <System.Xml.Serialization.XmlEnumAttribute("142")>
        Item142

        <System.Xml.Serialization.XmlEnumAttribute("143")>
        Item143

        <System.Xml.Serialization.XmlEnumAttribute("144")>
        Item144

        <System.Xml.Serialization.XmlEnumAttribute("145")>
        Item145

        <System.Xml.Serialization.XmlEnumAttribute("146")>
        Item146

        <System.Xml.Serialization.XmlEnumAttribute("147")>
        Item147

        <System.Xml.Serialization.XmlEnumAttribute("148")>
        Item148

        <System.Xml.Serialization.XmlEnumAttribute("149")>
        Item149

        <System.Xml.Serialization.XmlEnumAttribute("150")>
        Item150

        <System.Xml.Serialization.XmlEnumAttribute("151")>
        Item151

        <System.Xml.Serialization.XmlEnumAttribute("152")>
        Item152

        <System.Xml.Serialization.XmlEnumAttribute("153")>
        Item153

        <System.Xml.Serialization.XmlEnumAttribute("154")>
        Item154

        <System.Xml.Serialization.XmlEnumAttribute("155")>
        Item155

        <System.Xml.Serialization.XmlEnumAttribute("156")>
        Item156

        <System.Xml.Serialization.XmlEnumAttribute("157")>
        Item157

        <System.Xml.Serialization.XmlEnumAttribute("158")>
        Item158

        <System.Xml.Serialization.XmlEnumAttribute("159")>
        Item159

        <System.Xml.Serialization.XmlEnumAttribute("160")>
        Item160

        <System.Xml.Serialization.XmlEnumAttribute("161")>
        Item161

        <System.Xml.Serialization.XmlEnumAttribute("162")>
        Item162

        <System.Xml.Serialization.XmlEnumAttribute("163")>
        Item163

        <System.Xml.Serialization.XmlEnumAttribute("164")>
        Item164

        <System.Xml.Serialization.XmlEnumAttribute("165")>
        Item165

        <System.Xml.Serialization.XmlEnumAttribute("166")>
        Item166

        <System.Xml.Serialization.XmlEnumAttribute("167")>
        Item167

        <System.Xml.Serialization.XmlEnumAttribute("168")>
        Item168

        <System.Xml.Serialization.XmlEnumAttribute("169")>
        Item169

        <System.Xml.Serialization.XmlEnumAttribute("170")>
        Item170

        <System.Xml.Serialization.XmlEnumAttribute("171")>
        Item171

        <System.Xml.Serialization.XmlEnumAttribute("172")>
        Item172

        <System.Xml.Serialization.XmlEnumAttribute("173")>
        Item173

        <System.Xml.Serialization.XmlEnumAttribute("174")>
        Item174

        <System.Xml.Serialization.XmlEnumAttribute("175")>
        Item175

        <System.Xml.Serialization.XmlEnumAttribute("176")>
        Item176

        <System.Xml.Serialization.XmlEnumAttribute("177")>
        Item177

        <System.Xml.Serialization.XmlEnumAttribute("178")>
        Item178

        <System.Xml.Serialization.XmlEnumAttribute("179")>
        Item179

        <System.Xml.Serialization.XmlEnumAttribute("180")>
        Item180

        <System.Xml.Serialization.XmlEnumAttribute("181")>
        Item181

        <System.Xml.Serialization.XmlEnumAttribute("182")>
        Item182

        <System.Xml.Serialization.XmlEnumAttribute("183")>
        Item183

        <System.Xml.Serialization.XmlEnumAttribute("184")>
        Item184

        <System.Xml.Serialization.XmlEnumAttribute("185")>
        Item185

        <System.Xml.Serialization.XmlEnumAttribute("186")>
        Item186

        <System.Xml.Serialization.XmlEnumAttribute("187")>
        Item187

        <System.Xml.Serialization.XmlEnumAttribute("188")>
        Item188

        <System.Xml.Serialization.XmlEnumAttribute("189")>
        Item189

        <System.Xml.Serialization.XmlEnumAttribute("190")>
        Item190

        <System.Xml.Serialization.XmlEnumAttribute("191")>
        Item191

        <System.Xml.Serialization.XmlEnumAttribute("192")>
        Item192

        <System.Xml.Serialization.XmlEnumAttribute("193")>
        Item193

        <System.Xml.Serialization.XmlEnumAttribute("194")>
        Item194

        <System.Xml.Serialization.XmlEnumAttribute("195")>
        Item195

        <System.Xml.Serialization.XmlEnumAttribute("196")>
        Item196

        <System.Xml.Serialization.XmlEnumAttribute("197")>
        Item197

        <System.Xml.Serialization.XmlEnumAttribute("198")>
        Item198

        <System.Xml.Serialization.XmlEnumAttribute("199")>
        Item199

        <System.Xml.Serialization.XmlEnumAttribute("200")>
        Item200

        <System.Xml.Serialization.XmlEnumAttribute("201")>
        Item201

        <System.Xml.Serialization.XmlEnumAttribute("202")>
        Item202

        <System.Xml.Serialization.XmlEnumAttribute("203")>
        Item203

        <System.Xml.Serialization.XmlEnumAttribute("204")>
        Item204

        <System.Xml.Serialization.XmlEnumAttribute("205")>
        Item205

        <System.Xml.Serialization.XmlEnumAttribute("206")>
        Item206

        <System.Xml.Serialization.XmlEnumAttribute("207")>
        Item207

        <System.Xml.Serialization.XmlEnumAttribute("208")>
        Item208

        <System.Xml.Serialization.XmlEnumAttribute("209")>
        Item209

        <System.Xml.Serialization.XmlEnumAttribute("210")>
        Item210

        <System.Xml.Serialization.XmlEnumAttribute("211")>
        Item211

        <System.Xml.Serialization.XmlEnumAttribute("212")>
        Item212

        <System.Xml.Serialization.XmlEnumAttribute("213")>
        Item213

        <System.Xml.Serialization.XmlEnumAttribute("214")>
        Item214

        <System.Xml.Serialization.XmlEnumAttribute("215")>
        Item215

        <System.Xml.Serialization.XmlEnumAttribute("216")>
        Item216

        <System.Xml.Serialization.XmlEnumAttribute("217")>
        Item217

        <System.Xml.Serialization.XmlEnumAttribute("218")>
        Item218

        <System.Xml.Serialization.XmlEnumAttribute("219")>
        Item219

        <System.Xml.Serialization.XmlEnumAttribute("220")>
        Item220

        <System.Xml.Serialization.XmlEnumAttribute("221")>
        Item221

        <System.Xml.Serialization.XmlEnumAttribute("222")>
        Item222

        <System.Xml.Serialization.XmlEnumAttribute("223")>
        Item223

        <System.Xml.Serialization.XmlEnumAttribute("224")>
        Item224

        <System.Xml.Serialization.XmlEnumAttribute("225")>
        Item225

        <System.Xml.Serialization.XmlEnumAttribute("226")>
        Item226

        <System.Xml.Serialization.XmlEnumAttribute("227")>
        Item227

        <System.Xml.Serialization.XmlEnumAttribute("228")>
        Item228

        <System.Xml.Serialization.XmlEnumAttribute("229")>
        Item229

        <System.Xml.Serialization.XmlEnumAttribute("230")>
        Item230

        <System.Xml.Serialization.XmlEnumAttribute("231")>
        Item231

        <System.Xml.Serialization.XmlEnumAttribute("232")>
        Item232

        <System.Xml.Serialization.XmlEnumAttribute("233")>
        Item233

        <System.Xml.Serialization.XmlEnumAttribute("234")>
        Item234

        <System.Xml.Serialization.XmlEnumAttribute("235")>
        Item235

        <System.Xml.Serialization.XmlEnumAttribute("236")>
        Item236

        <System.Xml.Serialization.XmlEnumAttribute("237")>
        Item237

        <System.Xml.Serialization.XmlEnumAttribute("238")>
        Item238

        <System.Xml.Serialization.XmlEnumAttribute("239")>
        Item239

        <System.Xml.Serialization.XmlEnumAttribute("240")>
        Item240

        <System.Xml.Serialization.XmlEnumAttribute("241")>
        Item241

        <System.Xml.Serialization.XmlEnumAttribute("242")>
        Item242

        <System.Xml.Serialization.XmlEnumAttribute("243")>
        Item243

        <System.Xml.Serialization.XmlEnumAttribute("244")>
        Item244

        <System.Xml.Serialization.XmlEnumAttribute("245")>
        Item245

        <System.Xml.Serialization.XmlEnumAttribute("246")>
        Item246

        <System.Xml.Serialization.XmlEnumAttribute("247")>
        Item247

        <System.Xml.Serialization.XmlEnumAttribute("248")>
        Item248

        <System.Xml.Serialization.XmlEnumAttribute("249")>
        Item249

        <System.Xml.Serialization.XmlEnumAttribute("250")>
        Item250

        <System.Xml.Serialization.XmlEnumAttribute("251")>
        Item251

        <System.Xml.Serialization.XmlEnumAttribute("252")>
        Item252

        <System.Xml.Serialization.XmlEnumAttribute("253")>
        Item253

        <System.Xml.Serialization.XmlEnumAttribute("254")>
        Item254

        <System.Xml.Serialization.XmlEnumAttribute("255")>
        Item255

        <System.Xml.Serialization.XmlEnumAttribute("256")>
        Item256

        <System.Xml.Serialization.XmlEnumAttribute("257")>
        Item257

        <System.Xml.Serialization.XmlEnumAttribute("258")>
        Item258

        <System.Xml.Serialization.XmlEnumAttribute("259")>
        Item259

        <System.Xml.Serialization.XmlEnumAttribute("260")>
        Item260

        <System.Xml.Serialization.XmlEnumAttribute("261")>
        Item261

        <System.Xml.Serialization.XmlEnumAttribute("262")>
        Item262

        <System.Xml.Serialization.XmlEnumAttribute("263")>
        Item263

        <System.Xml.Serialization.XmlEnumAttribute("264")>
        Item264

        <System.Xml.Serialization.XmlEnumAttribute("265")>
        Item265

        <System.Xml.Serialization.XmlEnumAttribute("266")>
        Item266

        <System.Xml.Serialization.XmlEnumAttribute("267")>
        Item267

        <System.Xml.Serialization.XmlEnumAttribute("268")>
        Item268

        <System.Xml.Serialization.XmlEnumAttribute("269")>
        Item269

        <System.Xml.Serialization.XmlEnumAttribute("270")>
        Item270

        <System.Xml.Serialization.XmlEnumAttribute("271")>
        Item271

        <System.Xml.Serialization.XmlEnumAttribute("272")>
        Item272

        <System.Xml.Serialization.XmlEnumAttribute("273")>
        Item273

        <System.Xml.Serialization.XmlEnumAttribute("274")>
        Item274

        <System.Xml.Serialization.XmlEnumAttribute("275")>
        Item275

        <System.Xml.Serialization.XmlEnumAttribute("276")>
        Item276

        <System.Xml.Serialization.XmlEnumAttribute("277")>
        Item277

        <System.Xml.Serialization.XmlEnumAttribute("278")>
        Item278

        <System.Xml.Serialization.XmlEnumAttribute("279")>
        Item279

        <System.Xml.Serialization.XmlEnumAttribute("280")>
        Item280

        <System.Xml.Serialization.XmlEnumAttribute("281")>
        Item281

        <System.Xml.Serialization.XmlEnumAttribute("282")>
        Item282

        <System.Xml.Serialization.XmlEnumAttribute("283")>
        Item283

        <System.Xml.Serialization.XmlEnumAttribute("284")>
        Item284

        <System.Xml.Serialization.XmlEnumAttribute("285")>
        Item285

        <System.Xml.Serialization.XmlEnumAttribute("286")>
        Item286

        <System.Xml.Serialization.XmlEnumAttribute("287")>
        Item287

        <System.Xml.Serialization.XmlEnumAttribute("288")>
        Item288

        <System.Xml.Serialization.XmlEnumAttribute("289")>
        Item289

        <System.Xml.Serialization.XmlEnumAttribute("290")>
        Item290

        <System.Xml.Serialization.XmlEnumAttribute("291")>
        Item291

        <System.Xml.Serialization.XmlEnumAttribute("292")>
        Item292

        <System.Xml.Serialization.XmlEnumAttribute("293")>
        Item293

        <System.Xml.Serialization.XmlEnumAttribute("294")>
        Item294

        <System.Xml.Serialization.XmlEnumAttribute("295")>
        Item295

        <System.Xml.Serialization.XmlEnumAttribute("296")>
        Item296

        <System.Xml.Serialization.XmlEnumAttribute("297")>
        Item297

        <System.Xml.Serialization.XmlEnumAttribute("298")>
        Item298

        <System.Xml.Serialization.XmlEnumAttribute("299")>
        Item299

        ''' <summary>
        ''' Item300 is the last numeric code and has integer 299.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("300")>
        Item300

        ''' <summary>
        ''' ZZZ has integer 300, so casting the number 300 to this type gives ZZZ, which writes
        ''' "ZZZ", not "300"; here the integer and the code text plainly disagree.
        ''' </summary>
        ZZZ
    End Enum

    ''' <summary>
    ''' Sixty-five contiguous codes, "1" to "65", each with integer value code minus one. The text
    ''' comparison is exact, so "01" is not read as Item1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MessageFunctionCode:D22A")>
    Public Enum MessageFunctionCodeContentType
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        ''' <summary>
        ''' Item65 is last, at integer 64; "66" and above throw on read.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65
    End Enum

    ''' <summary>
    ''' Thirty-eight codes written by name: AAA to AAZ (26 codes, integers 0 to 25), ABA to ABK (11
    ''' codes, integers 26 to 36) and ZZZ at 37. Codes after ABK, such as "ABL", have no member and
    ''' are rejected on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PackagingMarkingCode:D22A")>
    Public Enum PackagingMarkingCodeContentType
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

        ZZZ
    End Enum

    ''' <summary>
    ''' Fifteen two-letter party-role codes written by name, with AB at 0 through ST at 14. Only
    ''' these fifteen codes are accepted, so any other party-role code fails on read; an unset field
    ''' writes "AB".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PartyRoleCode_ChargePaying:D22A")>
    Public Enum PartyRoleCodeChargePayingContentType
        AB

        CA

        CN

        CZ

        DP

        EX

        FW

        GS

        II

        IV

        OB

        PE

        PR

        SF

        ST
    End Enum

    ''' <summary>
    ''' Fourteen numeric codes with gaps, "1" to "4", "10" to "14", "20", "21", "23", "24" and "45",
    ''' followed by ZZZ. Integers follow declaration order: Item10 is 4, Item20 is 9, Item45 is 13
    ''' and ZZZ is 14. Codes in the gaps, such as "5", "22" or "30", are rejected on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentGuaranteeMeansCode:D22A")>
    Public Enum PaymentGuaranteeMeansCodeContentType
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3

        <System.Xml.Serialization.XmlEnumAttribute("4")>
        Item4

        ''' <summary>
        ''' Item10 follows Item4 directly, so "5" to "9" have no member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

        <System.Xml.Serialization.XmlEnumAttribute("20")>
        Item20

        <System.Xml.Serialization.XmlEnumAttribute("21")>
        Item21

        ''' <summary>
        ''' Item23 follows Item21, so "22" is absent and Item23 has integer 11.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("23")>
        Item23

        <System.Xml.Serialization.XmlEnumAttribute("24")>
        Item24

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        ''' <summary>
        ''' ZZZ is the only letter member here, at integer 14, and is written by name.
        ''' </summary>
        ZZZ
    End Enum

    ''' <summary>
    ''' Fifteen contiguous codes, "1" to "15", followed by ZZZ. ItemN has integer N minus one,
    ''' Item15 is 14 and ZZZ is 15, so casting 15 gives ZZZ rather than a sixteenth numeric code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentMeansChannelCode:D22A")>
    Public Enum PaymentMeansChannelCodeContentType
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

        <System.Xml.Serialization.XmlEnumAttribute("15")>
        Item15

        ZZZ
    End Enum

    ''' <summary>
    ''' Three numeric runs and a ZZZ: "1" to "70" at integers 0 to 69, "74" to "78" at 70 to 74, and
    ''' "91" to "97" at 75 to 81, with ZZZ at 82. Only in the first run is the integer simply the
    ''' code minus one; Item74 is 70 and Item91 is 75. Codes in the gaps, "71" to "73" and "79" to
    ''' "90", throw on read, and so do "98" and "99".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentMeansCode:D22A")>
    Public Enum PaymentMeansCodeContentType
        ''' <summary>
        ''' Item1 is the zero default, so a payment-means field that is never set writes "1".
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        ''' <summary>
        ''' Item74 follows Item70, so "71" to "73" are absent; from here the integer is the code
        ''' minus four, up to Item78 at 74.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        <System.Xml.Serialization.XmlEnumAttribute("77")>
        Item77

        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        ''' <summary>
        ''' Item91 follows Item78, so "79" to "90" are absent; from here the integer is the code
        ''' minus sixteen, so Item91 is 75 and Item97 is 81.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91

        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92

        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93

        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94

        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95

        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96

        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97

        ''' <summary>
        ''' ZZZ is the only letter member, at integer 82.
        ''' </summary>
        ZZZ
    End Enum

    ''' <summary>
    ''' Twelve contiguous codes, "1" to "12", followed by ZZZ. ItemN has integer N minus one and ZZZ
    ''' is 12, so casting 12 yields ZZZ, not a thirteenth code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentTermsDescriptionIdentifier:D22A")>
    Public Enum PaymentTermsDescriptionIdentifierContentType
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        ZZZ
    End Enum

    ''' <summary>
    ''' Eighty-two contiguous codes, "1" to "82", and ZZZ: Item82 has integer 81 and ZZZ has 82. An
    ''' unset field writes "1", and "83" and above are rejected on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PaymentTermsTypeCode:D22A")>
    Public Enum PaymentTermsTypeCodeContentType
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

        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10

        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11

        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12

        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13

        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14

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

        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34

        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35

        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36

        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37

        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38

        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39

        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40

        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41

        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42

        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43

        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44

        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45

        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46

        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47

        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48

        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49

        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50

        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51

        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52

        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53

        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54

        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55

        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56

        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57

        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58

        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59

        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60

        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61

        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62

        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63

        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64

        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65

        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66

        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67

        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68

        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69

        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70

        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71

        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72

        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73

        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74

        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75

        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76

        <System.Xml.Serialization.XmlEnumAttribute("77")>
        Item77

        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78

        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79

        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80

        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81

        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82

        ZZZ
    End Enum

    ''' <summary>
    ''' Twenty-eight two-letter price-type codes written by name, with AA at integer 0 through WI at
    ''' 27. Matching is exact and case-sensitive, so "aa" does not read as AA.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:PriceTypeCode:D22A")>
    Public Enum PriceTypeCodeContentType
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
    ''' Five contiguous codes, "1" to "5", with integers 0 to 4. An unset seal condition writes "1",
    ''' and "6" is rejected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:SealConditionCode:D22A")>
    Public Enum SealConditionCodeContentType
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
    End Enum

    ''' <summary>
    ''' Seven codes written by name, with AA at 0 through TO at 6; AA is the default for an unset
    ''' field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:SealingPartyRoleCode:D22A")>
    Public Enum SealingPartyRoleCodeContentType
        AA

        AB

        AC

        CA

        CU

        SH

        ''' <summary>
        ''' TO is a VB keyword and is bracketed; it is written and read as "TO".
        ''' </summary>
        [TO]
    End Enum

End Namespace
