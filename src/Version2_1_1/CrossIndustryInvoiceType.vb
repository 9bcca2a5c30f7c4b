Namespace Version2_1_1

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100"), _
     System.Xml.Serialization.XmlRootAttribute("CrossIndustryInvoice", [Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100", IsNullable:=False)> _
    Partial Public Class CrossIndustryInvoiceType

        ''' <summary>
        ''' The three fields hold the three child elements of the root CrossIndustryInvoice element.
        ''' XmlSerializer reads and writes them only through the public properties below, not
        ''' through the fields directly. A field left as Nothing produces no element when the
        ''' invoice is written.
        ''' </summary>
        Private exchangedDocumentContextField As ExchangedDocumentContextType
        ''' <summary>
        ''' The document header is kept apart from the context and the transaction. Each can be
        ''' replaced on its own without touching the other two.
        ''' </summary>
        Private exchangedDocumentField As ExchangedDocumentType
        Private supplyChainTradeTransactionField As SupplyChainTradeTransactionType

        '''<remarks/>
        Public Property ExchangedDocumentContext() As ExchangedDocumentContextType
            Get
                ' The property returns the stored reference itself. Changing members of the
                ' returned object therefore changes this invoice.
                Return Me.exchangedDocumentContextField
            End Get
            Set(value As ExchangedDocumentContextType)
                ' The setter stores whatever it is given, including Nothing, and runs no check.
                ' Nothing in this class ensures that a written invoice has a context element.
                Me.exchangedDocumentContextField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExchangedDocument() As ExchangedDocumentType
            Get
                Return Me.exchangedDocumentField
            End Get
            Set(value As ExchangedDocumentType)
                Me.exchangedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SupplyChainTradeTransaction() As SupplyChainTradeTransactionType
            Get
                Return Me.supplyChainTradeTransactionField
            End Get
            Set(value As SupplyChainTradeTransactionType)
                ' Assigning Nothing here drops the whole transaction element from the next
                ' serialization. The header and context elements are still written.
                Me.supplyChainTradeTransactionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ExchangedDocumentContextType

        ''' <summary>
        ''' The XmlType namespace of this class is the ReusableAggregateBusinessInformationEntity
        ''' one. XmlSerializer therefore qualifies these child elements with that namespace, while
        ''' the elements directly under the root take the root's CrossIndustryInvoice namespace.
        ''' </summary>
        Private testIndicatorField As IndicatorType
        Private businessProcessSpecifiedDocumentContextParameterField As DocumentContextParameterType
        ''' <summary>
        ''' The business-process and guideline parameters share DocumentContextParameterType but are
        ''' separate fields. Each maps to its own element name, and setting one never changes the
        ''' other.
        ''' </summary>
        Private guidelineSpecifiedDocumentContextParameterField As DocumentContextParameterType

        '''<remarks/>
        Public Property TestIndicator() As IndicatorType
            Get
                Return Me.testIndicatorField
            End Get
            Set(value As IndicatorType)
                ' The test indicator is stored as given. Leaving it Nothing omits the
                ' TestIndicator element entirely rather than writing an empty one.
                Me.testIndicatorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BusinessProcessSpecifiedDocumentContextParameter() As DocumentContextParameterType
            Get
                Return Me.businessProcessSpecifiedDocumentContextParameterField
            End Get
            Set(value As DocumentContextParameterType)
                Me.businessProcessSpecifiedDocumentContextParameterField = value
            End Set
        End Property

        '''<remarks/>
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
