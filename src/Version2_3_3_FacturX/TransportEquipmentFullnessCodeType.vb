' Maps a transport equipment fullness code for XmlSerializer: the enum Value is the element's text
' and listAgencyID an attribute. The serializer writes listAgencyID only while
' listAgencyIDSpecified is True and sets that flag when the attribute is read.
' LogisticsTransportEquipmentType uses this wrapper for UsedCapacityCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class TransportEquipmentFullnessCodeType
        
        Private listAgencyIDField As TransportEquipmentFullnessCodeListAgencyIDContentType
        
        ''' <summary>
        ''' Gate consulted by naming convention. While it is False, listAgencyID is not written,
        ''' whatever the enum field holds.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As TransportEquipmentFullnessCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Gives a defined agency value when the input has no attribute. A new instance still
            ' writes no listAgencyID until the Specified flag is set.
            Me.listAgencyIDField = TransportEquipmentFullnessCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As TransportEquipmentFullnessCodeListAgencyIDContentType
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
        Public Property Value() As TransportEquipmentFullnessCodeContentType
            Get
                ' Serialized as element text from the enum's XML names. Unknown text makes
                ' deserialization throw.
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
