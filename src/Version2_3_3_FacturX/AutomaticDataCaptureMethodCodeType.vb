' Holds one coded value for XmlSerializer, writing it as the element's text with an optional
' listAgencyID attribute beside it. Two properties control the attribute together: listAgencyID
' carries the value, and listAgencyIDSpecified decides whether the serializer writes it at all.
' Both must be set for the attribute to appear. On reading, the serializer fills Value from the
' text and turns the flag on only when the attribute is present in the input.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class AutomaticDataCaptureMethodCodeType

        Private listAgencyIDField As AutomaticDataCaptureMethodCodeListAgencyIDContentType =
        AutomaticDataCaptureMethodCodeListAgencyIDContentType.Item6

        ''' <summary>
        ''' Starts False, so a new instance writes no listAgencyID attribute even though
        ''' listAgencyIDField already holds Item6.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As AutomaticDataCaptureMethodCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AutomaticDataCaptureMethodCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AutomaticDataCaptureMethodCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
