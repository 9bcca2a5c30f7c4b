' Describes the context a document is exchanged in: a test indicator plus two context parameters,
' one for the business process and one for the guideline the document follows. XmlSerializer
' writes them as child elements in the reusable aggregate namespace and skips any left Nothing.
' All three properties just store and return their fields.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class ExchangedDocumentContextType

        Private testIndicatorField As IndicatorType

        ''' <summary>
        ''' Both parameters share DocumentContextParameterType, so only the property that holds one
        ''' decides whether it is written as the business process element or the guideline element.
        ''' </summary>
        Private businessProcessSpecifiedDocumentContextParameterField As DocumentContextParameterType

        Private guidelineSpecifiedDocumentContextParameterField As DocumentContextParameterType

        '''<remarks/>
        Public Property TestIndicator() As IndicatorType
            Get
                Return Me.testIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.testIndicatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Nothing drops the BusinessProcessSpecifiedDocumentContextParameter element; the
        ''' guideline parameter below is set independently.
        ''' </summary>
        Public Property BusinessProcessSpecifiedDocumentContextParameter() As DocumentContextParameterType
            Get
                Return Me.businessProcessSpecifiedDocumentContextParameterField
            End Get
            Set(value As DocumentContextParameterType)
                Me.businessProcessSpecifiedDocumentContextParameterField = value
            End Set
        End Property

        Public Property GuidelineSpecifiedDocumentContextParameter() As DocumentContextParameterType
            Get
                Return Me.guidelineSpecifiedDocumentContextParameterField
            End Get
            Set(value As DocumentContextParameterType)
                Me.guidelineSpecifiedDocumentContextParameterField = value
            End Set
        End Property
    End Class

End Namespace
