' Serializes a delivery terms code element: the enum in Value is written as element text and
' listAgencyID as an attribute. The attribute is governed by listAgencyIDSpecified. XmlSerializer
' omits it while the flag is False and sets the flag when it reads the attribute.
' TradeDeliveryTermsType holds an instance of this class as its DeliveryTypeCode.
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
Public Class DeliveryTermsCodeType

    Private listAgencyIDField As DeliveryTermsCodeListAgencyIDContentType

    Private listAgencyIDFieldSpecified As Boolean

    Private valueField As DeliveryTermsCodeContentType

    Public Sub New()
        MyBase.New()
        ' Preset so that a caller who only sets listAgencyIDSpecified to True gets Item6 written
        ' without assigning listAgencyID.
        Me.listAgencyIDField = DeliveryTermsCodeListAgencyIDContentType.Item6
    End Sub

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property listAgencyID() As DeliveryTermsCodeListAgencyIDContentType
        Get
            Return Me.listAgencyIDField
        End Get
        Set(value As DeliveryTermsCodeListAgencyIDContentType)
            Me.listAgencyIDField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property listAgencyIDSpecified() As Boolean
        Get
            Return Me.listAgencyIDFieldSpecified
        End Get
        Set(value As Boolean)
            Me.listAgencyIDFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As DeliveryTermsCodeContentType
        Get
            ' Value has no Specified flag guarding it, so it is always written as text, even when
            ' it was never assigned and still holds the enum's default.
            Return Me.valueField
        End Get
        Set(value As DeliveryTermsCodeContentType)
            Me.valueField = value
        End Set
    End Property
End Class

End Namespace
