' Wraps one delivery terms code as element text for XmlSerializer, with an optional list agency
' attribute. The attribute value lives in listAgencyID and starts as Item6. The serializer writes
' it only while listAgencyIDSpecified is True. That flag is itself kept out of the XML, and it is
' set True on reading only when the attribute was present.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class DeliveryTermsCodeType

        Private listAgencyIDField As DeliveryTermsCodeListAgencyIDContentType =
        DeliveryTermsCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As DeliveryTermsCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As DeliveryTermsCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: a fresh instance with only Value assigned serializes with no listAgencyID
        ''' attribute. After listAgencyIDSpecified is set to True, the same object also writes
        ''' listAgencyID from its Item6 default.
        ''' </summary>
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
        Public Property Value() As DeliveryTermsCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
