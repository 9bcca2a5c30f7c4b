' The part of the ZUGFeRD 1.0 schema (rsm/ram/udt) that holds an invoice's header, parties, totals and positions.
' XmlSerializer skips the elements left out here.
Imports System.Xml.Serialization

Namespace Version1_0

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ferd:CrossIndustryDocument:invoice:1p0"),  _
     System.Xml.Serialization.XmlRootAttribute("CrossIndustryDocument", [Namespace]:="urn:ferd:CrossIndustryDocument:invoice:1p0", IsNullable:=false)>  _
    Partial Public Class CrossIndustryDocumentType

        ''' <summary>
        ''' Holds the document header; the CrossIndustryDocument root element maps to this class
        ''' only in the urn:ferd namespace, so deserializing a root element in another namespace
        ''' fails rather than yielding an empty object.
        ''' </summary>
        Private headerExchangedDocumentField As ExchangedDocumentType

        ''' <summary>
        ''' Holds the trade transaction, which carries the agreement, settlement and line items;
        ''' with no XmlElement attribute the element name is the property name.
        ''' </summary>
        Private specifiedSupplyChainTradeTransactionField As SupplyChainTradeTransactionType

        '''<remarks/>
        Public Property HeaderExchangedDocument() As ExchangedDocumentType
            Get
                ' Getters in these classes return the stored object itself, not a copy, so a
                ' caller that changes the returned header changes this document.
                Return Me.headerExchangedDocumentField
            End Get
            Set(value As ExchangedDocumentType)
                ' The setter accepts Nothing, after which the serializer writes no
                ' HeaderExchangedDocument element.
                Me.headerExchangedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedSupplyChainTradeTransaction() As SupplyChainTradeTransactionType
            Get
                Return Me.specifiedSupplyChainTradeTransactionField
            End Get
            Set(value As SupplyChainTradeTransactionType)
                Me.specifiedSupplyChainTradeTransactionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class ExchangedDocumentType

        ''' <summary>
        ''' Backs ID; like the other members of this class it stays Nothing until set, and
        ''' XmlSerializer writes no element for a member left at Nothing.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' An array mapped with XmlElement("Name"), so each Name child is one entry with no
        ''' wrapping element; two Name elements in the XML give an array of length 2, in document
        ''' order.
        ''' </summary>
        Private nameField() As TextType

        ''' <summary>
        ''' Backs the document type code, whose text is an xs:token.
        ''' </summary>
        Private typeCodeField As DocumentCodeType

        Private issueDateTimeField As DateTimeType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set(value As TextType())
                ' The setter keeps the caller's array reference, so later changes to that array
                ' show up in the serialized output.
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
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class SupplyChainTradeTransactionType

        ''' <summary>
        ''' An array of agreements, each holding its own seller and buyer; a single agreement
        ''' element yields an array of length 1.
        ''' </summary>
        Private applicableSupplyChainTradeAgreementField() As SupplyChainTradeAgreementType

        ''' <summary>
        ''' The header-level settlement; the same SupplyChainTradeSettlementType also appears on
        ''' each line item, so a currency code and totals can be present at both levels.
        ''' </summary>
        Private applicableSupplyChainTradeSettlementField As SupplyChainTradeSettlementType

        ''' <summary>
        ''' Line items as repeated IncludedSupplyChainTradeLineItem elements without a wrapper;
        ''' their order in the array is their order in the XML.
        ''' </summary>
        Private includedSupplyChainTradeLineItemField() As SupplyChainTradeLineItemType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableSupplyChainTradeAgreement")>  _
        Public Property ApplicableSupplyChainTradeAgreement() As SupplyChainTradeAgreementType()
            Get
                ' Until the property is assigned it is Nothing rather than an empty array, so
                ' callers indexing into it must check first.
                Return Me.applicableSupplyChainTradeAgreementField
            End Get
            Set(value As SupplyChainTradeAgreementType())
                Me.applicableSupplyChainTradeAgreementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableSupplyChainTradeSettlement() As SupplyChainTradeSettlementType
            Get
                Return Me.applicableSupplyChainTradeSettlementField
            End Get
            Set(value As SupplyChainTradeSettlementType)
                Me.applicableSupplyChainTradeSettlementField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainTradeLineItem")>  _
        Public Property IncludedSupplyChainTradeLineItem() As SupplyChainTradeLineItemType()
            Get
                ' Callers walking the line items get Nothing rather than an empty array until the
                ' property is assigned.
                Return Me.includedSupplyChainTradeLineItemField
            End Get
            Set(value As SupplyChainTradeLineItemType())
                Me.includedSupplyChainTradeLineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class SupplyChainTradeAgreementType

        ''' <summary>
        ''' Seller and buyer share TradePartyType, so a field added to that class appears on both
        ''' parties.
        ''' </summary>
        Private sellerTradePartyField As TradePartyType

        ''' <summary>
        ''' Left at Nothing, no BuyerTradeParty element is written.
        ''' </summary>
        Private buyerTradePartyField As TradePartyType

        '''<remarks/>
        Public Property SellerTradeParty() As TradePartyType
            Get
                Return Me.sellerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.sellerTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BuyerTradeParty() As TradePartyType
            Get
                Return Me.buyerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.buyerTradePartyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class TradePartyType

        ''' <summary>
        ''' A single Name, unlike the Name arrays of ExchangedDocumentType and TradeProductType, so
        ''' a party serializes at most one Name element.
        ''' </summary>
        Private nameField As TextType

        '''<remarks/>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class SupplyChainTradeSettlementType

        ''' <summary>
        ''' Backs InvoiceCurrencyCode, whose content is token text with no attributes.
        ''' </summary>
        Private invoiceCurrencyCodeField As CurrencyCodeType

        ''' <summary>
        ''' Backs the monetary summation; each of its totals is an array of amounts.
        ''' </summary>
        Private specifiedTradeSettlementMonetarySummationField As TradeSettlementMonetarySummationType

        '''<remarks/>
        Public Property InvoiceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.invoiceCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.invoiceCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeSettlementMonetarySummation() As TradeSettlementMonetarySummationType
            Get
                Return Me.specifiedTradeSettlementMonetarySummationField
            End Get
            Set(value As TradeSettlementMonetarySummationType)
                Me.specifiedTradeSettlementMonetarySummationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class TradeSettlementMonetarySummationType

        ''' <summary>
        ''' Every total in this class is an array mapped by XmlElement to its own element name, so
        ''' repeated elements of one name collect into one array in document order; two
        ''' LineTotalAmount elements give LineTotalAmount a length of 2.
        ''' </summary>
        Private lineTotalAmountField() As AmountType

        Private chargeTotalAmountField() As AmountType

        Private allowanceTotalAmountField() As AmountType

        ''' <summary>
        ''' TaxBasisTotalAmount and the totals below follow the same array rule; none of them is
        ''' computed from the others in this class, so keeping them consistent is left to the code
        ''' that fills them.
        ''' </summary>
        Private taxBasisTotalAmountField() As AmountType

        Private taxTotalAmountField() As AmountType

        Private grandTotalAmountField() As AmountType

        Private totalPrepaidAmountField() As AmountType

        ''' <summary>
        ''' DuePayableAmount, like the other totals, stays Nothing until assigned, and while Nothing
        ''' no DuePayableAmount element is written.
        ''' </summary>
        Private duePayableAmountField() As AmountType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LineTotalAmount")>  _
        Public Property LineTotalAmount() As AmountType()
            Get
                Return Me.lineTotalAmountField
            End Get
            Set(value As AmountType())
                Me.lineTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ChargeTotalAmount")>  _
        Public Property ChargeTotalAmount() As AmountType()
            Get
                Return Me.chargeTotalAmountField
            End Get
            Set(value As AmountType())
                Me.chargeTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AllowanceTotalAmount")>  _
        Public Property AllowanceTotalAmount() As AmountType()
            Get
                Return Me.allowanceTotalAmountField
            End Get
            Set(value As AmountType())
                Me.allowanceTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaxBasisTotalAmount")>  _
        Public Property TaxBasisTotalAmount() As AmountType()
            Get
                Return Me.taxBasisTotalAmountField
            End Get
            Set(value As AmountType())
                Me.taxBasisTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaxTotalAmount")>  _
        Public Property TaxTotalAmount() As AmountType()
            Get
                Return Me.taxTotalAmountField
            End Get
            Set(value As AmountType())
                Me.taxTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GrandTotalAmount")>  _
        Public Property GrandTotalAmount() As AmountType()
            Get
                Return Me.grandTotalAmountField
            End Get
            Set(value As AmountType())
                Me.grandTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TotalPrepaidAmount")>  _
        Public Property TotalPrepaidAmount() As AmountType()
            Get
                Return Me.totalPrepaidAmountField
            End Get
            Set(value As AmountType())
                ' Replaces the whole array; adding a total means assigning a new, longer array,
                ' since an array cannot grow in place.
                Me.totalPrepaidAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DuePayableAmount")>  _
        Public Property DuePayableAmount() As AmountType()
            Get
                Return Me.duePayableAmountField
            End Get
            Set(value As AmountType())
                Me.duePayableAmountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class SupplyChainTradeLineItemType

        ''' <summary>
        ''' Backs the line's delivery, which carries the billed quantity.
        ''' </summary>
        Private specifiedSupplyChainTradeDeliveryField As SupplyChainTradeDeliveryType

        ''' <summary>
        ''' A line-level settlement of the same type as the header's, so it can carry a currency
        ''' code and its own summation for this line.
        ''' </summary>
        Private specifiedSupplyChainTradeSettlementField As SupplyChainTradeSettlementType

        ''' <summary>
        ''' Backs the product, whose names are held as an array.
        ''' </summary>
        Private specifiedTradeProductField As TradeProductType

        '''<remarks/>
        Public Property SpecifiedSupplyChainTradeDelivery() As SupplyChainTradeDeliveryType
            Get
                Return Me.specifiedSupplyChainTradeDeliveryField
            End Get
            Set(value As SupplyChainTradeDeliveryType)
                Me.specifiedSupplyChainTradeDeliveryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedSupplyChainTradeSettlement() As SupplyChainTradeSettlementType
            Get
                Return Me.specifiedSupplyChainTradeSettlementField
            End Get
            Set(value As SupplyChainTradeSettlementType)
                Me.specifiedSupplyChainTradeSettlementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeProduct() As TradeProductType
            Get
                Return Me.specifiedTradeProductField
            End Get
            Set(value As TradeProductType)
                Me.specifiedTradeProductField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class SupplyChainTradeDeliveryType

        ''' <summary>
        ''' Backs BilledQuantity, the only element this delivery type maps.
        ''' </summary>
        Private billedQuantityField As QuantityType

        '''<remarks/>
        Public Property BilledQuantity() As QuantityType
            Get
                Return Me.billedQuantityField
            End Get
            Set(value As QuantityType)
                Me.billedQuantityField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class TradeProductType

        ''' <summary>
        ''' Product names as repeated Name elements; an empty or Nothing array writes no Name
        ''' element.
        ''' </summary>
        Private nameField() As TextType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set(value As TextType())
                ' Stores the array reference given, so the caller and this product share the same
                ' array.
                Me.nameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class DocumentCodeType

        ''' <summary>
        ''' Text of the element as xs:token; the class has no attributes, so the code is the whole
        ''' content.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                ' Stores the code as given; this setter applies no token whitespace rules.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:12")>  _
    Partial Public Class CurrencyCodeType

        ''' <summary>
        ''' Same shape as DocumentCodeType, token text with no attributes; the string is stored as
        ''' given, with no check that it is a valid currency code.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
