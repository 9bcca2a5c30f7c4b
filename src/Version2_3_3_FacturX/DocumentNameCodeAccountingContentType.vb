Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
<System.SerializableAttribute()>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DocumentNam" &
    "eCode_Accounting:D22A")>
Public Enum DocumentNameCodeAccountingContentType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("105")>
    Item105

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("220")>
    Item220

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("223")>
    Item223

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("224")>
    Item224

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("245")>
    Item245

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("315")>
    Item315

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("320")>
    Item320

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("325")>
    Item325

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("326")>
    Item326

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("380")>
    Item380

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("389")>
    Item389

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("393")>
    Item393

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("394")>
    Item394

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("395")>
    Item395

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("398")>
    Item398

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("399")>
    Item399

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("455")>
    Item455

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("481")>
    Item481

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("533")>
    Item533

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("534")>
    Item534

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("640")>
    Item640

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("719")>
    Item719

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("731")>
    Item731

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("747")>
    Item747
End Enum

End Namespace
