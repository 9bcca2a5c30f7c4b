Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
#Disable Warning BC42302 ' Inline documentation structure is not well-formed.

    ''' <summary>
    ''' Information about returnable assets - like Euro pallets and containers - and instructions for disposal
    ''' </summary>
    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class DisposalInstructionsType

        ''' <summary>
        ''' Identifier of material
        ''' </summary>
        Public Property MaterialID As IDType

        ''' <summary>
        ''' Request for recycling - like 'refund' or 'take back'
        ''' </summary>
        <XmlElement("RecyclingDescriptionCode")> _
        Public Property RecyclingDescriptionCode As CodeType()

        ''' <summary>
        ''' A free text desription
        ''' </summary>
        <XmlElement("Description")> _
        Public Property Description As TextType()

        ''' <summary>
        ''' Requires that items are covered by deposit / return scheme and must be returned to supplier
        ''' </summary>
        <XmlElement("RecyclingProcedure")> _
        Public Property RecyclingProcedure() As TextType()

    End Class

    ''' <summary>
    ''' Information about returnable assets like Euro pallets and containers with terms and conditions
    ''' </summary>
    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class ReturnableAssetInstructionsType

        ''' <summary>
        ''' Identifier of material
        ''' </summary>
        <XmlElement("MaterialID")> _
        Public Property MaterialID As IDType()

        ''' <summary>
        ''' Information about terms and conditions for return. This should be only used if value is not per item
        ''' </summary>
        <XmlElement("TermsAndConditionsDescription")> _
        Public Property TermsAndConditionsDescription As TextType()

        ''' <summary>
        ''' Information about terms and conditions for return coded. This should be only used if value is not per item.
        ''' </summary>
        Public Property TermsAndConditionsDescriptionCode As CodeType

        ''' <summary>
        ''' Deposit/Credit value for each unit returned. This should be only used if value is not per item
        ''' </summary>
        <XmlElement("DepositValueSpecifiedAmount")> _
        Public Property DepositValueSpecifiedAmount As AmountType()

        ''' <summary>
        ''' Period of validity for the agreed deposit/credit value
        ''' </summary>
        Public Property DepositValueValiditySpecifiedPeriod() As SpecifiedPeriodType

    End Class

#Enable Warning BC42302 ' Inline documentation structure is not well-formed.
End Namespace
