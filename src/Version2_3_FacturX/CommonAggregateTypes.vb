Namespace Version2_3_FacturX

    ''' <summary>
    ''' Holds period data as a set of optional child values. Each public property wraps one private
    ''' field with no checks, so any combination can be stored, including all Nothing. Nothing links
    ''' StartDateTime, EndDateTime, CompleteDateTime and DurationMeasure: an end before the start,
    ''' or a duration that disagrees with the dates, is kept exactly as given. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SpecifiedPeriodType

        ''' <summary>
        ''' Every field starts as Nothing. A property left at Nothing is omitted by XmlSerializer on
        ''' output, and one stays Nothing on input when its element is absent.
        ''' </summary>
        Private durationMeasureField As MeasureType

        Private inclusiveIndicatorField As IndicatorType

        Private descriptionField As TextType

        Private startDateTimeField As DateTimeType

        Private endDateTimeField As DateTimeType

        Private completeDateTimeField As DateTimeType

        Private openIndicatorField As IndicatorType

        Private seasonalDiscountIndicatorField As IndicatorType

        Private iDField As IDType

        Private nameField As TextType

        Private sequenceNumericField As NumericType

        Private startDateFlexibilityCodeField As CodeType

        Private continuousIndicatorField As IndicatorType

        Private purposeCodeField As CodeType

        ''' <summary>
        ''' Properties here map to child elements in the namespace from the class's
        ''' XmlTypeAttribute. The declaration order follows the generated schema layout, so keep it
        ''' when editing if element order in the output matters.
        ''' </summary>
        Public Property DurationMeasure() As MeasureType
            Get
                Return Me.durationMeasureField
            End Get
            Set
                Me.durationMeasureField = Value
            End Set
        End Property

        Public Property InclusiveIndicator() As IndicatorType
            Get
                Return Me.inclusiveIndicatorField
            End Get
            Set
                Me.inclusiveIndicatorField = Value
            End Set
        End Property

        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' StartDateTime and EndDateTime are stored independently of each other and of
        ''' CompleteDateTime. Which of them a document must supply is decided by the calling code,
        ''' not here.
        ''' </summary>
        Public Property StartDateTime() As DateTimeType
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = Value
            End Set
        End Property

        Public Property EndDateTime() As DateTimeType
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = Value
            End Set
        End Property

        Public Property CompleteDateTime() As DateTimeType
            Get
                Return Me.completeDateTimeField
            End Get
            Set
                Me.completeDateTimeField = Value
            End Set
        End Property

        ''' <summary>
        ''' The four indicator properties are separate IndicatorType values. Leaving one as Nothing
        ''' omits it, which is not the same as setting it to an indicator holding false.
        ''' </summary>
        Public Property OpenIndicator() As IndicatorType
            Get
                Return Me.openIndicatorField
            End Get
            Set
                Me.openIndicatorField = Value
            End Set
        End Property

        Public Property SeasonalDiscountIndicator() As IndicatorType
            Get
                Return Me.seasonalDiscountIndicatorField
            End Get
            Set
                Me.seasonalDiscountIndicatorField = Value
            End Set
        End Property

        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = Value
            End Set
        End Property

        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property

        ''' <summary>
        ''' SequenceNumeric is kept as given; no ordering or uniqueness among periods is enforced
        ''' here.
        ''' </summary>
        Public Property SequenceNumeric() As NumericType
            Get
                Return Me.sequenceNumericField
            End Get
            Set
                Me.sequenceNumericField = Value
            End Set
        End Property

        Public Property StartDateFlexibilityCode() As CodeType
            Get
                Return Me.startDateFlexibilityCodeField
            End Get
            Set
                Me.startDateFlexibilityCodeField = Value
            End Set
        End Property

        Public Property ContinuousIndicator() As IndicatorType
            Get
                Return Me.continuousIndicatorField
            End Get
            Set
                Me.continuousIndicatorField = Value
            End Set
        End Property

        Public Property PurposeCode() As CodeType
            Get
                Return Me.purposeCodeField
            End Get
            Set
                Me.purposeCodeField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds file metadata alongside an optional embedded binary object, as plain get/set pairs
    ''' with no checks. MIMECode, EncodingCode and CharacterSetCode are independent CodeType values
    ''' and are never compared with IncludedBinaryObject, so keeping them consistent with the
    ''' content is up to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SpecifiedBinaryFileType

        Private iDField As IDType

        Private titleField As TextType

        Private authorNameField As TextType

        Private versionIDField As IDType

        Private fileNameField As TextType

        Private uRIIDField As IDType

        Private mIMECodeField As CodeType

        Private encodingCodeField As CodeType

        Private characterSetCodeField As CodeType

        ''' <summary>
        ''' This field and URIID are independent: the content can be embedded, referenced, both or
        ''' neither, and this class accepts any of these.
        ''' </summary>
        Private includedBinaryObjectField As BinaryObjectType

        Private accessField As TextType

        Private descriptionField As TextType

        Private sizeMeasureField As MeasureType

        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = Value
            End Set
        End Property

        Public Property Title() As TextType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = Value
            End Set
        End Property

        Public Property AuthorName() As TextType
            Get
                Return Me.authorNameField
            End Get
            Set
                Me.authorNameField = Value
            End Set
        End Property

        Public Property VersionID() As IDType
            Get
                Return Me.versionIDField
            End Get
            Set
                Me.versionIDField = Value
            End Set
        End Property

        Public Property FileName() As TextType
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = Value
            End Set
        End Property

        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set
                Me.uRIIDField = Value
            End Set
        End Property

        Public Property MIMECode() As CodeType
            Get
                Return Me.mIMECodeField
            End Get
            Set
                Me.mIMECodeField = Value
            End Set
        End Property

        Public Property EncodingCode() As CodeType
            Get
                Return Me.encodingCodeField
            End Get
            Set
                Me.encodingCodeField = Value
            End Set
        End Property

        Public Property CharacterSetCode() As CodeType
            Get
                Return Me.characterSetCodeField
            End Get
            Set
                Me.characterSetCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Assigning this stores the reference given. FileName, SizeMeasure and MIMECode are not
        ''' derived from it and are not updated when it changes.
        ''' </summary>
        Public Property IncludedBinaryObject() As BinaryObjectType
            Get
                Return Me.includedBinaryObjectField
            End Get
            Set
                Me.includedBinaryObjectField = Value
            End Set
        End Property

        Public Property Access() As TextType
            Get
                Return Me.accessField
            End Get
            Set
                Me.accessField = Value
            End Set
        End Property

        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' SizeMeasure is never computed from IncludedBinaryObject. A caller that sets both must
        ''' make sure they agree.
        ''' </summary>
        Public Property SizeMeasure() As MeasureType
            Get
                Return Me.sizeMeasureField
            End Get
            Set
                Me.sizeMeasureField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Two optional values, both Nothing until set and omitted from XML while Nothing; the class
    ''' does no checking of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SpecifiedMarketplaceType

        Private salesMethodCodeField As CodeType

        Private virtualURIIDField As IDType

        Public Property SalesMethodCode() As CodeType
            Get
                Return Me.salesMethodCodeField
            End Get
            Set
                Me.salesMethodCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' VirtualURIID is stored as an IDType without any check that it is a well-formed URI.
        ''' </summary>
        Public Property VirtualURIID() As IDType
            Get
                Return Me.virtualURIIDField
            End Get
            Set
                Me.virtualURIIDField = Value
            End Set
        End Property
    End Class

End Namespace
