Namespace Version2_3_3_FacturX

    ''' <summary>
    ''' The XmlRoot attribute lets XmlSerializer read and write this class as the document element
    ''' CrossIndustryInvoice in the CrossIndustryInvoice namespace, while each child type carries
    ''' its own XmlType namespace.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100"),
     System.Xml.Serialization.XmlRootAttribute("CrossIndustryInvoice", [Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100", IsNullable:=False)>
    Public Class CrossIndustryInvoiceType

        ''' <summary>
        ''' XmlSerializer writes these four children in declaration order and leaves out any that
        ''' are Nothing, so reordering the properties changes the element sequence of the output.
        ''' </summary>
        Public Property ExchangedDocumentContext() As ExchangedDocumentContextType

        Public Property ExchangedDocument() As ExchangedDocumentType

        Public Property SupplyChainTradeTransaction() As SupplyChainTradeTransactionType

        Public Property ValuationBreakdownStatement() As ValuationBreakdownStatementType
    End Class

    ''' <summary>
    ''' Child elements of this type are qualified with the
    ''' ReusableAggregateBusinessInformationEntity namespace from its XmlType attribute, not with
    ''' the root element's namespace.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ExchangedDocumentContextType

        Public Property SpecifiedTransactionID() As IDType

        Public Property TestIndicator() As IndicatorType

        ''' <summary>
        ''' Each array property marked with an XmlElement attribute is written as repeated sibling
        ''' elements with no wrapper element, one per item; a Nothing array writes nothing, and on
        ''' reading, each occurrence is added to the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BusinessProcessSpecifiedDocumentContextParameter")>
        Public Property BusinessProcessSpecifiedDocumentContextParameter() As DocumentContextParameterType()

        <System.Xml.Serialization.XmlElementAttribute("BIMSpecifiedDocumentContextParameter")>
        Public Property BIMSpecifiedDocumentContextParameter() As DocumentContextParameterType()

        <System.Xml.Serialization.XmlElementAttribute("ScenarioSpecifiedDocumentContextParameter")>
        Public Property ScenarioSpecifiedDocumentContextParameter() As DocumentContextParameterType()

        <System.Xml.Serialization.XmlElementAttribute("ApplicationSpecifiedDocumentContextParameter")>
        Public Property ApplicationSpecifiedDocumentContextParameter() As DocumentContextParameterType()

        <System.Xml.Serialization.XmlElementAttribute("GuidelineSpecifiedDocumentContextParameter")>
        Public Property GuidelineSpecifiedDocumentContextParameter() As DocumentContextParameterType()

        <System.Xml.Serialization.XmlElementAttribute("SubsetSpecifiedDocumentContextParameter")>
        Public Property SubsetSpecifiedDocumentContextParameter() As DocumentContextParameterType()

        ''' <summary>
        ''' Unlike its neighbours, this parameter is a single object rather than an array, so at
        ''' most one such element is written.
        ''' </summary>
        Public Property MessageStandardSpecifiedDocumentContextParameter() As DocumentContextParameterType

        <System.Xml.Serialization.XmlElementAttribute("UserSpecifiedDocumentContextParameter")>
        Public Property UserSpecifiedDocumentContextParameter() As DocumentContextParameterType()
    End Class

End Namespace
