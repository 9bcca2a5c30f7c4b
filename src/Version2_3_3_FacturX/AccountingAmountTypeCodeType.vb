' Wraps one accounting amount type code for XmlSerializer, with Value as the element text and
' listAgencyID as an attribute. The constructor runs before attributes are applied, so a missing
' attribute leaves the preset "210" in place.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class AccountingAmountTypeCodeType

        Private listAgencyIDField As String

        Private valueField As AccountingAmountTypeContentType

        Public Sub New()
            MyBase.New()
            ' This attribute is written on every serialization while it is non-Nothing; assign
            ' Nothing to leave it out of the output.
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
        Public Property Value() As AccountingAmountTypeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
