' Carries a cargo operational category code as the element's text, with an optional enum-typed
' listAgencyID attribute. It follows the same pattern as CargoCategoryCodeType: the constructor
' sets a default, and listAgencyIDSpecified, found by XmlSerializer through its name, controls
' whether the attribute appears at all.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class CargoOperationalCategoryCodeType
        
        Private listAgencyIDField As CargoOperationalCategoryCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As CargoOperationalCategoryCodeContentType
        
        Public Sub New()
            MyBase.New
            ' This default is only written when listAgencyIDSpecified is True, and that flag
            ' starts False, so a new instance writes no attribute.
            Me.listAgencyIDField = CargoOperationalCategoryCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As CargoOperationalCategoryCodeListAgencyIDContentType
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
                ' When reading, the serializer sets this True if the attribute was present; when
                ' writing, False omits listAgencyID whatever its value.
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As CargoOperationalCategoryCodeContentType
            Get
                ' XmlText maps this enum to the element's text content.
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
