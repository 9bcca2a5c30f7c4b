' Models a payment card as optional child elements: identifier, type, holder name, two dates, a
' verification number, credit amounts, an interest rate, an issuer name and a description. The two
' amount properties are arrays marked with XmlElementAttribute. Each entry becomes its own
' repeated CreditLimitAmount or CreditAvailableAmount element with no wrapper element, and a
' Nothing or empty array writes none. Nothing here checks the dates, the amounts or the
' verification number.
Namespace Version2_3_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeSettlementFinancialCardType

        ''' <summary>
        ''' This is Nothing by default, meaning no MicrochipIndicator element is written, and the
        ''' class records no default of its own.
        ''' </summary>
        Private microchipIndicatorField As IndicatorType

        Private idField As IDType

        Private typeCodeField As CodeType

        Private cardholderNameField As TextType

        ''' <summary>
        ''' ExpiryDate is a DateType, while ValidFromDateTime below is a
        ''' DateOnlyFormattedDateTimeType, so the two dates are written with different XML
        ''' structures.
        ''' </summary>
        Private expiryDateField As DateType

        ''' <summary>
        ''' This holds a NumericType, and no range or digit-count check is applied to it here.
        ''' </summary>
        Private verificationNumericField As NumericType

        Private validFromDateTimeField As DateOnlyFormattedDateTimeType

        ''' <summary>
        ''' Two entries produce two CreditLimitAmount sibling elements in array order. On reading,
        ''' the array is rebuilt from however many of those elements appear.
        ''' </summary>
        Private creditLimitAmountField() As AmountType

        Private creditAvailableAmountField() As AmountType

        ''' <summary>
        ''' This is a single PercentType, not an array, unlike the two amount fields above it.
        ''' </summary>
        Private interestRatePercentField As PercentType

        Private issuingCompanyNameField As TextType

        Private descriptionField As TextType

        '''<remarks/>
        Public Property MicrochipIndicator() As IndicatorType
            Get
                Return Me.microchipIndicatorField
            End Get
            Set
                Me.microchipIndicatorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CardholderName() As TextType
            Get
                Return Me.cardholderNameField
            End Get
            Set
                Me.cardholderNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExpiryDate() As DateType
            Get
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property VerificationNumeric() As NumericType
            Get
                Return Me.verificationNumericField
            End Get
            Set
                Me.verificationNumericField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ValidFromDateTime() As DateOnlyFormattedDateTimeType
            Get
                Return Me.validFromDateTimeField
            End Get
            Set
                Me.validFromDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CreditLimitAmount")>
        Public Property CreditLimitAmount() As AmountType()
            Get
                Return Me.creditLimitAmountField
            End Get
            Set
                ' The array is stored as passed and nothing here appends to it, so adding an entry
                ' means assigning a new array.
                Me.creditLimitAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CreditAvailableAmount")>
        Public Property CreditAvailableAmount() As AmountType()
            Get
                Return Me.creditAvailableAmountField
            End Get
            Set
                ' CreditAvailableAmount is independent of CreditLimitAmount, so either array may
                ' be Nothing while the other is set.
                Me.creditAvailableAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InterestRatePercent() As PercentType
            Get
                Return Me.interestRatePercentField
            End Get
            Set
                Me.interestRatePercentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IssuingCompanyName() As TextType
            Get
                Return Me.issuingCompanyNameField
            End Get
            Set
                Me.issuingCompanyNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
End Namespace
