' Holds a payment-terms type code as element text, with an optional listAgencyID attribute, for
' XmlSerializer. The agency field starts at Item6, but that default appears in the output only
' when listAgencyIDSpecified is set to True. After a read, the flag is True only if the incoming
' element had the attribute. TradePaymentTermsType stores this class as TypeCode.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PaymentTermsTypeCodeType

        ''' <summary>
        ''' Default agency value. It survives deserialization when the attribute is missing, so read
        ''' it together with the flag below.
        ''' </summary>
        Private listAgencyIDField As PaymentTermsTypeCodeListAgencyIDContentType = PaymentTermsTypeCodeListAgencyIDContentType.Item6

        ''' <summary>
        ''' Paired by name with listAgencyID. XmlIgnore on its property keeps the flag from being
        ''' written as an attribute itself.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentTermsTypeCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentTermsTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The element's text content. It is always written, and it falls back to the enum's zero
        ''' value when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PaymentTermsTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
