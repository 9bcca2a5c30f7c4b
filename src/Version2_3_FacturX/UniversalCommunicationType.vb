' Represents one communication endpoint as up to three optional children: a URIID, a channel code
' and a complete number. The class doesn't require either identifier or check them against
' ChannelCode, so the caller chooses which to fill. TradeContactType and TradePartyType use it for
' their telephone, fax, e-mail and URI slots.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class UniversalCommunicationType

        Private uRIIDField As IDType

        Private channelCodeField As CommunicationChannelCodeType

        Private completeNumberField As TextType

        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set(value As IDType)
                Me.uRIIDField = value
            End Set
        End Property

        ''' <summary>
        ''' CommunicationChannelCodeType adds its listAgencyID attribute only when its own Specified
        ''' flag is True.
        ''' </summary>
        Public Property ChannelCode() As CommunicationChannelCodeType
            Get
                Return Me.channelCodeField
            End Get
            Set(value As CommunicationChannelCodeType)
                Me.channelCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' CompleteNumber is free text, so no format is imposed on the number.
        ''' </summary>
        Public Property CompleteNumber() As TextType
            Get
                Return Me.completeNumberField
            End Get
            Set(value As TextType)
                Me.completeNumberField = value
            End Set
        End Property

    End Class

End Namespace
