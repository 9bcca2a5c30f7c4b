' Maps one code element for XML serialization: the enum in Value becomes the element's text
' content and listAgencyID becomes an optional XML attribute. The constructor presets listAgencyID
' to Item6. XmlSerializer writes that attribute only while listAgencyIDSpecified is True, because
' it follows the "Specified" naming convention. When reading, the serializer sets
' listAgencyIDSpecified to True only if the attribute is present, so a round trip keeps whether or
' not the attribute was there.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
Public Class AutomaticDataCaptureMethodCodeType

    Private listAgencyIDField As AutomaticDataCaptureMethodCodeListAgencyIDContentType

    ''' <summary>
    ''' Backing flag for listAgencyIDSpecified. It starts False, so a newly built instance emits no
    ''' listAgencyID attribute even though the field already holds Item6.
    ''' </summary>
    Private listAgencyIDFieldSpecified As Boolean

    Private valueField As AutomaticDataCaptureMethodCodeContentType

    Public Sub New()
        MyBase.New()
        Me.listAgencyIDField = AutomaticDataCaptureMethodCodeListAgencyIDContentType.Item6
    End Sub

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property listAgencyID() As AutomaticDataCaptureMethodCodeListAgencyIDContentType
        Get
            Return Me.listAgencyIDField
        End Get
        Set(value As AutomaticDataCaptureMethodCodeListAgencyIDContentType)
            Me.listAgencyIDField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property listAgencyIDSpecified() As Boolean
        Get
            Return Me.listAgencyIDFieldSpecified
        End Get
        Set(value As Boolean)
            Me.listAgencyIDFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As AutomaticDataCaptureMethodCodeContentType
        Get
            Return Me.valueField
        End Get
        Set(value As AutomaticDataCaptureMethodCodeContentType)
            Me.valueField = value
        End Set
    End Property
End Class

End Namespace
