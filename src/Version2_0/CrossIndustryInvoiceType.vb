Namespace Version2_0

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100"), _
     System.Xml.Serialization.XmlRootAttribute("CrossIndustryInvoice", [Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100", IsNullable:=False)> _
    Partial Public Class CrossIndustryInvoiceType

        ''' <summary>
        ''' XmlRoot gives this class the document element name CrossIndustryInvoice rather than the
        ''' class name, and IsNullable False means no xsi:nil root is written. Within this file it
        ''' is the one type mapped as a root, so it is the type to hand to XmlSerializer for a whole
        ''' document. Its properties are written in declaration order: context, then document, then
        ''' transaction. Reordering them changes the element order in the output.
        ''' </summary>
        Private exchangedDocumentContextField As ExchangedDocumentContextType
        Private exchangedDocumentField As ExchangedDocumentType
        Private supplyChainTradeTransactionField As SupplyChainTradeTransactionType

        '''<remarks/>
        Public Property ExchangedDocumentContext() As ExchangedDocumentContextType
            Get
                Return Me.exchangedDocumentContextField
            End Get
            Set(value As ExchangedDocumentContextType)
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
        ''' A Nothing here, or in either parameter below, leaves that child element out of the
        ''' written XML.
        ''' </summary>
        Private testIndicatorField As IndicatorType
        ''' <summary>
        ''' Both parameters share one type and are told apart only by their element names. Because
        ''' the setters store whatever reference they are given, one instance assigned to both is
        ''' written twice, and a change made through either property shows in both.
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

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class DocumentContextParameterType

        ''' <summary>
        ''' The ID element is the whole content of a context parameter. Leaving it Nothing writes an
        ''' empty parameter element.
        ''' </summary>
        Private iDField As IDType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ExchangedDocumentType

        ''' <summary>
        ''' The header fields below are written in this order, ending with the effective period; a
        ''' Nothing field is skipped without affecting the others.
        ''' </summary>
        Private iDField As IDType
        Private nameField As TextType
        Private typeCodeField As DocumentCodeType
        ''' <summary>
        ''' The issue date sits two levels deep: an IssueDateTime element wraps a DateTimeString
        ''' element, which holds the format attribute and the raw text.
        ''' </summary>
        Private issueDateTimeField As DateTimeType
        Private copyIndicatorField As IndicatorType
        ''' <summary>
        ''' XmlElement on an array flattens it, so each item becomes its own LanguageID element with
        ''' no wrapper. An array of two IDType objects writes two sibling LanguageID elements
        ''' directly inside the document element, and Nothing writes none.
        ''' </summary>
        Private languageIDField() As IDType
        ''' <summary>
        ''' Flattened the same way, as repeated IncludedNote elements. The field stays Nothing until
        ''' it is set, so code that loops over it has to check for Nothing first.
        ''' </summary>
        Private includedNoteField() As NoteType
        Private effectiveSpecifiedPeriodField As SpecifiedPeriodType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeCode() As DocumentCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As DocumentCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IssueDateTime() As DateTimeType
            Get
                Return Me.issueDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.issueDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CopyIndicator() As IndicatorType
            Get
                Return Me.copyIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.copyIndicatorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LanguageID")> _
        Public Property LanguageID() As IDType()
            Get
                Return Me.languageIDField
            End Get
            Set(value As IDType())
                ' Only the array reference is stored, so later changes the caller makes to that
                ' array's items show up here.
                Me.languageIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedNote")> _
        Public Property IncludedNote() As NoteType()
            Get
                Return Me.includedNoteField
            End Get
            Set(value As NoteType())
                Me.includedNoteField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EffectiveSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.effectiveSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.effectiveSpecifiedPeriodField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class NoteType

        ''' <summary>
        ''' The elements come out as ContentCode, Content, SubjectCode. Both codes share CodeType
        ''' and are told apart only by element name.
        ''' </summary>
        Private contentCodeField As CodeType
        Private contentField As TextType
        Private subjectCodeField As CodeType

        '''<remarks/>
        Public Property ContentCode() As CodeType
            Get
                Return Me.contentCodeField
            End Get
            Set(value As CodeType)
                Me.contentCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Content() As TextType
            Get
                Return Me.contentField
            End Get
            Set(value As TextType)
                Me.contentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubjectCode() As CodeType
            Get
                Return Me.subjectCodeField
            End Get
            Set(value As CodeType)
                Me.subjectCodeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class SupplyChainTradeTransactionType

        ''' <summary>
        ''' Line items are flattened into repeated IncludedSupplyChainTradeLineItem elements,
        ''' written before the three header parts because they are declared first. A Nothing or
        ''' empty array writes no line items at all.
        ''' </summary>
        Private includedSupplyChainTradeLineItemField() As SupplyChainTradeLineItemType
        ''' <summary>
        ''' The agreement, delivery and settlement parts follow in this order. Each is a single
        ''' element that is omitted while Nothing.
        ''' </summary>
        Private applicableHeaderTradeAgreementField As HeaderTradeAgreementType
        Private applicableHeaderTradeDeliveryField As HeaderTradeDeliveryType
        Private applicableHeaderTradeSettlementField As HeaderTradeSettlementType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainTradeLineItem")> _
        Public Property IncludedSupplyChainTradeLineItem() As SupplyChainTradeLineItemType()
            Get
                Return Me.includedSupplyChainTradeLineItemField
            End Get
            Set(value As SupplyChainTradeLineItemType())
                ' Stores the caller's array reference as is; later changes to that array are
                ' visible through this property.
                Me.includedSupplyChainTradeLineItemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeAgreement() As HeaderTradeAgreementType
            Get
                Return Me.applicableHeaderTradeAgreementField
            End Get
            Set(value As HeaderTradeAgreementType)
                Me.applicableHeaderTradeAgreementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeDelivery() As HeaderTradeDeliveryType
            Get
                Return Me.applicableHeaderTradeDeliveryField
            End Get
            Set(value As HeaderTradeDeliveryType)
                Me.applicableHeaderTradeDeliveryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeSettlement() As HeaderTradeSettlementType
            Get
                Return Me.applicableHeaderTradeSettlementField
            End Get
            Set(value As HeaderTradeSettlementType)
                Me.applicableHeaderTradeSettlementField = value
            End Set
        End Property
    End Class
End Namespace
