' Maps the package type code element: the enum in Value is written as text and listAgencyID as a
' token-typed string attribute preset to "6". There is no listAgencyIDSpecified flag here, so the
' attribute is written whenever the string is not Nothing, and assigning Nothing is what removes
' it. SupplyChainPackagingType uses this class for its TypeCode.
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
Public Class PackageTypeCodeType

    Private listAgencyIDField As String

    Private valueField As PackageTypeCodeContentType

    Public Sub New()
        MyBase.New()
        Me.listAgencyIDField = "6"
    End Sub

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
    Public Property listAgencyID() As String
        Get
            Return Me.listAgencyIDField
        End Get
        Set(value As String)
            ' Any string is stored unchecked. An empty string is written as an empty attribute
            ' value rather than being dropped.
            Me.listAgencyIDField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As PackageTypeCodeContentType
        Get
            Return Me.valueField
        End Get
        Set(value As PackageTypeCodeContentType)
            Me.valueField = value
        End Set
    End Property
End Class

End Namespace
