' Wraps one account type code for XmlSerializer. Value becomes the element's text and listAgencyID
' becomes an attribute on the same element. The deserializer runs the constructor before it reads
' attributes, so an instance read from XML without that attribute still reports "210".
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class AccountingAccountTypeCodeType

        Private listAgencyIDField As String

        Private valueField As AccountingAccountTypeContentType

        Public Sub New()
            MyBase.New()
            ' As a String with no Specified flag, this attribute is written whenever it is not
            ' Nothing, so every new instance emits it unless the caller clears it.
            Me.listAgencyIDField = "210"
        End Sub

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
        Public Property Value() As AccountingAccountTypeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
