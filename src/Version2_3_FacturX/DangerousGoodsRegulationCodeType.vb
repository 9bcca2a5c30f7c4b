' Carries a dangerous-goods regulation code as element text, with listAgencyID as an optional
' attribute in the qualified-data-type namespace. The attribute's presence follows
' listAgencyIDSpecified rather than its value: setting listAgencyID alone leaves it out of the
' output, and reading a document that carries it sets the flag for the caller.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class DangerousGoodsRegulationCodeType
        
        Private listAgencyIDField As DangerousGoodsRegulationCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum text content with no Specified companion, so as a value type it is always written,
        ''' even when left at the enum's default member.
        ''' </summary>
        Private valueField As DangerousGoodsRegulationCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Same default as the packing-level type; it only shows on output once
            ' listAgencyIDSpecified is set to True.
            Me.listAgencyIDField = DangerousGoodsRegulationCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As DangerousGoodsRegulationCodeListAgencyIDContentType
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
                ' Set this to True whenever listAgencyID should be written, including when the
                ' value is the constructor default.
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DangerousGoodsRegulationCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
