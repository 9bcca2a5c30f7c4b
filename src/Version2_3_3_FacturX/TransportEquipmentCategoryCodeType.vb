' Maps a transport equipment category code for XmlSerializer: Value becomes element text and
' listAgencyID an optional attribute. The serializer pairs listAgencyID with
' listAgencyIDSpecified, writing the attribute only when the flag is True and setting the flag on
' read. LogisticsTransportEquipmentType uses this wrapper for CategoryCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class TransportEquipmentCategoryCodeType
        
        Private listAgencyIDField As TransportEquipmentCategoryCodeListAgencyIDContentType
        
        ''' <summary>
        ''' Defaults to False, so listAgencyID is suppressed on write until this flag is set.
        ''' XmlIgnore keeps the flag out of the XML.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As TransportEquipmentCategoryCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Survives deserialization of an element without the attribute, because the
            ' constructor runs first. Emitting it still requires listAgencyIDSpecified to be True.
            Me.listAgencyIDField = TransportEquipmentCategoryCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As TransportEquipmentCategoryCodeListAgencyIDContentType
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
        Public Property Value() As TransportEquipmentCategoryCodeContentType
            Get
                ' Written as element text using the enum's XML names. Input text matching none of
                ' them makes deserialization fail.
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
