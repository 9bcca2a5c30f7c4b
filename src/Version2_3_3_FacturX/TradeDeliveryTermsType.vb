' Describes delivery terms for XmlSerializer. It carries a delivery type code, descriptions, a
' function code, a discontinuation code, a partial delivery indicator and a related trade
' location. Only Description is an array and repeats its element per entry. Every other member is
' a single optional element, omitted when Nothing. DeliveryTermsCodeType and
' DeliveryTermsFunctionCodeType each carry their own listAgencyID, written only when its Specified
' flag is set. DeliveryDiscontinuationCode uses the general CodeType.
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
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeDeliveryTermsType

        ''' <summary>
        ''' Example: a DeliveryTermsCodeType with only Value assigned yields a DeliveryTypeCode
        ''' element that holds the code as text and has no listAgencyID attribute.
        ''' </summary>
        Private deliveryTypeCodeField As DeliveryTermsCodeType

        Private descriptionField() As TextType

        Private functionCodeField As DeliveryTermsFunctionCodeType

        Private deliveryDiscontinuationCodeField As CodeType

        ''' <summary>
        ''' Holds an IndicatorType object, not a Boolean. Leaving it Nothing omits the element
        ''' entirely instead of writing a false value.
        ''' </summary>
        Private partialDeliveryAllowedIndicatorField As IndicatorType

        Private relevantTradeLocationField As TradeLocationType

        Public Property DeliveryTypeCode() As DeliveryTermsCodeType
            Get
                Return Me.deliveryTypeCodeField
            End Get
            Set
                Me.deliveryTypeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        Public Property FunctionCode() As DeliveryTermsFunctionCodeType
            Get
                Return Me.functionCodeField
            End Get
            Set
                Me.functionCodeField = Value
            End Set
        End Property

        Public Property DeliveryDiscontinuationCode() As CodeType
            Get
                Return Me.deliveryDiscontinuationCodeField
            End Get
            Set
                Me.deliveryDiscontinuationCodeField = Value
            End Set
        End Property

        Public Property PartialDeliveryAllowedIndicator() As IndicatorType
            Get
                Return Me.partialDeliveryAllowedIndicatorField
            End Get
            Set
                Me.partialDeliveryAllowedIndicatorField = Value
            End Set
        End Property

        Public Property RelevantTradeLocation() As TradeLocationType
            Get
                Return Me.relevantTradeLocationField
            End Get
            Set
                Me.relevantTradeLocationField = Value
            End Set
        End Property
    End Class
End Namespace
