' Describes the debtor's bank for XmlSerializer: a BIC, a clearing system name, a long run of
' national clearing and bank identifiers, a name, an address and a branch. Every member is a plain
' field behind a get/set pair with no checks, so any mix of identifiers may be set at once and
' nothing chooses between them. On write, each non-Nothing property becomes a child element named
' after the property, in declaration order, and Nothing properties are left out. On read, elements
' missing from input leave their properties Nothing.
Namespace Version2_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class DebtorFinancialInstitutionType

        ''' <summary>
        ''' No constructor presets any field, so every member starts as Nothing and a fresh instance
        ''' serializes as an empty element.
        ''' </summary>
        Private bICIDField As IDType

        ''' <summary>
        ''' This is text rather than an identifier, and nothing in this class links it to any of the
        ''' national ID fields that follow.
        ''' </summary>
        Private clearingSystemNameField As TextType

        ''' <summary>
        ''' The national identifier fields from here to polishNationalClearingIDField all share
        ''' IDType, so in the XML only the element name, taken from the property name, tells one
        ''' scheme from another; renaming a property therefore changes the document format. Each is
        ''' independent, and setting one does not clear another.
        ''' </summary>
        Private cHIPSUniversalIDField As IDType

        Private newZealandNCCIDField As IDType

        Private irishNSCIDField As IDType

        Private uKSortCodeIDField As IDType

        Private cHIPSParticipantIDField As IDType

        Private swissBCIDField As IDType

        Private fedwireRoutingNumberIDField As IDType

        Private portugueseNCCIDField As IDType

        Private russianCentralBankIDField As IDType

        Private italianDomesticIDField As IDType

        Private austrianBankleitzahlIDField As IDType

        Private canadianPaymentsAssociationIDField As IDType

        Private sICIDField As IDType

        Private germanBankleitzahlIDField As IDType

        Private spanishDomesticInterbankingIDField As IDType

        Private southAfricanNCCIDField As IDType

        Private hongKongBankIDField As IDType

        Private australianBSBIDField As IDType

        Private indianFinancialSystemIDField As IDType

        Private hellenicBankIDField As IDType

        Private polishNationalClearingIDField As IDType

        ''' <summary>
        ''' Declared between the clearing IDs and the Japanese ID, so its element is written at that
        ''' point in the sequence; moving the declaration moves the element.
        ''' </summary>
        Private nameField As TextType

        Private japanFinancialInstitutionCommonIDField As IDType

        ''' <summary>
        ''' Nested address object; its own properties are written as children of the
        ''' LocationFinancialInstitutionAddress element.
        ''' </summary>
        Private locationFinancialInstitutionAddressField As FinancialInstitutionAddressType

        ''' <summary>
        ''' Branch data is held as a separate BranchFinancialInstitutionType object and written as a
        ''' child element under this one.
        ''' </summary>
        Private subDivisionBranchFinancialInstitutionField As BranchFinancialInstitutionType

        '''<remarks/>
        Public Property BICID() As IDType
            Get
                ' Returns the stored field; nothing is computed or defaulted when read.
                Return Me.bICIDField
            End Get
            Set
                ' Lowercase value is the setter's implicit Value parameter, because Visual Basic
                ' names are case-insensitive. Assigning Nothing removes the BICID element from the
                ' next serialization.
                Me.bICIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClearingSystemName() As TextType
            Get
                Return Me.clearingSystemNameField
            End Get
            Set
                Me.clearingSystemNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CHIPSUniversalID() As IDType
            Get
                Return Me.cHIPSUniversalIDField
            End Get
            Set
                Me.cHIPSUniversalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NewZealandNCCID() As IDType
            Get
                Return Me.newZealandNCCIDField
            End Get
            Set
                Me.newZealandNCCIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IrishNSCID() As IDType
            Get
                Return Me.irishNSCIDField
            End Get
            Set
                Me.irishNSCIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UKSortCodeID() As IDType
            Get
                Return Me.uKSortCodeIDField
            End Get
            Set
                Me.uKSortCodeIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CHIPSParticipantID() As IDType
            Get
                Return Me.cHIPSParticipantIDField
            End Get
            Set
                Me.cHIPSParticipantIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SwissBCID() As IDType
            Get
                Return Me.swissBCIDField
            End Get
            Set
                Me.swissBCIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FedwireRoutingNumberID() As IDType
            Get
                ' Only stored, never checked, so a malformed routing number passes through to the
                ' output unchanged.
                Return Me.fedwireRoutingNumberIDField
            End Get
            Set
                Me.fedwireRoutingNumberIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PortugueseNCCID() As IDType
            Get
                Return Me.portugueseNCCIDField
            End Get
            Set
                Me.portugueseNCCIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RussianCentralBankID() As IDType
            Get
                Return Me.russianCentralBankIDField
            End Get
            Set
                Me.russianCentralBankIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ItalianDomesticID() As IDType
            Get
                Return Me.italianDomesticIDField
            End Get
            Set
                Me.italianDomesticIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AustrianBankleitzahlID() As IDType
            Get
                Return Me.austrianBankleitzahlIDField
            End Get
            Set
                Me.austrianBankleitzahlIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CanadianPaymentsAssociationID() As IDType
            Get
                Return Me.canadianPaymentsAssociationIDField
            End Get
            Set
                Me.canadianPaymentsAssociationIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SICID() As IDType
            Get
                Return Me.sICIDField
            End Get
            Set
                Me.sICIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GermanBankleitzahlID() As IDType
            Get
                Return Me.germanBankleitzahlIDField
            End Get
            Set
                Me.germanBankleitzahlIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpanishDomesticInterbankingID() As IDType
            Get
                Return Me.spanishDomesticInterbankingIDField
            End Get
            Set
                Me.spanishDomesticInterbankingIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SouthAfricanNCCID() As IDType
            Get
                Return Me.southAfricanNCCIDField
            End Get
            Set
                Me.southAfricanNCCIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HongKongBankID() As IDType
            Get
                Return Me.hongKongBankIDField
            End Get
            Set
                Me.hongKongBankIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AustralianBSBID() As IDType
            Get
                Return Me.australianBSBIDField
            End Get
            Set
                Me.australianBSBIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IndianFinancialSystemID() As IDType
            Get
                Return Me.indianFinancialSystemIDField
            End Get
            Set
                Me.indianFinancialSystemIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HellenicBankID() As IDType
            Get
                Return Me.hellenicBankIDField
            End Get
            Set
                Me.hellenicBankIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PolishNationalClearingID() As IDType
            Get
                Return Me.polishNationalClearingIDField
            End Get
            Set
                Me.polishNationalClearingIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                ' Name is text like ClearingSystemName, not an IDType, so it is written with the
                ' TextType shape even though it sits among identifiers.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property JapanFinancialInstitutionCommonID() As IDType
            Get
                Return Me.japanFinancialInstitutionCommonIDField
            End Get
            Set
                Me.japanFinancialInstitutionCommonIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationFinancialInstitutionAddress() As FinancialInstitutionAddressType
            Get
                ' Stays Nothing until it is set or read from input, so callers reading address
                ' details must test for Nothing first.
                Return Me.locationFinancialInstitutionAddressField
            End Get
            Set
                Me.locationFinancialInstitutionAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubDivisionBranchFinancialInstitution() As BranchFinancialInstitutionType
            Get
                ' Also Nothing unless set or present in input; check before reading branch
                ' details.
                Return Me.subDivisionBranchFinancialInstitutionField
            End Get
            Set
                Me.subDivisionBranchFinancialInstitutionField = value
            End Set
        End Property
    End Class
End Namespace
