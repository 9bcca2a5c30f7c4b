' Carries a payment-terms event code as element text, with an optional listAgencyID attribute, for
' XmlSerializer. listAgencyID begins at Item6 but is written only while listAgencyIDSpecified is
' True. On reading, the flag reports whether the attribute was present, and an absent attribute
' leaves the default in place. TradePaymentTermsType holds this class as FromEventCode.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PaymentTermsEventTimeReferenceCodeType

        ''' <summary>
        ''' Keeps its initial value even when the attribute is absent, so check
        ''' listAgencyIDSpecified before relying on it after deserialization.
        ''' </summary>
        Private listAgencyIDField As PaymentTermsEventTimeReferenceCodeListAgencyIDContentType = PaymentTermsEventTimeReferenceCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As EventTimeReferenceCodePaymentTermsEventContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentTermsEventTimeReferenceCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with listAgencyID
        ''' through the Specified suffix, so renaming either property breaks that link.
        ''' </summary>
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
        ''' Written as element text on every serialization, because no Specified flag governs it.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As EventTimeReferenceCodePaymentTermsEventContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
