' Gathers everything about one way of paying. It holds three coded fields whose wrapper types
' carry an optional list-agency attribute, a plain payment method code, repeated information texts
' and identifiers, an optional card, the payer's account, any number of payee accounts, and the
' institutions on both sides. XmlSerializer walks these properties in declaration order and
' recurses into each nested type. The three array properties are written as repeated sibling
' elements, and any property or array left as Nothing simply leaves its elements out. No property
' is checked against another, so keeping the type code consistent with the account data is up to
' callers.
Namespace Version2_3_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeSettlementPaymentMeansType

        ''' <summary>
        ''' The constructor of PaymentMeansChannelCodeType presets listAgencyID, but the nested
        ''' instance writes that attribute only if its listAgencyIDSpecified is true.
        ''' </summary>
        Private paymentChannelCodeField As PaymentMeansChannelCodeType

        Private typeCodeField As PaymentMeansCodeType

        Private guaranteeMethodCodeField As PaymentGuaranteeMeansCodeType

        ''' <summary>
        ''' This is a plain CodeType rather than one of the specialized code classes used by the
        ''' three fields above it.
        ''' </summary>
        Private paymentMethodCodeField As CodeType

        Private informationField() As TextType

        ''' <summary>
        ''' Each IDType entry is written as its own ID element after the Information elements, and
        ''' an empty array writes nothing.
        ''' </summary>
        Private idField() As IDType

        Private applicableTradeSettlementFinancialCardField As TradeSettlementFinancialCardType

        ''' <summary>
        ''' The payer side holds a single DebtorFinancialAccountType, while the payee side below is
        ''' an array, so several payee accounts can be listed but only one payer account.
        ''' </summary>
        Private payerPartyDebtorFinancialAccountField As DebtorFinancialAccountType

        Private payeePartyCreditorFinancialAccountField() As CreditorFinancialAccountType

        Private payerSpecifiedDebtorFinancialInstitutionField As DebtorFinancialInstitutionType

        Private payeeSpecifiedCreditorFinancialInstitutionField As CreditorFinancialInstitutionType

        '''<remarks/>
        Public Property PaymentChannelCode() As PaymentMeansChannelCodeType
            Get
                Return Me.paymentChannelCodeField
            End Get
            Set
                Me.paymentChannelCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeCode() As PaymentMeansCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GuaranteeMethodCode() As PaymentGuaranteeMeansCodeType
            Get
                Return Me.guaranteeMethodCodeField
            End Get
            Set
                Me.guaranteeMethodCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PaymentMethodCode() As CodeType
            Get
                Return Me.paymentMethodCodeField
            End Get
            Set
                Me.paymentMethodCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Information")>
        Public Property Information() As TextType()
            Get
                Return Me.informationField
            End Get
            Set
                Me.informationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ID")>
        Public Property ID() As IDType()
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableTradeSettlementFinancialCard() As TradeSettlementFinancialCardType
            Get
                Return Me.applicableTradeSettlementFinancialCardField
            End Get
            Set
                ' Setting a card neither clears nor checks the account fields, so a card and bank
                ' accounts may be present together.
                Me.applicableTradeSettlementFinancialCardField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayerPartyDebtorFinancialAccount() As DebtorFinancialAccountType
            Get
                Return Me.payerPartyDebtorFinancialAccountField
            End Get
            Set
                Me.payerPartyDebtorFinancialAccountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PayeePartyCreditorFinancialAccount")>
        Public Property PayeePartyCreditorFinancialAccount() As CreditorFinancialAccountType()
            Get
                Return Me.payeePartyCreditorFinancialAccountField
            End Get
            Set
                ' Assigning Nothing removes every PayeePartyCreditorFinancialAccount element from
                ' the next serialization, and a one-element array writes exactly one.
                Me.payeePartyCreditorFinancialAccountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayerSpecifiedDebtorFinancialInstitution() As DebtorFinancialInstitutionType
            Get
                Return Me.payerSpecifiedDebtorFinancialInstitutionField
            End Get
            Set
                Me.payerSpecifiedDebtorFinancialInstitutionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayeeSpecifiedCreditorFinancialInstitution() As CreditorFinancialInstitutionType
            Get
                Return Me.payeeSpecifiedCreditorFinancialInstitutionField
            End Get
            Set
                Me.payeeSpecifiedCreditorFinancialInstitutionField = value
            End Set
        End Property
    End Class
End Namespace
