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
    Partial Public Class NoteType

        ''' <summary>
        ''' One note, shared by document headers and line headers. Members are written as
        ''' ContentCode, Content, SubjectCode, and only those that are set appear.
        ''' </summary>
        Private contentCodeField As CodeType

        ''' <summary>
        ''' Content sits between the two codes in the output. When it is Nothing, no Content element
        ''' is written, even if both codes are set.
        ''' </summary>
        Private contentField As TextType

        ''' <summary>
        ''' SubjectCode has the same type as ContentCode, so only the property name decides which of
        ''' the two elements a code lands in.
        ''' </summary>
        Private subjectCodeField As CodeType

        '''<remarks/>
        Public Property ContentCode() As CodeType
            Get
                Return Me.contentCodeField
            End Get
            Set(value As CodeType)
                Me.contentCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Content() As TextType
            Get
                Return Me.contentField
            End Get
            Set(value As TextType)
                Me.contentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubjectCode() As CodeType
            Get
                Return Me.subjectCodeField
            End Get
            Set(value As CodeType)
                ' Setters store the value without checking it. A note whose three members are all
                ' Nothing still writes an empty element for itself when it sits in an IncludedNote
                ' array.
                Me.subjectCodeField = value
            End Set
        End Property
    End Class

End Namespace
