Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class ReferencedDocumentType

        Public Property IssuerAssignedID() As IDType

        Public Property URIID() As IDType

        Public Property StatusCode() As DocumentStatusCodeType

        Public Property CopyIndicator() As IndicatorType

        Public Property LineID() As IDType

        Public Property TypeCode() As DocumentCodeType

        Public Property GlobalID() As IDType

        Public Property RevisionID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()

        Public Property ReceiptDateTime() As DateTimeType

        <System.Xml.Serialization.XmlElementAttribute("AttachmentBinaryObject")>
        Public Property AttachmentBinaryObject() As BinaryObjectType()

        <System.Xml.Serialization.XmlElementAttribute("Information")>
        Public Property Information() As TextType()

        Public Property CategoryCode() As CodeType

        Public Property ReferenceTypeCode() As ReferenceCodeType

        <System.Xml.Serialization.XmlElementAttribute("SectionName")>
        Public Property SectionName() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("PreviousRevisionID")>
        Public Property PreviousRevisionID() As IDType()

        Public Property FormattedIssueDateTime() As FormattedDateTimeType

        Public Property PageID() As IDType

        Public Property SubordinateLineID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("SubtypeCode")>
        Public Property SubtypeCode() As CodeType()

        Public Property EffectiveSpecifiedPeriod() As SpecifiedPeriodType

        Public Property IssuerTradeParty() As TradePartyType

        <System.Xml.Serialization.XmlElementAttribute("AttachedSpecifiedBinaryFile")>
        Public Property AttachedSpecifiedBinaryFile() As SpecifiedBinaryFileType()

        <System.Xml.Serialization.XmlElementAttribute("IncludedNote")>
        Public Property IncludedNote() As NoteType()

    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class DocumentStatusCodeType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As DocumentStatusCodeListAgencyIDContentType = DocumentStatusCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As DocumentStatusCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class DocumentCodeType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As DocumentCodeListAgencyIDContentType = DocumentCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As DocumentNameCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class ReferenceCodeType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As ReferenceCodeListAgencyIDContentType = ReferenceCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As ReferenceTypeCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePartyType

        <System.Xml.Serialization.XmlElementAttribute("ID")>
        Public Property ID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>
        Public Property GlobalID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As CodeType()

        Public Property Name() As TextType

        <System.Xml.Serialization.XmlElementAttribute("RoleCode")>
        Public Property RoleCode() As PartyRoleCodeType()

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("RegisteredID")>
        Public Property RegisteredID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("Role")>
        Public Property Role() As TextType()

        Public Property SpecifiedLegalOrganization() As LegalOrganizationType

        <System.Xml.Serialization.XmlElementAttribute("DefinedTradeContact")>
        Public Property DefinedTradeContact() As TradeContactType()

        Public Property PostalTradeAddress() As TradeAddressType

        <System.Xml.Serialization.XmlElementAttribute("URIUniversalCommunication")>
        Public Property URIUniversalCommunication() As UniversalCommunicationType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsLocation")>
        Public Property SpecifiedLogisticsLocation() As LogisticsLocationType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTaxRegistration")>
        Public Property SpecifiedTaxRegistration() As TaxRegistrationType()

        Public Property EndPointURIUniversalCommunication() As UniversalCommunicationType

        <System.Xml.Serialization.XmlElementAttribute("LogoAssociatedSpecifiedBinaryFile")>
        Public Property LogoAssociatedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PartyRoleCodeType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PartyRoleCodeListAgencyIDContentType = PartyRoleCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PartyRoleCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class LegalOrganizationType

        Public Property LegalClassificationCode() As CodeType

        Public Property Name() As TextType

        Public Property ID() As IDType

        Public Property TradingBusinessName() As TextType

        Public Property PostalTradeAddress() As TradeAddressType

        <System.Xml.Serialization.XmlElementAttribute("AuthorizedLegalRegistration")>
        Public Property AuthorizedLegalRegistration() As LegalRegistrationType()
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeAddressType

        Public Property ID() As IDType

        Public Property PostcodeCode() As CodeType

        Public Property PostOfficeBox() As TextType

        Public Property BuildingName() As TextType

        Public Property LineOne() As TextType

        Public Property LineTwo() As TextType

        Public Property LineThree() As TextType

        Public Property LineFour() As TextType

        Public Property LineFive() As TextType

        Public Property StreetName() As TextType

        Public Property CityName() As TextType

        Public Property CitySubDivisionName() As TextType

        Public Property CountryID() As CountryIDType

        <System.Xml.Serialization.XmlElementAttribute("CountryName")>
        Public Property CountryName() As TextType()

        Public Property CountrySubDivisionID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("CountrySubDivisionName")>
        Public Property CountrySubDivisionName() As TextType()

        Public Property AttentionOf() As TextType

        Public Property CareOf() As TextType

        Public Property BuildingNumber() As TextType

        Public Property DepartmentName() As TextType

        Public Property AdditionalStreetName() As TextType

        Public Property CityID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As AddressTypeCodeType()
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class AddressTypeCodeType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String = "3131"

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AddressTypeCodeListAgencyIDContentType = AddressTypeCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listVersionID() As String = "D22A"

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property name() As String

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AddressTypeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class LegalRegistrationType

        Public Property TypeCode() As CodeType

        Public Property ID() As IDType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeContactType

        Public Property ID() As IDType

        Public Property PersonName() As TextType

        Public Property DepartmentName() As TextType

        Public Property TypeCode() As ContactTypeCodeType

        Public Property JobTitle() As TextType

        Public Property Responsibility() As TextType

        <System.Xml.Serialization.XmlElementAttribute("PersonID")>
        Public Property PersonID() As IDType()

        Public Property TelephoneUniversalCommunication() As UniversalCommunicationType

        Public Property DirectTelephoneUniversalCommunication() As UniversalCommunicationType

        Public Property MobileTelephoneUniversalCommunication() As UniversalCommunicationType

        Public Property FaxUniversalCommunication() As UniversalCommunicationType

        Public Property EmailURIUniversalCommunication() As UniversalCommunicationType

        Public Property TelexUniversalCommunication() As UniversalCommunicationType

        Public Property VOIPUniversalCommunication() As UniversalCommunicationType

        Public Property InstantMessagingUniversalCommunication() As UniversalCommunicationType

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedNote")>
        Public Property SpecifiedNote() As NoteType()

        Public Property SpecifiedContactPerson() As ContactPersonType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class ContactTypeCodeType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As ContactTypeCodeListAgencyIDContentType = ContactTypeCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As ContactFunctionCodeContentType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class UniversalCommunicationType

        Public Property URIID() As IDType

        Public Property ChannelCode() As CommunicationChannelCodeType

        Public Property CompleteNumber() As TextType
    End Class

    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class CommunicationChannelCodeType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As CommunicationChannelCodeListAgencyIDContentType = CommunicationChannelCodeListAgencyIDContentType.Item6

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As CommunicationMeansTypeCodeContentType
    End Class
End Namespace
