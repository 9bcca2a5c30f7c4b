' Carries a package type code as element text plus a listAgencyID attribute for XmlSerializer.
' Unlike the other code types here, the agency is a plain string with no Specified flag, so the
' attribute is written whenever the string is not Nothing.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PackageTypeCodeType

        ''' <summary>
        ''' Because of this "6" default, every new instance writes listAgencyID="6" unless a caller
        ''' sets the property to Nothing.
        ''' </summary>
        Private listAgencyIDField As String = "6"

        Private valueField As PackageTypeCodeContentType

        ''' <summary>
        ''' The token data type makes the serializer treat the string as an xs:token value rather
        ''' than as free text.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PackageTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
