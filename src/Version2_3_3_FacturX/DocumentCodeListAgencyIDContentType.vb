Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
<System.SerializableAttribute()>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:1" &
    "00")>
Public Enum DocumentCodeListAgencyIDContentType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("6")>
    Item6
End Enum

End Namespace
