' Serializes the function code of delivery terms: Value supplies the element's text and
' listAgencyID supplies an attribute preset to Item6. listAgencyIDSpecified is marked XmlIgnore
' and named after the attribute, so XmlSerializer treats it as the switch for writing
' listAgencyID. The serializer also sets it on reading when the attribute appears.
' TradeDeliveryTermsType exposes an instance through FunctionCode.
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
Public Class DeliveryTermsFunctionCodeType

    Private listAgencyIDField As DeliveryTermsFunctionCodeListAgencyIDContentType

    Private listAgencyIDFieldSpecified As Boolean

    Private valueField As DeliveryTermsFunctionCodeContentType

    Public Sub New()
        MyBase.New()
        Me.listAgencyIDField = DeliveryTermsFunctionCodeListAgencyIDContentType.Item6
    End Sub

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property listAgencyID() As DeliveryTermsFunctionCodeListAgencyIDContentType
        Get
            Return Me.listAgencyIDField
        End Get
        Set(value As DeliveryTermsFunctionCodeListAgencyIDContentType)
            Me.listAgencyIDField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property listAgencyIDSpecified() As Boolean
        Get
            ' Assigning listAgencyID does not touch this flag. Both must be set to get a chosen
            ' agency value into the output.
            Return Me.listAgencyIDFieldSpecified
        End Get
        Set(value As Boolean)
            Me.listAgencyIDFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As DeliveryTermsFunctionCodeContentType
        Get
            Return Me.valueField
        End Get
        Set(value As DeliveryTermsFunctionCodeContentType)
            Me.valueField = value
        End Set
    End Property
End Class

End Namespace
