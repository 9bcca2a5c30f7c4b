' Maps a seal condition code for XmlSerializer: Value becomes the element's text and listAgencyID
' an attribute. The serializer writes listAgencyID only when listAgencyIDSpecified is True and
' sets that flag when the attribute is read. LogisticsSealType holds these in its ConditionCode
' array.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class SealConditionCodeType
        
        Private listAgencyIDField As SealConditionCodeListAgencyIDContentType
        
        ''' <summary>
        ''' Naming-convention gate for listAgencyID, hidden from the XML by XmlIgnore. It defaults
        ''' to False, so the attribute is suppressed.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As SealConditionCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Gives a defined value when the input has no listAgencyID. Output still carries no
            ' attribute until listAgencyIDSpecified is made True.
            Me.listAgencyIDField = SealConditionCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As SealConditionCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As SealConditionCodeContentType
            Get
                ' Serialized as element text using the enum's XML names. Unmatched input text
                ' makes deserialization throw.
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
