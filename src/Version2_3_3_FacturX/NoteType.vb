' Represents a free-text note with an optional subject, a content code, content text entries,
' subject codes and an identifier, in the shape XmlSerializer expects. Subject and ContentCode
' hold single values, while Content and SubjectCode are arrays flattened into repeated elements.
' The properties only store and return their fields, so no member is checked against another.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class NoteType
        
        Private subjectField As TextType
        
        Private contentCodeField As CodeType
        
        ''' <summary>
        ''' Several Content entries stay separate and nothing concatenates them, so readers of a
        ''' note must join the array themselves if they want one text.
        ''' </summary>
        Private contentField() As TextType
        
        Private subjectCodeField() As CodeType
        
        Private idField As IDType
        
        Public Property Subject() As TextType
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        Public Property ContentCode() As CodeType
            Get
                Return Me.contentCodeField
            End Get
            Set
                Me.contentCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Content")>  _
        Public Property Content() As TextType()
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each code in the array is written as its own SubjectCode element, in array order. A
        ''' Nothing array writes no SubjectCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubjectCode")>  _
        Public Property SubjectCode() As CodeType()
            Get
                Return Me.subjectCodeField
            End Get
            Set
                Me.subjectCodeField = value
            End Set
        End Property
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
End Namespace
