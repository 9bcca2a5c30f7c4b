' Maps a dangerous-goods packing code element: the enum in Value becomes the element's text, and
' listAgencyID is an optional attribute beside it. Whether that attribute appears is decided by
' listAgencyIDSpecified, which XmlSerializer checks before writing and sets to True when the
' attribute is read. The flag itself carries XmlIgnore, so it never shows up in the XML.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class DangerousGoodsPackagingLevelCodeType
        
        Private listAgencyIDField As DangerousGoodsPackagingLevelCodeListAgencyIDContentType
        
        ''' <summary>
        ''' Boolean default False means a new instance counts the attribute as absent.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As DangerousGoodsPackingCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Default for input that lacks the attribute; because the flag starts False, a newly
            ' built instance writes no listAgencyID until a caller sets listAgencyIDSpecified to
            ' True.
            Me.listAgencyIDField = DangerousGoodsPackagingLevelCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As DangerousGoodsPackagingLevelCodeListAgencyIDContentType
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
        Public Property Value() As DangerousGoodsPackingCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                ' Value here is the setter's implicit argument, not the property, so this stores
                ' the argument.
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
