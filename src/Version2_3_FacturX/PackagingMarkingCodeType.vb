' Serializes a packaging marking code: Value is the element's text and listAgencyID is an
' attribute whose output is switched by listAgencyIDSpecified. A new instance holds Item6 in
' listAgencyID but writes no attribute until the flag is set True. XmlSerializer sets the flag
' itself when an element it reads carries the attribute. PackagingMarkingType keeps these in its
' TypeCode array.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
Public Class PackagingMarkingCodeType

    Private listAgencyIDField As PackagingMarkingCodeListAgencyIDContentType

    Private listAgencyIDFieldSpecified As Boolean

    Private valueField As PackagingMarkingCodeContentType

    Public Sub New()
        MyBase.New()
        Me.listAgencyIDField = PackagingMarkingCodeListAgencyIDContentType.Item6
    End Sub

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property listAgencyID() As PackagingMarkingCodeListAgencyIDContentType
        Get
            Return Me.listAgencyIDField
        End Get
        Set(value As PackagingMarkingCodeListAgencyIDContentType)
            Me.listAgencyIDField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property listAgencyIDSpecified() As Boolean
        Get
            ' Being XmlIgnore, the flag never appears in the XML itself; it only decides whether
            ' listAgencyID is written.
            Return Me.listAgencyIDFieldSpecified
        End Get
        Set(value As Boolean)
            Me.listAgencyIDFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As PackagingMarkingCodeContentType
        Get
            ' Returns the enum's default value until assigned, and that value is still written as
            ' the element text.
            Return Me.valueField
        End Get
        Set(value As PackagingMarkingCodeContentType)
            Me.valueField = value
        End Set
    End Property
End Class

End Namespace
