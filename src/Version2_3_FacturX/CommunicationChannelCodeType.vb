' Wraps a communication channel code so that the enum in Value is written as element text, with an
' optional listAgencyID attribute beside it. The attribute appears only while
' listAgencyIDSpecified is True, so a new instance writes just the code.
' UniversalCommunicationType holds one of these as its ChannelCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class CommunicationChannelCodeType

        Private listAgencyIDField As CommunicationChannelCodeListAgencyIDContentType = CommunicationChannelCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As CommunicationMeansTypeCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As CommunicationChannelCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As CommunicationChannelCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The flag itself is not written to XML. The serializer finds it by its Specified suffix,
        ''' reads it to decide whether listAgencyID is written, and sets it when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Because Value is an enum, it always holds a value, so the element text is written even
        ''' if it was never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As CommunicationMeansTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As CommunicationMeansTypeCodeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
