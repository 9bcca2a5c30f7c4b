Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class CreditorFinancialInstitutionType

        ''' <summary>
        ''' Each identifier is a separate optional element named after its property, and members
        ''' left as Nothing are omitted. Nothing limits how many are set, so every identifier
        ''' assigned is written.
        ''' </summary>
        Private bICIDField As IDType

        ''' <summary>
        ''' The backing fields are private, so XmlSerializer never writes them directly. It reads
        ''' and writes through the public properties further down, and each field stays Nothing
        ''' until a setter, or the serializer while reading, assigns it.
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
        ''' Output follows declaration order, so Name and ClearingSystemName are written after
        ''' PolishNationalClearingID and before JapanFinancialInstitutionCommonID.
        ''' </summary>
        Private nameField As TextType

        Private clearingSystemNameField As TextType

        ''' <summary>
        ''' This identifier is declared after the two names, so it is written there rather than with
        ''' the other identifiers. Reordering the properties changes the element sequence.
        ''' </summary>
        Private japanFinancialInstitutionCommonIDField As IDType

        ''' <summary>
        ''' BranchFinancialInstitutionType uses the same address type, so a change to
        ''' FinancialInstitutionAddressType affects both places.
        ''' </summary>
        Private locationFinancialInstitutionAddressField As FinancialInstitutionAddressType

        ''' <summary>
        ''' An instance with ID, Name and address all Nothing still writes an empty element. Set
        ''' this property to Nothing to omit the element.
        ''' </summary>
        Private subDivisionBranchFinancialInstitutionField As BranchFinancialInstitutionType

        ''' <summary>
        ''' These properties have no XmlElement attribute, so each property name is the element
        ''' name. Renaming BICID or any sibling renames the element, and existing input then leaves
        ''' the renamed property Nothing.
        ''' </summary>
        Public Property BICID() As IDType
            Get
                ' DebuggerStepThrough on the class makes the debugger step over this getter and
                ' every other accessor here. To find where a value gets assigned, break in the
                ' calling code instead.
                Return Me.bICIDField
            End Get
            Set(value As IDType)
                ' The setter does no checking. Any IDType or Nothing is stored as given, and
                ' assigning Nothing later drops an element that was set before from the next
                ' output.
                Me.bICIDField = value
            End Set
        End Property

        Public Property CHIPSUniversalID() As IDType
            Get
                Return Me.cHIPSUniversalIDField
            End Get
            Set(value As IDType)
                ' On reading, XmlSerializer calls this setter only when a matching element is
                ' present. When the element is absent, the property of the newly built instance
                ' stays Nothing rather than holding an empty IDType.
                Me.cHIPSUniversalIDField = value
            End Set
        End Property

        Public Property NewZealandNCCID() As IDType
            Get
                Return Me.newZealandNCCIDField
            End Get
            Set(value As IDType)
                Me.newZealandNCCIDField = value
            End Set
        End Property

        Public Property IrishNSCID() As IDType
            Get
                Return Me.irishNSCIDField
            End Get
            Set(value As IDType)
                Me.irishNSCIDField = value
            End Set
        End Property

        Public Property UKSortCodeID() As IDType
            Get
                ' The getters never create a default instance. Reading UKSortCodeID on an object
                ' built from input that lacked the element yields Nothing, so check for Nothing
                ' before using the returned IDType.
                Return Me.uKSortCodeIDField
            End Get
            Set(value As IDType)
                Me.uKSortCodeIDField = value
            End Set
        End Property

        Public Property CHIPSParticipantID() As IDType
            Get
                Return Me.cHIPSParticipantIDField
            End Get
            Set(value As IDType)
                Me.cHIPSParticipantIDField = value
            End Set
        End Property

        Public Property SwissBCID() As IDType
            Get
                Return Me.swissBCIDField
            End Get
            Set(value As IDType)
                ' Setting SwissBCID leaves every other identifier unchanged. To switch an object
                ' from one scheme to another, for example from SwissBCID to GermanBankleitzahlID,
                ' the caller must assign Nothing to the old property as well.
                Me.swissBCIDField = value
            End Set
        End Property

        Public Property FedwireRoutingNumberID() As IDType
            Get
                Return Me.fedwireRoutingNumberIDField
            End Get
            Set(value As IDType)
                Me.fedwireRoutingNumberIDField = value
            End Set
        End Property

        Public Property PortugueseNCCID() As IDType
            Get
                Return Me.portugueseNCCIDField
            End Get
            Set(value As IDType)
                Me.portugueseNCCIDField = value
            End Set
        End Property

        Public Property RussianCentralBankID() As IDType
            Get
                Return Me.russianCentralBankIDField
            End Get
            Set(value As IDType)
                Me.russianCentralBankIDField = value
            End Set
        End Property

        Public Property ItalianDomesticID() As IDType
            Get
                Return Me.italianDomesticIDField
            End Get
            Set(value As IDType)
                ' Element names are matched case-sensitively against the property names. An
                ' incoming element spelled with different casing from ItalianDomesticID is not
                ' mapped here, and the property stays Nothing.
                Me.italianDomesticIDField = value
            End Set
        End Property

        Public Property AustrianBankleitzahlID() As IDType
            Get
                Return Me.austrianBankleitzahlIDField
            End Get
            Set(value As IDType)
                Me.austrianBankleitzahlIDField = value
            End Set
        End Property

        Public Property CanadianPaymentsAssociationID() As IDType
            Get
                Return Me.canadianPaymentsAssociationIDField
            End Get
            Set(value As IDType)
                Me.canadianPaymentsAssociationIDField = value
            End Set
        End Property

        ''' <summary>
        ''' SICID sits between CanadianPaymentsAssociationID and GermanBankleitzahlID in the member
        ''' list, so when set it is written between those two elements.
        ''' </summary>
        Public Property SICID() As IDType
            Get
                Return Me.sICIDField
            End Get
            Set(value As IDType)
                Me.sICIDField = value
            End Set
        End Property

        Public Property GermanBankleitzahlID() As IDType
            Get
                Return Me.germanBankleitzahlIDField
            End Get
            Set(value As IDType)
                Me.germanBankleitzahlIDField = value
            End Set
        End Property

        Public Property SpanishDomesticInterbankingID() As IDType
            Get
                Return Me.spanishDomesticInterbankingIDField
            End Get
            Set(value As IDType)
                Me.spanishDomesticInterbankingIDField = value
            End Set
        End Property

        Public Property SouthAfricanNCCID() As IDType
            Get
                Return Me.southAfricanNCCIDField
            End Get
            Set(value As IDType)
                Me.southAfricanNCCIDField = value
            End Set
        End Property

        Public Property HongKongBankID() As IDType
            Get
                Return Me.hongKongBankIDField
            End Get
            Set(value As IDType)
                Me.hongKongBankIDField = value
            End Set
        End Property

        Public Property AustralianBSBID() As IDType
            Get
                Return Me.australianBSBIDField
            End Get
            Set(value As IDType)
                ' Each property is independent, so assigning one IDType value to two properties,
                ' such as AustralianBSBID and HongKongBankID, writes that content under both
                ' element names.
                Me.australianBSBIDField = value
            End Set
        End Property

        Public Property IndianFinancialSystemID() As IDType
            Get
                Return Me.indianFinancialSystemIDField
            End Get
            Set(value As IDType)
                Me.indianFinancialSystemIDField = value
            End Set
        End Property

        Public Property HellenicBankID() As IDType
            Get
                Return Me.hellenicBankIDField
            End Get
            Set(value As IDType)
                Me.hellenicBankIDField = value
            End Set
        End Property

        Public Property PolishNationalClearingID() As IDType
            Get
                Return Me.polishNationalClearingIDField
            End Get
            Set(value As IDType)
                ' PolishNationalClearingID ends the contiguous run of identifiers. A new
                ' identifier property added directly after it would be written between it and
                ' Name.
                Me.polishNationalClearingIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Name and ClearingSystemName are separate TextType members, so setting one never fills
        ''' the other. Each is written only when it has been assigned.
        ''' </summary>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' DebtorFinancialInstitutionType declares ClearingSystemName directly after BICID, while
        ''' this class declares it after Name. The same values therefore produce a different element
        ''' sequence in each of the two types.
        ''' </summary>
        Public Property ClearingSystemName() As TextType
            Get
                Return Me.clearingSystemNameField
            End Get
            Set(value As TextType)
                Me.clearingSystemNameField = value
            End Set
        End Property

        Public Property JapanFinancialInstitutionCommonID() As IDType
            Get
                Return Me.japanFinancialInstitutionCommonIDField
            End Get
            Set(value As IDType)
                Me.japanFinancialInstitutionCommonIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns Nothing until an address is assigned. A caller must create a
        ''' FinancialInstitutionAddressType and assign it here before filling it in, or its contents
        ''' are never written.
        ''' </summary>
        Public Property LocationFinancialInstitutionAddress() As FinancialInstitutionAddressType
            Get
                Return Me.locationFinancialInstitutionAddressField
            End Get
            Set(value As FinancialInstitutionAddressType)
                Me.locationFinancialInstitutionAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' SubDivisionBranchFinancialInstitution is the last member, so its element, when present,
        ''' is written as the final child of this institution element, after the address.
        ''' </summary>
        Public Property SubDivisionBranchFinancialInstitution() As BranchFinancialInstitutionType
            Get
                Return Me.subDivisionBranchFinancialInstitutionField
            End Get
            Set(value As BranchFinancialInstitutionType)
                Me.subDivisionBranchFinancialInstitutionField = value
            End Set
        End Property

    End Class

End Namespace
