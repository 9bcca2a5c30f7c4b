' Groups the delivery terms of a trade agreement for XML serialization: a delivery type code,
' repeatable descriptions, a function code, a discontinuation code, a partial-delivery indicator
' and a trade location. HeaderTradeAgreementType holds one instance as
' ApplicableTradeDeliveryTerms. Each single member is written as one child element when not
' Nothing, in declaration order.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradeDeliveryTermsType

    ''' <summary>
    ''' DeliveryTypeCode and FunctionCode use dedicated code classes whose listAgencyID output
    ''' depends on a Specified flag. DeliveryDiscontinuationCode is a plain CodeType.
    ''' </summary>
    Private deliveryTypeCodeField As DeliveryTermsCodeType

    ''' <summary>
    ''' Each entry becomes a separate Description element, and Nothing or an empty array writes
    ''' none.
    ''' </summary>
    Private descriptionField() As TextType

    Private functionCodeField As DeliveryTermsFunctionCodeType

    Private deliveryDiscontinuationCodeField As CodeType

    ''' <summary>
    ''' A single IndicatorType that is omitted while Nothing, so an absent element is kept distinct
    ''' from an explicit indicator value.
    ''' </summary>
    Private partialDeliveryAllowedIndicatorField As IndicatorType

    Private relevantTradeLocationField As TradeLocationType

    '''<remarks/>
    Public Property DeliveryTypeCode() As DeliveryTermsCodeType
        Get
            ' Returns Nothing until a DeliveryTermsCodeType is assigned, since no instance is
            ' created on access.
            Return Me.deliveryTypeCodeField
        End Get
        Set(value As DeliveryTermsCodeType)
            Me.deliveryTypeCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Description")>
    Public Property Description() As TextType()
        Get
            Return Me.descriptionField
        End Get
        Set(value As TextType())
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionCode() As DeliveryTermsFunctionCodeType
        Get
            Return Me.functionCodeField
        End Get
        Set(value As DeliveryTermsFunctionCodeType)
            Me.functionCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DeliveryDiscontinuationCode() As CodeType
        Get
            Return Me.deliveryDiscontinuationCodeField
        End Get
        Set(value As CodeType)
            Me.deliveryDiscontinuationCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PartialDeliveryAllowedIndicator() As IndicatorType
        Get
            Return Me.partialDeliveryAllowedIndicatorField
        End Get
        Set(value As IndicatorType)
            Me.partialDeliveryAllowedIndicatorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RelevantTradeLocation() As TradeLocationType
        Get
            Return Me.relevantTradeLocationField
        End Get
        Set(value As TradeLocationType)
            Me.relevantTradeLocationField = value
        End Set
    End Property
End Class

End Namespace
