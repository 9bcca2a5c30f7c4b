' Models the line-level document block of a trade line item for XmlSerializer: a line identifier,
' a status code, a status reason code and any number of notes. Each property stores and returns
' its field unchanged, with no check, so whatever a caller assigns is exactly what gets written.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class DocumentLineDocumentType

        Private lineIDField As IDType

        ''' <summary>
        ''' Uses the qualified LineStatusCodeType, whose value is written as element text, while the
        ''' reason below is a plain CodeType.
        ''' </summary>
        Private lineStatusCodeField As LineStatusCodeType

        Private lineStatusReasonCodeField As CodeType

        ''' <summary>
        ''' Nothing means no IncludedNote elements are written. Otherwise each array entry becomes
        ''' its own IncludedNote element directly under this one, with no wrapping element.
        ''' </summary>
        Private includedNoteField() As NoteType

        '''<remarks/>
        Public Property LineID() As IDType
            Get
                Return Me.lineIDField
            End Get
            Set(value As IDType)
                Me.lineIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineStatusCode() As LineStatusCodeType
            Get
                Return Me.lineStatusCodeField
            End Get
            Set(value As LineStatusCodeType)
                Me.lineStatusCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineStatusReasonCode() As CodeType
            Get
                Return Me.lineStatusReasonCodeField
            End Get
            Set(value As CodeType)
                Me.lineStatusReasonCodeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("IncludedNote")>
        Public Property IncludedNote() As NoteType()
            Get
                Return Me.includedNoteField
            End Get
            Set(value As NoteType())
                Me.includedNoteField = value
            End Set
        End Property
    End Class

End Namespace
