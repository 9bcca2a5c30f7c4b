Namespace Version2_3_3_FacturX
    ''' <summary>
    ''' Tax entry. AdvancePaymentType.IncludedTradeTax holds instances of it. Elements are written
    ''' in property declaration order, so moving a property moves its element in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class TradeTaxType

        ''' <summary>
        ''' The amount arrays are held by reference. The setter keeps the caller's array and the
        ''' getter returns that same array, so replacing an item in it afterwards changes what is
        ''' serialized.
        ''' </summary>
        Private calculatedAmountField() As AmountType

        ''' <summary>
        ''' Scalar fields such as this one start as Nothing. A new instance left untouched writes
        ''' none of them, and a deserialized instance leaves Nothing wherever its element was
        ''' absent.
        ''' </summary>
        Private typeCodeField As TaxTypeCodeType

        Private exemptionReasonField As TextType

        ''' <summary>
        ''' CalculatedRate is a RateType. The applicable percent is stored on its own as a
        ''' PercentType field further down.
        ''' </summary>
        Private calculatedRateField As RateType

        Private calculationSequenceNumericField As NumericType

        Private basisQuantityField As QuantityType

        Private basisAmountField() As AmountType

        Private unitBasisAmountField() As AmountType

        Private lineTotalBasisAmountField() As AmountType

        Private allowanceChargeBasisAmountField() As AmountType

        Private categoryCodeField As TaxCategoryCodeType

        Private currencyCodeField As CurrencyCodeType

        ''' <summary>
        ''' Jurisdiction and CategoryName are the TextType arrays. They follow the same rule as the
        ''' amount arrays: one element per array item.
        ''' </summary>
        Private jurisdictionField() As TextType

        Private customsDutyIndicatorField As IndicatorType

        Private exemptionReasonCodeField As CodeType

        Private taxBasisAllowanceRateField As RateType

        Private taxPointDateField As DateType

        Private typeField As TextType

        Private informationAmountField() As AmountType

        Private categoryNameField() As TextType

        ''' <summary>
        ''' DueDateTypeCode uses TimeReferenceCodeType rather than the plain CodeType used by
        ''' ExemptionReasonCode and CalculationMethodCode.
        ''' </summary>
        Private dueDateTypeCodeField As TimeReferenceCodeType

        Private rateApplicablePercentField As PercentType

        Private grandTotalAmountField() As AmountType

        Private calculationMethodCodeField As CodeType

        ''' <summary>
        ''' An array of accounts. Items are written in array order, so item 0 becomes the first
        ''' SpecifiedTradeAccountingAccount element.
        ''' </summary>
        Private specifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private serviceSupplyTradeCountryField As TradeCountryType

        Private buyerRepayableTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType

        ''' <summary>
        ''' Each of the five role account fields holds at most one TradeAccountingAccountType,
        ''' unlike the array above.
        ''' </summary>
        Private sellerPayableTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType

        Private sellerRefundableTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType

        Private buyerDeductibleTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType

        Private buyerNonDeductibleTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType

        ''' <summary>
        ''' Holds TradeLocationType items. A location whose four fields are all left Nothing still
        ''' produces a PlaceApplicableTradeLocation element, just with no child elements.
        ''' </summary>
        Private placeApplicableTradeLocationField() As TradeLocationType

        ''' <summary>
        ''' Each array item becomes a separate CalculatedAmount element. Nothing or an empty array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CalculatedAmount")>
        Public Property CalculatedAmount() As AmountType()
            Get
                ' Returns the stored array, not a copy. A caller can replace items in place, but
                ' resizing creates a new array, and that new array must be assigned back through
                ' the setter to take effect.
                Return Me.calculatedAmountField
            End Get
            Set
                Me.calculatedAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' TypeCode, CategoryCode and DueDateTypeCode wrap enum codes together with their own
        ''' agency attribute. Setting one of them to Nothing omits the whole element.
        ''' </summary>
        Public Property TypeCode() As TaxTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' ExemptionReason is free text, and ExemptionReasonCode further down is a separate
        ''' CodeType element. Both can be set, and nothing here checks that they agree.
        ''' </summary>
        Public Property ExemptionReason() As TextType
            Get
                Return Me.exemptionReasonField
            End Get
            Set
                Me.exemptionReasonField = Value
            End Set
        End Property

        Public Property CalculatedRate() As RateType
            Get
                Return Me.calculatedRateField
            End Get
            Set
                Me.calculatedRateField = Value
            End Set
        End Property

        ''' <summary>
        ''' Written exactly as assigned. This class derives no ordering of tax entries from it.
        ''' </summary>
        Public Property CalculationSequenceNumeric() As NumericType
            Get
                Return Me.calculationSequenceNumericField
            End Get
            Set
                Me.calculationSequenceNumericField = Value
            End Set
        End Property

        ''' <summary>
        ''' BasisQuantity comes between CalculationSequenceNumeric and BasisAmount in the output
        ''' because of where it is declared.
        ''' </summary>
        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set
                Me.basisQuantityField = Value
            End Set
        End Property

        ''' <summary>
        ''' BasisAmount, UnitBasisAmount, LineTotalBasisAmount and AllowanceChargeBasisAmount are
        ''' separate repeating elements. On reading, only the element name, not the position, tells
        ''' them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BasisAmount")>
        Public Property BasisAmount() As AmountType()
            Get
                ' For example, BasisAmount = {a, b} writes two BasisAmount elements, a then b,
                ' before any UnitBasisAmount element.
                Return Me.basisAmountField
            End Get
            Set
                Me.basisAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("UnitBasisAmount")>
        Public Property UnitBasisAmount() As AmountType()
            Get
                Return Me.unitBasisAmountField
            End Get
            Set
                Me.unitBasisAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LineTotalBasisAmount")>
        Public Property LineTotalBasisAmount() As AmountType()
            Get
                Return Me.lineTotalBasisAmountField
            End Get
            Set
                Me.lineTotalBasisAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AllowanceChargeBasisAmount")>
        Public Property AllowanceChargeBasisAmount() As AmountType()
            Get
                Return Me.allowanceChargeBasisAmountField
            End Get
            Set
                Me.allowanceChargeBasisAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' CategoryCode is written after the AllowanceChargeBasisAmount elements and before
        ''' CurrencyCode.
        ''' </summary>
        Public Property CategoryCode() As TaxCategoryCodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set
                Me.categoryCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' CurrencyCodeType gates its agency attribute with listAgencyIDSpecified. Assigning this
        ''' property alone does not write the attribute.
        ''' </summary>
        Public Property CurrencyCode() As CurrencyCodeType
            Get
                ' The getter returns the stored object. Flags set on CurrencyCode after it has
                ' been assigned therefore still affect what is written.
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' On reading, every Jurisdiction element found is gathered into this one array in document
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Jurisdiction")>
        Public Property Jurisdiction() As TextType()
            Get
                Return Me.jurisdictionField
            End Get
            Set
                Me.jurisdictionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Nothing leaves the element out, so a reader sees it as absent rather than as any
        ''' indicator value.
        ''' </summary>
        Public Property CustomsDutyIndicator() As IndicatorType
            Get
                Return Me.customsDutyIndicatorField
            End Get
            Set
                Me.customsDutyIndicatorField = Value
            End Set
        End Property

        Public Property ExemptionReasonCode() As CodeType
            Get
                Return Me.exemptionReasonCodeField
            End Get
            Set
                Me.exemptionReasonCodeField = Value
            End Set
        End Property

        Public Property TaxBasisAllowanceRate() As RateType
            Get
                Return Me.taxBasisAllowanceRateField
            End Get
            Set
                Me.taxBasisAllowanceRateField = Value
            End Set
        End Property

        ''' <summary>
        ''' TaxPointDate and DueDateTypeCode are separate elements. Setting one neither fills nor
        ''' clears the other.
        ''' </summary>
        Public Property TaxPointDate() As DateType
            Get
                Return Me.taxPointDateField
            End Get
            Set
                Me.taxPointDateField = Value
            End Set
        End Property

        ''' <summary>
        ''' The brackets are needed because Type is a Visual Basic keyword. The element is still
        ''' written as Type.
        ''' </summary>
        Public Property [Type]() As TextType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = Value
            End Set
        End Property

        ''' <summary>
        ''' InformationAmount and GrandTotalAmount repeat like the other amount arrays: one element
        ''' per item, none for Nothing or empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InformationAmount")>
        Public Property InformationAmount() As AmountType()
            Get
                Return Me.informationAmountField
            End Get
            Set
                Me.informationAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' CategoryName repeats. Several TextType items give several CategoryName elements for the
        ''' same tax entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CategoryName")>
        Public Property CategoryName() As TextType()
            Get
                Return Me.categoryNameField
            End Get
            Set
                Me.categoryNameField = Value
            End Set
        End Property

        Public Property DueDateTypeCode() As TimeReferenceCodeType
            Get
                Return Me.dueDateTypeCodeField
            End Get
            Set
                Me.dueDateTypeCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' RateApplicablePercent, CalculatedRate and TaxBasisAllowanceRate are independent
        ''' elements. Nothing here keeps them consistent with each other or with the amounts.
        ''' </summary>
        Public Property RateApplicablePercent() As PercentType
            Get
                Return Me.rateApplicablePercentField
            End Get
            Set
                Me.rateApplicablePercentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here sums CalculatedAmount or BasisAmount into GrandTotalAmount. Callers must
        ''' fill it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GrandTotalAmount")>
        Public Property GrandTotalAmount() As AmountType()
            Get
                Return Me.grandTotalAmountField
            End Get
            Set
                Me.grandTotalAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' CalculationMethodCode is a plain CodeType, unlike TypeCode and CategoryCode, which use
        ''' their own code types.
        ''' </summary>
        Public Property CalculationMethodCode() As CodeType
            Get
                Return Me.calculationMethodCodeField
            End Get
            Set
                Me.calculationMethodCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' SpecifiedTradeAccountingAccount repeats. The buyer and seller accounts below are each a
        ''' single element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAccountingAccount")>
        Public Property SpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                ' On reading, this array is built from every SpecifiedTradeAccountingAccount
                ' element found, in document order.
                Return Me.specifiedTradeAccountingAccountField
            End Get
            Set
                Me.specifiedTradeAccountingAccountField = Value
            End Set
        End Property

        ''' <summary>
        ''' Single country element, omitted when Nothing.
        ''' </summary>
        Public Property ServiceSupplyTradeCountry() As TradeCountryType
            Get
                ' It uses TradeCountryType, a different type from the TradeLocationType items in
                ' PlaceApplicableTradeLocation.
                Return Me.serviceSupplyTradeCountryField
            End Get
            Set
                Me.serviceSupplyTradeCountryField = Value
            End Set
        End Property

        ''' <summary>
        ''' The five buyer and seller accounts all use TradeAccountingAccountType and differ only by
        ''' element name. Swapping two values writes each account under the other role, and
        ''' XmlSerializer cannot detect this.
        ''' </summary>
        Public Property BuyerRepayableTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.buyerRepayableTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.buyerRepayableTaxSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        Public Property SellerPayableTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                ' After BuyerRepayable, the role accounts are written in this order:
                ' SellerPayable, SellerRefundable, BuyerDeductible, BuyerNonDeductible.
                Return Me.sellerPayableTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.sellerPayableTaxSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        Public Property SellerRefundableTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.sellerRefundableTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.sellerRefundableTaxSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        Public Property BuyerDeductibleTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.buyerDeductibleTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.buyerDeductibleTaxSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        Public Property BuyerNonDeductibleTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.buyerNonDeductibleTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.buyerNonDeductibleTaxSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        ''' <summary>
        ''' One PlaceApplicableTradeLocation element is written per location. Nothing or an empty
        ''' array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PlaceApplicableTradeLocation")>
        Public Property PlaceApplicableTradeLocation() As TradeLocationType()
            Get
                Return Me.placeApplicableTradeLocationField
            End Get
            Set
                ' The setter keeps the caller's array. Changes made later to that array's items
                ' show up the next time this tax entry is serialized.
                Me.placeApplicableTradeLocationField = Value
            End Set
        End Property
    End Class
End Namespace
