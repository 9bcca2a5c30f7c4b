Imports System.Xml.Serialization

Namespace Global.SelviRex.Modules.Interfaces.UBL_21_CreditNote

    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(IDType)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:UnqualifiedDataTypes-2")>  _
    Partial Public Class IdentifierType

        ''' <summary>
        ''' Holds the schemeID attribute. While it is Nothing the XmlSerializer writes no schemeID
        ''' attribute, and on read it stays Nothing when the attribute is absent. The XmlInclude on
        ''' this class lets the serializer accept an IDType instance wherever an IdentifierType is
        ''' declared, and it marks that instance with xsi:type.
        ''' </summary>
        Private schemeIDField As String

        ''' <summary>
        ''' Carries the element's text content rather than a child element. For example, Value "A1"
        ''' with schemeID Nothing serializes as a bare element whose only content is A1.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="normalizedString")>  _
        Public Property schemeID() As String
            Get
                ' Returns the stored string as it is. Nothing is trimmed or checked against the
                ' normalizedString data type here.
                Return Me.schemeIDField
            End Get
            Set(value As String)
                Me.schemeIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="normalizedString")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueDateType)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:UnqualifiedDataTypes-2")>  _
    Partial Public Class DateType

        ''' <summary>
        ''' Date is a value type, so an instance that was never set holds Date.MinValue and is still
        ''' written, as 0001-01-01. With DataType "date" the serializer writes only the yyyy-MM-dd
        ''' part, so any time of day stored here is dropped, and a value read back always has a
        ''' midnight time.
        ''' </summary>
        Private valueField As Date

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="date")>  _
        Public Property Value() As Date
            Get
                Return Me.valueField
            End Get
            Set(value As Date)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(CreditNoteTypeCodeType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DocumentCurrencyCodeType)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:UnqualifiedDataTypes-2")>  _
    Partial Public Class CodeType

        ''' <summary>
        ''' Holds the listID attribute, which is omitted while Nothing. The code value itself lives
        ''' in valueField. The two are independent, and neither is checked against the other or
        ''' against any list.
        ''' </summary>
        Private listIDField As String

        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="normalizedString")>  _
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set(value As String)
                Me.listIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="normalizedString")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(NameType1)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RegistrationNameType)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:UnqualifiedDataTypes-2")>  _
    Partial Public Class NameType

        ''' <summary>
        ''' Holds the languageID attribute, typed as the XML "language" data type. Like the other
        ''' attribute fields, it is left out of the output while Nothing.
        ''' </summary>
        Private languageIDField As String

        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")>  _
        Public Property languageID() As String
            Get
                Return Me.languageIDField
            End Get
            Set(value As String)
                Me.languageIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                ' Unlike the identifier and code text, this text carries no DataType, so the
                ' serializer treats it as a plain string.
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(CreditedQuantityType)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:UnqualifiedDataTypes-2")>  _
    Partial Public Class QuantityType

        Private unitCodeField As String

        ''' <summary>
        ''' A Decimal defaults to 0, so an unset quantity is still written, as 0. The text is
        ''' formatted with the invariant culture and keeps the Decimal's scale: 2.50D is written as
        ''' 2.50 with a point separator, whatever the thread culture.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="normalizedString")>  _
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set(value As String)
                Me.unitCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(TaxAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LineExtensionAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaxExclusiveAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaxInclusiveAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AllowanceTotalAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeTotalAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PrepaidAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayableRoundingAmountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayableAmountType)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:oasis:names:specification:ubl:schema:xsd:UnqualifiedDataTypes-2")>  _
    Partial Public Class AmountType

        ''' <summary>
        ''' Holds the currencyID attribute for this one amount. Nothing here ties it to a document
        ''' currency code or to the currencyID of another amount, so each amount can carry a
        ''' different or missing currency.
        ''' </summary>
        Private currencyIDField As String

        ''' <summary>
        ''' Uses the same Decimal rules as the quantity. For example, currencyID "EUR" with Value
        ''' 100.00D serializes as an element with the attribute currencyID="EUR" and the text
        ''' 100.00. Every subclass listed in the XmlInclude attributes shares this shape and differs
        ''' only in its XML type name.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="normalizedString")>  _
        Public Property currencyID() As String
            Get
                Return Me.currencyIDField
            End Get
            Set(value As String)
                Me.currencyIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
