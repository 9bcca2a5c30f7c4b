' Stores one delivery terms function code for XmlSerializer, as element text plus an optional
' listAgencyID attribute. listAgencyID defaults to Item6, but it reaches the output only when
' listAgencyIDSpecified is True. Reading a document sets that flag from whether the attribute was
' present.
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
    Partial Public Class DeliveryTermsFunctionCodeType

        Private listAgencyIDField As DeliveryTermsFunctionCodeListAgencyIDContentType =
        DeliveryTermsFunctionCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As DeliveryTermsFunctionCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As DeliveryTermsFunctionCodeListAgencyIDContentType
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

        ''' <summary>
        ''' Written as the element's character content rather than as a child element. Because the
        ''' type is an enum, input text that matches none of its members makes deserialization fail
        ''' instead of producing a value.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As DeliveryTermsFunctionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
