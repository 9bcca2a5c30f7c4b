' Classes that XmlSerializer maps to parts of a UN/CEFACT trade document: a transaction holding
' line items plus header agreement, delivery and settlement; the exchanged-document header with
' its notes, references, authentication and attachments; and a context parameter carrying a
' document version. Each class keeps one private backing field per member and exposes it through a
' plain property with no checks, so the serializer reads and writes state only through those
' properties. Types nest: ExchangedDocumentType holds a DocumentAuthenticationType and a
' MessageFunctionCodeType, and DocumentContextParameterType holds a DocumentVersionType. Only
' MessageFunctionCodeType has a constructor, and only it has a Specified flag, which decides
' whether its attribute is written.
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

#Region "ElementTypes"
    ''' <remarks/>
    <System.Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class SupplyChainTradeTransactionType
        Inherits Object

        ''' <summary>
        ''' XmlElement flattens this array, so each item becomes its own
        ''' IncludedSupplyChainTradeLineItem element directly under the transaction, with no wrapper
        ''' element. Nothing or an empty array writes no line items. On reading, the serializer
        ''' builds the array from all such sibling elements in document order.
        ''' </summary>
        Private includedSupplyChainTradeLineItemField() As SupplyChainTradeLineItemType

        ''' <summary>
        ''' Agreement, delivery and settlement are each a single child element. When a field is
        ''' Nothing its element is left out of the output, and when the element is absent on reading
        ''' the field stays Nothing, so callers must check for Nothing before reading nested values.
        ''' </summary>
        Private applicableHeaderTradeAgreementField As HeaderTradeAgreementType

        Private applicableHeaderTradeDeliveryField As HeaderTradeDeliveryType

        Private applicableHeaderTradeSettlementField As HeaderTradeSettlementType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainTradeLineItem")> _
        Public Property IncludedSupplyChainTradeLineItem() As SupplyChainTradeLineItemType()
            Get
                ' Returns the stored array itself, not a copy, so changing its items changes what
                ' this object serializes.
                Return Me.includedSupplyChainTradeLineItemField
            End Get
            Set(value As SupplyChainTradeLineItemType())
                ' Keeps the caller's array reference. Items replaced later in that same array show
                ' up in this object too.
                Me.includedSupplyChainTradeLineItemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeAgreement() As HeaderTradeAgreementType
            Get
                Return Me.applicableHeaderTradeAgreementField
            End Get
            Set(value As HeaderTradeAgreementType)
                Me.applicableHeaderTradeAgreementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeDelivery() As HeaderTradeDeliveryType
            Get
                Return Me.applicableHeaderTradeDeliveryField
            End Get
            Set(value As HeaderTradeDeliveryType)
                Me.applicableHeaderTradeDeliveryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeSettlement() As HeaderTradeSettlementType
            Get
                Return Me.applicableHeaderTradeSettlementField
            End Get
            Set(value As HeaderTradeSettlementType)
                ' Last of the four members. No Order is set on any of them, so their element
                ' sequence follows the member order the serializer reflects.
                Me.applicableHeaderTradeSettlementField = value
            End Set
        End Property
    End Class

    ''' <remarks/>
    <System.Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class DocumentAuthenticationType
        Inherits Object

        ''' <summary>
        ''' ActualDateTime, ID, Signatory and SignatoryImageBinaryObject are each written once, or
        ''' not at all when Nothing.
        ''' </summary>
        Private actualDateTimeField As DateTimeType

        Private iDField As IDType

        ''' <summary>
        ''' Information is flattened like CategoryCode below, so one authentication block may carry
        ''' several Information elements one after another. Nothing writes none.
        ''' </summary>
        Private informationField() As TextType

        Private signatoryField As TextType

        Private signatoryImageBinaryObjectField As BinaryObjectType

        ''' <summary>
        ''' Repeated CategoryCode elements come from this array in index order. For example, an
        ''' array of two codes yields two consecutive CategoryCode elements.
        ''' </summary>
        Private categoryCodeField() As CodeType

        '''<remarks/>
        Public Property ActualDateTime() As DateTimeType
            Get
                Return Me.actualDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.actualDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Information")> _
        Public Property Information() As TextType()
            Get
                Return Me.informationField
            End Get
            Set(value As TextType())
                Me.informationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Signatory() As TextType
            Get
                Return Me.signatoryField
            End Get
            Set(value As TextType)
                Me.signatoryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatoryImageBinaryObject() As BinaryObjectType
            Get
                Return Me.signatoryImageBinaryObjectField
            End Get
            Set(value As BinaryObjectType)
                Me.signatoryImageBinaryObjectField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CategoryCode")> _
        Public Property CategoryCode() As CodeType()
            Get
                Return Me.categoryCodeField
            End Get
            Set(value As CodeType())
                ' Stores the reference as given. Assigning Nothing drops every CategoryCode
                ' element from later output.
                Me.categoryCodeField = value
            End Set
        End Property
    End Class

    ''' <remarks/>
    <System.Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class MessageFunctionCodeType
        Inherits Object

        ''' <summary>
        ''' Value for the listAgencyID attribute. The constructor sets it to Item6, but it is
        ''' written only while listAgencyIDFieldSpecified is True.
        ''' </summary>
        Private listAgencyIDField As MessageFunctionCodeListAgencyIDContentType

        ''' <summary>
        ''' Backing flag for the serializer's Specified convention for listAgencyID. Its Boolean
        ''' default of False keeps the attribute out of the output until a caller sets it. On
        ''' reading, the serializer sets it to True only when the attribute is present.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        ''' <summary>
        ''' Code written as the element's own text content through the XmlText property Value,
        ''' alongside the optional attribute.
        ''' </summary>
        Private valueField As MessageFunctionCodeContentType

        ''' <summary>
        ''' XmlSerializer needs this parameterless constructor to create instances. It runs before
        ''' any XML is read, so a document without the attribute leaves Item6 in the field while the
        ''' Specified flag stays False.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' Worked case: a new instance serialized without touching listAgencyIDSpecified
            ' produces no listAgencyID attribute despite this default. Setting the flag to True
            ' writes the Item6 member in its serialized form.
            Me.listAgencyIDField = MessageFunctionCodeListAgencyIDContentType.Item6
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property listAgencyID() As MessageFunctionCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As MessageFunctionCodeListAgencyIDContentType)
                ' Setting the value does not set the Specified flag. Both must be set for the
                ' attribute to appear.
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as a node of its own. The serializer still
        ''' pairs it by name with listAgencyID to decide whether that attribute is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As MessageFunctionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As MessageFunctionCodeContentType)
                ' Becomes the element's text when serializing. The attribute and the text are
                ' independent, so one can be set without the other.
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <remarks/>
    <System.Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ExchangedDocumentType
        Inherits Object

        ''' <summary>
        ''' Header members follow. No Order is given on any member, so elements come out in the
        ''' member order the serializer reflects, and moving properties here can change the element
        ''' sequence in the XML.
        ''' </summary>
        Private iDField As IDType

        ''' <summary>
        ''' Name is an array flattened into repeated Name elements, as are LanguageID,
        ''' RequestedResponseTypeCode, IncludedNote, ReferenceReferencedDocument and
        ''' AttachedSpecifiedBinaryFile below. Each writes nothing when Nothing or empty.
        ''' </summary>
        Private nameField() As TextType

        Private typeCodeField As DocumentCodeType

        Private issueDateTimeField As DateTimeType

        Private copyIndicatorField As IndicatorType

        Private purposeField As TextType

        Private controlRequirementIndicatorField As IndicatorType

        Private languageIDField() As IDType

        ''' <summary>
        ''' Holds a MessageFunctionCodeType, so the listAgencyID attribute appears on PurposeCode
        ''' only when that instance's Specified flag is True, whatever its listAgencyID value.
        ''' </summary>
        Private purposeCodeField As MessageFunctionCodeType

        Private revisionDateTimeField As DateTimeType

        Private versionIDField As IDType

        Private globalIDField As IDType

        Private revisionIDField As IDType

        Private previousRevisionIDField As IDType

        Private categoryCodeField As CodeType

        Private requestedResponseTypeCodeField() As CodeType

        Private creationDateTimeField As FormattedDateTimeType

        Private firstVersionIssueDateTimeField As DateTimeType

        Private subtypeCodeField As CodeType

        ''' <summary>
        ''' Each NoteType in this array becomes one IncludedNote element, in index order. For
        ''' example, three notes give three consecutive IncludedNote elements.
        ''' </summary>
        Private includedNoteField() As NoteType

        Private referenceReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' Nested authentication block. Its single members and flattened arrays are written inside
        ''' one SignatoryDocumentAuthentication element, or the whole block is omitted when this is
        ''' Nothing.
        ''' </summary>
        Private signatoryDocumentAuthenticationField As DocumentAuthenticationType

        Private effectiveSpecifiedPeriodField As SpecifiedPeriodType

        Private issuerTradePartyField As TradePartyType

        ''' <summary>
        ''' Last header member. With the serializer's reflected member order, attached files are
        ''' written after IssuerTradeParty.
        ''' </summary>
        Private attachedSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Name")> _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set(value As TextType())
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeCode() As DocumentCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As DocumentCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IssueDateTime() As DateTimeType
            Get
                Return Me.issueDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.issueDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CopyIndicator() As IndicatorType
            Get
                Return Me.copyIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.copyIndicatorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Purpose() As TextType
            Get
                Return Me.purposeField
            End Get
            Set(value As TextType)
                Me.purposeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ControlRequirementIndicator() As IndicatorType
            Get
                Return Me.controlRequirementIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.controlRequirementIndicatorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LanguageID")> _
        Public Property LanguageID() As IDType()
            Get
                Return Me.languageIDField
            End Get
            Set(value As IDType())
                Me.languageIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PurposeCode() As MessageFunctionCodeType
            Get
                Return Me.purposeCodeField
            End Get
            Set(value As MessageFunctionCodeType)
                Me.purposeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RevisionDateTime() As DateTimeType
            Get
                Return Me.revisionDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.revisionDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property VersionID() As IDType
            Get
                Return Me.versionIDField
            End Get
            Set(value As IDType)
                Me.versionIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GlobalID() As IDType
            Get
                Return Me.globalIDField
            End Get
            Set(value As IDType)
                Me.globalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RevisionID() As IDType
            Get
                Return Me.revisionIDField
            End Get
            Set(value As IDType)
                Me.revisionIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PreviousRevisionID() As IDType
            Get
                Return Me.previousRevisionIDField
            End Get
            Set(value As IDType)
                Me.previousRevisionIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CategoryCode() As CodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set(value As CodeType)
                Me.categoryCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedResponseTypeCode")> _
        Public Property RequestedResponseTypeCode() As CodeType()
            Get
                Return Me.requestedResponseTypeCodeField
            End Get
            Set(value As CodeType())
                Me.requestedResponseTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CreationDateTime() As FormattedDateTimeType
            Get
                Return Me.creationDateTimeField
            End Get
            Set(value As FormattedDateTimeType)
                Me.creationDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FirstVersionIssueDateTime() As DateTimeType
            Get
                Return Me.firstVersionIssueDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.firstVersionIssueDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubtypeCode() As CodeType
            Get
                Return Me.subtypeCodeField
            End Get
            Set(value As CodeType)
                Me.subtypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedNote")> _
        Public Property IncludedNote() As NoteType()
            Get
                Return Me.includedNoteField
            End Get
            Set(value As NoteType())
                Me.includedNoteField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ReferenceReferencedDocument")> _
        Public Property ReferenceReferencedDocument() As ReferencedDocumentType()
            Get
                ' Returns the live array, so adding or removing references means assigning a new
                ' array through the setter, because arrays have a fixed length.
                Return Me.referenceReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.referenceReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatoryDocumentAuthentication() As DocumentAuthenticationType
            Get
                Return Me.signatoryDocumentAuthenticationField
            End Get
            Set(value As DocumentAuthenticationType)
                Me.signatoryDocumentAuthenticationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EffectiveSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.effectiveSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.effectiveSpecifiedPeriodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IssuerTradeParty() As TradePartyType
            Get
                Return Me.issuerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.issuerTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AttachedSpecifiedBinaryFile")> _
        Public Property AttachedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.attachedSpecifiedBinaryFileField
            End Get
            Set(value As SpecifiedBinaryFileType())
                ' Stores the reference. A later Nothing assignment removes every
                ' AttachedSpecifiedBinaryFile element from the output.
                Me.attachedSpecifiedBinaryFileField = value
            End Set
        End Property
    End Class

    ''' <remarks/>
    <System.Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class DocumentVersionType
        Inherits Object

        ''' <summary>
        ''' Three single elements, each left out when Nothing. This type appears as
        ''' SpecifiedDocumentVersion inside DocumentContextParameterType.
        ''' </summary>
        Private iDField As IDType

        Private nameField As TextType

        Private issueDateTimeField As DateTimeType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IssueDateTime() As DateTimeType
            Get
                Return Me.issueDateTimeField
            End Get
            Set(value As DateTimeType)
                ' IssueDateTime is of the same type as the header's IssueDateTime, so a value can
                ' be assigned from one to the other directly. Both fields then point to the same
                ' object.
                Me.issueDateTimeField = value
            End Set
        End Property
    End Class

    ''' <remarks/>
    <System.Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class DocumentContextParameterType
        Inherits Object

        ''' <summary>
        ''' ID and Value are single child elements. No XmlText is applied here, unlike
        ''' MessageFunctionCodeType.Value, so this Value serializes as a Value element and not as
        ''' text content.
        ''' </summary>
        Private iDField As IDType

        Private valueField As TextType

        ''' <summary>
        ''' Nests one DocumentVersionType. When this is Nothing, the whole SpecifiedDocumentVersion
        ''' element and all its children are left out.
        ''' </summary>
        Private specifiedDocumentVersionField As DocumentVersionType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Value() As TextType
            Get
                Return Me.valueField
            End Get
            Set(value As TextType)
                ' Stores the TextType reference without copying it, so sharing one instance
                ' between parameters makes changes show in both.
                Me.valueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedDocumentVersion() As DocumentVersionType
            Get
                Return Me.specifiedDocumentVersionField
            End Get
            Set(value As DocumentVersionType)
                ' Assigning a DocumentVersionType here links it by reference, so edits to that
                ' version object after assignment still affect what this parameter serializes.
                Me.specifiedDocumentVersionField = value
            End Set
        End Property
    End Class

#End Region

End Namespace
