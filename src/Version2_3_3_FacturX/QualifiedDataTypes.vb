Namespace Version2_3_3_FacturX

    ''' <summary>
    ''' Each class here pairs a listAgencyID or schemeAgencyID attribute with an enum used as the
    ''' element's text. XmlSerializer writes this one as text content plus an optional listAgencyID
    ''' attribute.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class PriceTypeCodeType

        ''' <summary>
        ''' The initializer presets Item6, but the attribute is written only when
        ''' listAgencyIDSpecified is True, so a new instance writes no listAgencyID; after reading,
        ''' an absent attribute leaves Item6 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PriceTypeCodeListAgencyIDContentType = PriceTypeCodeListAgencyIDContentType.Item6

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer recognises the Specified suffix,
        ''' checks the flag before writing listAgencyID, and sets it to True when the attribute is
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        ''' <summary>
        ''' Because the value is a non-nullable enum, text is always written using the member's XML
        ''' name, and input text that matches no member makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PriceTypeCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class AllowanceChargeReasonCodeType

        ''' <summary>
        ''' This follows the same Specified pattern: listAgencyIDSpecified must be set to True, or
        ''' the preset Item6 never reaches the output.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AllowanceChargeReasonCodeListAgencyIDContentType = AllowanceChargeReasonCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AllowanceChargeReasonCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class AllowanceChargeIdentificationCodeType

        ''' <summary>
        ''' This string attribute has no Specified companion, so it is written whenever it is not
        ''' Nothing. The preset "6" therefore appears on every serialized instance unless it is
        ''' cleared to Nothing; DataType token maps the attribute to the XML Schema token type.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String = "6"

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AllowanceChargeIdentificationCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class FreightChargeTypeIDType

        ''' <summary>
        ''' With no initializer, schemeAgencyID holds the enum's zero value until it is assigned,
        ''' and it is written only once schemeAgencyIDSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeAgencyID() As FreightChargeTypeIDSchemeAgencyIDContentType

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property schemeAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As FreightCostCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TransportServicePaymentArrangementCodeType

        ''' <summary>
        ''' Assigning a listAgencyID value alone does not write it; listAgencyIDSpecified must also
        ''' be True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportServicePaymentArrangementCodeListAgencyIDContentType = TransportServicePaymentArrangementCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportPaymentArrangementCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class FreightChargeTariffClassCodeType

        ''' <summary>
        ''' The same preset-and-flag rule applies: the Item6 default stays out of the XML until
        ''' listAgencyIDSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As FreightChargeTariffClassCodeListAgencyIDContentType = FreightChargeTariffClassCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As FreightChargeTariffCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class ChargePayingPartyRoleCodeType

        ''' <summary>
        ''' Here too the attribute is written only when listAgencyIDSpecified is True, and reading
        ''' an element without it leaves the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As ChargePayingPartyRoleCodeListAgencyIDContentType = ChargePayingPartyRoleCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PartyRoleCodeChargePayingContentType
    End Class

End Namespace
