' Carries a cargo type code as the element's text, with an optional enum-typed listAgencyID
' attribute whose default the constructor sets. XmlSerializer decides whether to write that
' attribute from listAgencyIDSpecified, which it finds by naming convention.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class CargoCategoryCodeType
        
        Private listAgencyIDField As CargoCategoryCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As CargoTypeCodeContentType
        
        Public Sub New()
            MyBase.New
            ' This default alone does not put the attribute in the output, because
            ' listAgencyIDSpecified starts False; a caller must set it True for any listAgencyID
            ' to be written.
            Me.listAgencyIDField = CargoCategoryCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As CargoCategoryCodeListAgencyIDContentType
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
                ' On reading, the serializer sets this True when the attribute is present, so
                ' after a round trip it shows whether the input carried one.
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As CargoTypeCodeContentType
            Get
                ' XmlText makes this enum the element's text content, not a child element.
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
