' Models a note: an optional subject and content code, any number of content texts and subject
' codes, and an ID. Content and SubjectCode are arrays serialized as repeated elements. The other
' members are single child elements that are left out when Nothing. TradeContactType keeps notes
' in SpecifiedNote.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class NoteType

        Private subjectField As TextType

        Private contentCodeField As CodeType

        ''' <summary>
        ''' Several Content entries each become their own Content element; the class does not join
        ''' them into one text.
        ''' </summary>
        Private contentField() As TextType

        Private subjectCodeField() As CodeType

        Private idField As IDType

        Public Property Subject() As TextType
            Get
                Return Me.subjectField
            End Get
            Set(value As TextType)
                Me.subjectField = value
            End Set
        End Property

        ''' <summary>
        ''' ContentCode and Content are set separately, and nothing here makes one follow the other.
        ''' </summary>
        Public Property ContentCode() As CodeType
            Get
                Return Me.contentCodeField
            End Get
            Set(value As CodeType)
                Me.contentCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Content")>
        Public Property Content() As TextType()
            Get
                Return Me.contentField
            End Get
            Set(value As TextType())
                Me.contentField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty or Nothing array writes no SubjectCode element, and reading such a note gives
        ''' Nothing back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubjectCode")>
        Public Property SubjectCode() As CodeType()
            Get
                Return Me.subjectCodeField
            End Get
            Set(value As CodeType())
                Me.subjectCodeField = value
            End Set
        End Property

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
