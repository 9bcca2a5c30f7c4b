' Holds a person's name as three separately settable text parts for use with
' System.Xml.Serialization. Each property reads and writes its own backing field with no checks,
' so the serializer and callers see exactly what was assigned. A part left as Nothing produces no
' element on write, and it stays Nothing after reading a document that lacks it.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti"& _ 
        "ty:100")>  _
    Partial Public Class ContactPersonType
        
        Private givenNameField As TextType
        
        Private middleNameField As TextType
        
        Private familyNameField As TextType
        
        ''' <summary>
        ''' Given, middle and family parts are independent and nothing joins them, so code building
        ''' a display name must handle any of them being Nothing.
        ''' </summary>
        Public Property GivenName() As TextType
            Get
                Return Me.givenNameField
            End Get
            Set
                Me.givenNameField = value
            End Set
        End Property
        
        Public Property MiddleName() As TextType
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property FamilyName() As TextType
            Get
                Return Me.familyNameField
            End Get
            Set
                Me.familyNameField = value
            End Set
        End Property
    End Class
    
End Namespace
