' The part of the UBL 2.1 CreditNote schema (cac/cbc/udt) that holds the header, parties, totals and lines.
' XmlSerializer skips the elements left out here.
Imports System.Xml.Serialization

Namespace Global.SelviRex.Modules.Interfaces.UBL_21_CreditNote

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CreditNote-2"),  _
     System.Xml.Serialization.XmlRootAttribute("CreditNote", [Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CreditNote-2", IsNullable:=false)>  _
    Partial Public Class CreditNoteType

        ''' <summary>
        ''' Like every backing field in these classes, this stays Nothing until XmlSerializer meets
        ''' the matching element, so a credit note without cbc:ID leaves it unset.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' The local name of this element is IssueDate, not DateTimeString, so Validator's
        ''' format-102 check never applies to it. How its text is read depends on the DateType base.
        ''' </summary>
        Private issueDateField As IssueDateType

        ''' <summary>
        ''' The type code and the currency code below both derive from CodeType, so the code text of
        ''' each is held through that shared base.
        ''' </summary>
        Private creditNoteTypeCodeField As CreditNoteTypeCodeType

        Private documentCurrencyCodeField As DocumentCurrencyCodeType

        ''' <summary>
        ''' Supplier and customer each get their own wrapper type that holds one cac:Party, so party
        ''' data on both sides is reached through .Party.
        ''' </summary>
        Private accountingSupplierPartyField As SupplierPartyType

        Private accountingCustomerPartyField As CustomerPartyType

        ''' <summary>
        ''' Each cac:TaxTotal sibling becomes one array entry in document order, so a single
        ''' TaxTotal still comes back as a one-element array.
        ''' </summary>
        Private taxTotalField() As TaxTotalType

        ''' <summary>
        ''' Holds the document totals, whose eight amounts are mapped in MonetaryTotalType.
        ''' </summary>
        Private legalMonetaryTotalField As MonetaryTotalType

        ''' <summary>
        ''' There is one entry per cac:CreditNoteLine in document order, so index 0 is the first
        ''' line in the file, whatever the value of its ID.
        ''' </summary>
        Private creditNoteLineField() As CreditNoteLineType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property ID() As IDType
            Get
                ' The getters and setters only pass the backing field through. XmlSerializer calls
                ' the setter while reading, so making a property read-only would stop it from ever
                ' being filled.
                Return Me.idField
            End Get
            Set(value As IDType)
                ' Setting Nothing here leaves the element out when the object is serialized again.
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property IssueDate() As IssueDateType
            Get
                ' The getter returns the stored object itself, so changing its members changes
                ' this credit note.
                Return Me.issueDateField
            End Get
            Set(value As IssueDateType)
                Me.issueDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property CreditNoteTypeCode() As CreditNoteTypeCodeType
            Get
                Return Me.creditNoteTypeCodeField
            End Get
            Set(value As CreditNoteTypeCodeType)
                Me.creditNoteTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property DocumentCurrencyCode() As DocumentCurrencyCodeType
            Get
                ' The currency code applies to the whole document; no per-line currency is mapped.
                Return Me.documentCurrencyCodeField
            End Get
            Set(value As DocumentCurrencyCodeType)
                Me.documentCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property AccountingSupplierParty() As SupplierPartyType
            Get
                ' The XmlElement attribute on this property names the cac namespace. An
                ' AccountingSupplierParty element in any other namespace would not match, and the
                ' property would stay Nothing.
                Return Me.accountingSupplierPartyField
            End Get
            Set(value As SupplierPartyType)
                Me.accountingSupplierPartyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property AccountingCustomerParty() As CustomerPartyType
            Get
                ' The customer side mirrors the supplier getter, and nothing here links or
                ' compares the two parties.
                Return Me.accountingCustomerPartyField
            End Get
            Set(value As CustomerPartyType)
                Me.accountingCustomerPartyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaxTotal", [Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property TaxTotal() As TaxTotalType()
            Get
                ' TaxTotal and CreditNoteLine name their element in XmlElement explicitly, while
                ' the other properties take the element name from the property name. Renaming one
                ' of those others would change which element it reads.
                Return Me.taxTotalField
            End Get
            Set(value As TaxTotalType())
                Me.taxTotalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property LegalMonetaryTotal() As MonetaryTotalType
            Get
                ' This is Nothing when the credit note has no cac:LegalMonetaryTotal, and none of
                ' its amounts can be reached then.
                Return Me.legalMonetaryTotalField
            End Get
            Set(value As MonetaryTotalType)
                Me.legalMonetaryTotalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CreditNoteLine", [Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property CreditNoteLine() As CreditNoteLineType()
            Get
                ' The same array instance the serializer set is returned, so changing an entry
                ' changes this object.
                Return Me.creditNoteLineField
            End Get
            Set(value As CreditNoteLineType())
                ' Assigning a new array replaces all lines at once; there is no way to add a
                ' single line.
                Me.creditNoteLineField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class SupplierPartyType

        ''' <summary>
        ''' The supplier's party data, which in the XML is the cac:Party child of
        ''' cac:AccountingSupplierParty.
        ''' </summary>
        Private partyField As PartyType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property Party() As PartyType
            Get
                Return Me.partyField
            End Get
            Set(value As PartyType)
                Me.partyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class CustomerPartyType

        ''' <summary>
        ''' Same shape as the supplier side, but kept as a separate type so each side keeps its own
        ''' XML type.
        ''' </summary>
        Private partyField As PartyType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property Party() As PartyType
            Get
                Return Me.partyField
            End Get
            Set(value As PartyType)
                Me.partyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class PartyType

        ''' <summary>
        ''' A party may carry several PartyName elements, each becoming one entry here, and the name
        ''' text sits one level deeper in PartyNameType.Name.
        ''' </summary>
        Private partyNameField() As PartyNameType

        ''' <summary>
        ''' PartyLegalEntity elements repeat the same way, and the registered name of each sits
        ''' under RegistrationName.
        ''' </summary>
        Private partyLegalEntityField() As PartyLegalEntityType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PartyName", [Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property PartyName() As PartyNameType()
            Get
                ' Returning the array lets callers pick a name by index. Index 0 is simply the
                ' first PartyName in the file.
                Return Me.partyNameField
            End Get
            Set(value As PartyNameType())
                Me.partyNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PartyLegalEntity", [Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property PartyLegalEntity() As PartyLegalEntityType()
            Get
                Return Me.partyLegalEntityField
            End Get
            Set(value As PartyLegalEntityType())
                Me.partyLegalEntityField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class PartyNameType

        ''' <summary>
        ''' NameType1 is serialized under the XML type name NameType in the cbc namespace. The
        ''' suffix only keeps the VB class apart from its NameType base.
        ''' </summary>
        Private nameField As NameType1

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property Name() As NameType1
            Get
                Return Me.nameField
            End Get
            Set(value As NameType1)
                ' A setter is needed here for the same reason as on the credit note: XmlSerializer
                ' fills Name through it.
                Me.nameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class PartyLegalEntityType

        ''' <summary>
        ''' RegistrationNameType also derives from NameType, so its value is reached through the
        ''' same base as PartyNameType.Name.
        ''' </summary>
        Private registrationNameField As RegistrationNameType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property RegistrationName() As RegistrationNameType
            Get
                Return Me.registrationNameField
            End Get
            Set(value As RegistrationNameType)
                Me.registrationNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class TaxTotalType

        ''' <summary>
        ''' Each entry of CreditNoteType.TaxTotal holds one TaxAmount. Its local name ends in
        ''' Amount, so Validator's decimal rule covers it whenever Validator walks such a document.
        ''' </summary>
        Private taxAmountField As TaxAmountType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property TaxAmount() As TaxAmountType
            Get
                Return Me.taxAmountField
            End Get
            Set(value As TaxAmountType)
                Me.taxAmountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class MonetaryTotalType

        ''' <summary>
        ''' All eight amount local names end in Amount, so under Validator each value must parse as
        ''' a decimal with a point: 119.00 passes and 119,00 fails.
        ''' </summary>
        Private lineExtensionAmountField As LineExtensionAmountType

        Private taxExclusiveAmountField As TaxExclusiveAmountType

        Private taxInclusiveAmountField As TaxInclusiveAmountType

        ''' <summary>
        ''' Each amount has its own subclass of AmountType that adds no members. The subclasses only
        ''' give every element its own XML type in the cbc namespace.
        ''' </summary>
        Private allowanceTotalAmountField As AllowanceTotalAmountType

        Private chargeTotalAmountField As ChargeTotalAmountType

        Private prepaidAmountField As PrepaidAmountType

        Private payableRoundingAmountField As PayableRoundingAmountType

        ''' <summary>
        ''' The last of the eight totals. None of them is computed or cross-checked here; each holds
        ''' only what the file states.
        ''' </summary>
        Private payableAmountField As PayableAmountType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property LineExtensionAmount() As LineExtensionAmountType
            Get
                ' LineExtensionAmountType is shared with CreditNoteLineType.LineExtensionAmount,
                ' so a change to that class affects both the document total and every line.
                Return Me.lineExtensionAmountField
            End Get
            Set(value As LineExtensionAmountType)
                Me.lineExtensionAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property TaxExclusiveAmount() As TaxExclusiveAmountType
            Get
                Return Me.taxExclusiveAmountField
            End Get
            Set(value As TaxExclusiveAmountType)
                Me.taxExclusiveAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property TaxInclusiveAmount() As TaxInclusiveAmountType
            Get
                ' Returns Nothing when the element is absent. It is not filled from the other
                ' amounts.
                Return Me.taxInclusiveAmountField
            End Get
            Set(value As TaxInclusiveAmountType)
                Me.taxInclusiveAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property AllowanceTotalAmount() As AllowanceTotalAmountType
            Get
                Return Me.allowanceTotalAmountField
            End Get
            Set(value As AllowanceTotalAmountType)
                Me.allowanceTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property ChargeTotalAmount() As ChargeTotalAmountType
            Get
                Return Me.chargeTotalAmountField
            End Get
            Set(value As ChargeTotalAmountType)
                Me.chargeTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property PrepaidAmount() As PrepaidAmountType
            Get
                ' PrepaidAmount is read like every other amount, so a missing element leaves
                ' Nothing, not a zero.
                Return Me.prepaidAmountField
            End Get
            Set(value As PrepaidAmountType)
                Me.prepaidAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property PayableRoundingAmount() As PayableRoundingAmountType
            Get
                Return Me.payableRoundingAmountField
            End Get
            Set(value As PayableRoundingAmountType)
                Me.payableRoundingAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property PayableAmount() As PayableAmountType
            Get
                ' Like the other amounts, PayableAmount is Nothing when the element is absent, so
                ' reading its value needs a Nothing check first.
                Return Me.payableAmountField
            End Get
            Set(value As PayableAmountType)
                Me.payableAmountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class CreditNoteLineType

        ''' <summary>
        ''' The line ID uses the same IDType as the document ID, both in the cbc namespace. It is
        ''' this ID, not the array index, that identifies the line in the file.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' The local name ends in Quantity, so Validator's decimal rule covers the credited
        ''' quantity as well.
        ''' </summary>
        Private creditedQuantityField As CreditedQuantityType

        Private lineExtensionAmountField As LineExtensionAmountType

        ''' <summary>
        ''' Item maps only the product name, since ItemType has no other member.
        ''' </summary>
        Private itemField As ItemType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property CreditedQuantity() As CreditedQuantityType
            Get
                ' Nothing when the line has no cbc:CreditedQuantity element, which is independent
                ' of whether the line has an amount.
                Return Me.creditedQuantityField
            End Get
            Set(value As CreditedQuantityType)
                Me.creditedQuantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property LineExtensionAmount() As LineExtensionAmountType
            Get
                Return Me.lineExtensionAmountField
            End Get
            Set(value As LineExtensionAmountType)
                Me.lineExtensionAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
        Public Property Item() As ItemType
            Get
                ' Item is an aggregate in the cac namespace, while the line's ID, quantity and
                ' amount are basic components in cbc. Each XmlElement names its own namespace to
                ' match.
                Return Me.itemField
            End Get
            Set(value As ItemType)
                Me.itemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2")>  _
    Partial Public Class ItemType

        ''' <summary>
        ''' This is the same NameType1 as PartyNameType.Name, so party names and item names are read
        ''' the same way.
        ''' </summary>
        Private nameField As NameType1

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")>  _
        Public Property Name() As NameType1
            Get
                Return Me.nameField
            End Get
            Set(value As NameType1)
                ' A line without cac:Item leaves Item Nothing, so there is no ItemType on which to
                ' set a name.
                Me.nameField = value
            End Set
        End Property
    End Class
End Namespace
