' Carries a location function code as the element's text, with an optional listAgencyID attribute
' naming the agency of the code list. The constructor presets the agency value, but XmlSerializer
' writes the attribute only while listAgencyIDSpecified is True, so callers must set both when
' writing. On reading, the serializer sets the flag when the attribute is present.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class LocationFunctionCodeType
        
        Private listAgencyIDField As LocationFunctionCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As LocationFunctionCodeContentType
        
        Public Sub New()
            MyBase.New
            ' This preset is what listAgencyID returns until it is changed. While
            ' listAgencyIDSpecified is still False, the preset is not written to XML.
            Me.listAgencyIDField = LocationFunctionCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As LocationFunctionCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the serializer's Specified naming convention for listAgencyID. XmlIgnore keeps
        ''' the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText writes the enum value as the element's character content rather than as a child
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As LocationFunctionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
    End Class
    
End Namespace
