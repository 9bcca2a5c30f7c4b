Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class ExchangedDocumentType

        ''' <summary>
        ''' Holds the document's ID element. Like every field in this class it starts as Nothing,
        ''' and XmlSerializer leaves out any element whose reference is still Nothing, so an unset
        ''' ID writes no ID tag at all rather than an empty one.
        ''' </summary>
        Private idField As IDType

        Private nameField As TextType

        Private typeCodeField As DocumentCodeType

        Private issueDateTimeField As DateTimeType

        Private copyIndicatorField As IndicatorType

        Private languageIDField() As IDType

        Private includedNoteField() As NoteType

        Private effectiveSpecifiedPeriodField As SpecifiedPeriodType

        ''' <summary>
        ''' XmlSerializer writes members in declaration order, so the element sequence is ID, Name,
        ''' TypeCode, IssueDateTime, CopyIndicator, LanguageID, IncludedNote,
        ''' EffectiveSpecifiedPeriod. Moving a property changes the order of the XML output.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        Public Property TypeCode() As DocumentCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As DocumentCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        Public Property IssueDateTime() As DateTimeType
            Get
                Return Me.issueDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.issueDateTimeField = value
            End Set
        End Property

        Public Property CopyIndicator() As IndicatorType
            Get
                Return Me.copyIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.copyIndicatorField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array makes each entry a direct LanguageID child, with no wrapping
        ''' container element. Two entries give two consecutive LanguageID elements, and a Nothing
        ''' or empty array writes none.
        ''' </summary>
        <XmlElement("LanguageID")>
        Public Property LanguageID() As IDType()
            Get
                Return Me.languageIDField
            End Get
            Set(value As IDType())
                ' The setter stores the array reference as given. Any later change the caller
                ' makes to that array's slots shows up in the next serialization.
                Me.languageIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Notes are flattened the same way as LanguageID: three notes serialize as three
        ''' IncludedNote siblings. On read, the serializer builds the array from however many of
        ''' these elements appear.
        ''' </summary>
        <XmlElement("IncludedNote")>
        Public Property IncludedNote() As NoteType()
            Get
                Return Me.includedNoteField
            End Get
            Set(value As NoteType())
                Me.includedNoteField = value
            End Set
        End Property

        ''' <summary>
        ''' The period comes last in declaration order, so it is written after all IncludedNote
        ''' elements.
        ''' </summary>
        Public Property EffectiveSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.effectiveSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.effectiveSpecifiedPeriodField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class DocumentContextParameterType

        ''' <summary>
        ''' ID is the only member of this type. When it is left as Nothing, the serialized element
        ''' has no children.
        ''' </summary>
        Private idField As IDType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property
    End Class

End Namespace
