Namespace Version2_3_FacturX

    ''' <summary>
    ''' Each agency-ID enum in this file has exactly one member, so it accepts one XML text and
    ''' nothing else. Reading any other attribute text, such as "5" or "06", makes
    ''' XmlSerializer.Deserialize throw. The single member has integer value 0, so a field of this
    ''' type that is never assigned already holds it. The namespace on XmlTypeAttribute names the
    ''' schema type for the serializer; the attribute value written into XML is only the member
    ''' text, without that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AddressTypeCodeListAgencyIDContentType
        ''' <summary>
        ''' VB identifiers cannot begin with a digit, so the member is named Item6 and
        ''' XmlEnumAttribute supplies the text "6", which is what gets written and matched on read.
        ''' Renaming the member leaves the XML unchanged; editing the attribute string changes what
        ''' every document must contain.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AllowanceChargeReasonCodeListAgencyIDContentType
        ''' <summary>
        ''' Same one-member shape as the enum above. Because the lone member is also the zero
        ''' default, a field of this type cannot tell "set to 6" apart from "never set". Where
        ''' absence must be tracked, the owning class needs a separate flag, as
        ''' CargoOperationalCategoryCodeType does with listAgencyIDSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum AutomaticDataCaptureMethodCodeListAgencyIDContentType
        ''' <summary>
        ''' Matching on read is an exact string comparison against "6", so a value such as "06" or
        ''' "6.0" is not folded onto this member and makes reading fail.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CargoCategoryCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' This is the type of CargoOperationalCategoryCodeType.listAgencyID. With one member the
    ''' stored value cannot differ from Item6 unless an integer is forced in by a cast, so the
    ''' companion listAgencyIDSpecified flag alone decides whether the attribute appears. Assigning
    ''' Item6 without setting that flag writes nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CargoOperationalCategoryCodeListAgencyIDContentType
        ''' <summary>
        ''' Item6 has integer value 0, which is also the value a new field gets, so the
        ''' constructor's assignment of Item6 in CargoOperationalCategoryCodeType stores the value
        ''' the field already has.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' If a member were added to one of these enums, only a member declared first would take
    ''' integer 0 and become the value of unassigned fields; appending after Item6 keeps Item6 at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum ChargePayingPartyRoleCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CommunicationChannelCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum ContactTypeCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DangerousGoodsPackagingLevelCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DangerousGoodsRegulationCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DeliveryTermsCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DeliveryTermsFunctionCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DocumentStatusCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum FreightChargeTariffClassCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' Despite the IDScheme part of its name, the content is the same single "6" member and behaves
    ''' identically under the serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum FreightChargeTypeIDSchemeAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum LineStatusCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum LocationFunctionCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum MessageFunctionCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PackagingMarkingCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PartyRoleCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentGuaranteeMeansCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentMeansChannelCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentMeansCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentTermsEventTimeReferenceCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentTermsIDSchemeAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PaymentTermsTypeCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum PriceTypeCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' Each of these enums is a distinct type, so a value of one cannot be assigned to a field
    ''' typed with another without an explicit conversion, even though all of them write the same
    ''' text "6".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum ReferenceCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum SealConditionCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum SealingPartyRoleCodeListAgencyIDContentType
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6
    End Enum

    ''' <summary>
    ''' Like the enums above this has one member, but its text is "5" rather than "6". The member is
    ''' still integer 0, so converting it to an integer cannot tell it apart from any Item6 in this
    ''' file; compare the types or the XML text when the agency matters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CountryIDSchemeAgencyIDContentType
        ''' <summary>
        ''' Item5 is written and read as the text "5"; a document carrying "6" on an attribute of
        ''' this type is rejected on read.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5
    End Enum

    ''' <summary>
    ''' Same "5" shape as CountryIDSchemeAgencyIDContentType; the two are separate types with
    ''' identical content, so a value of one cannot be assigned to a field of the other without a
    ''' conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum CurrencyCodeListAgencyIDContentType
        ''' <summary>
        ''' This member is also the zero default, so an unset field of this type holds Item5, and
        ''' any write of that field produces "5".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5
    End Enum

End Namespace
