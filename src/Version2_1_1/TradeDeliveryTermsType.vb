' Holds the delivery terms referenced by HeaderTradeAgreementType.ApplicableTradeDeliveryTerms as
' one DeliveryTermsCodeType code. Because the property is named DeliveryTypeCode, XmlSerializer
' writes a DeliveryTypeCode element, even though the field holds a delivery terms code.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class TradeDeliveryTermsType

        Private deliveryTypeCodeField As DeliveryTermsCodeType

        '''<remarks/>
        Public Property DeliveryTypeCode() As DeliveryTermsCodeType
            Get
                Return Me.deliveryTypeCodeField
            End Get
            Set(value As DeliveryTermsCodeType)
                Me.deliveryTypeCodeField = value
            End Set
        End Property
    End Class

End Namespace
