Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti"& _ 
        "ty:100")>  _
    Partial Public Class TradeSettlementHeaderMonetarySummationType
        
        ''' <summary>
        ''' Every total is an AmountType array written flat. Entries become repeated elements of the
        ''' same name in index order, and a Nothing or empty array writes nothing. For example, two
        ''' TaxTotalAmount entries give two TaxTotalAmount elements, with index 0 first.
        ''' </summary>
        Private lineTotalAmountField() As AmountType
        
        ''' <summary>
        ''' ChargeTotalAmount and AllowanceTotalAmount are separate arrays, and no sign rule is
        ''' applied to either. The Decimal inside each AmountType is written exactly as the caller
        ''' set it, so a negative value appears with its minus sign in the output.
        ''' </summary>
        Private chargeTotalAmountField() As AmountType
        
        Private allowanceTotalAmountField() As AmountType
        
        Private taxBasisTotalAmountField() As AmountType
        
        Private taxTotalAmountField() As AmountType
        
        Private roundingAmountField() As AmountType
        
        ''' <summary>
        ''' No value is derived here. GrandTotalAmount and DuePayableAmount are stored and written
        ''' as given, not computed from the other totals.
        ''' </summary>
        Private grandTotalAmountField() As AmountType
        
        Private informationAmountField() As AmountType
        
        Private totalPrepaidAmountField() As AmountType
        
        Private totalDiscountAmountField() As AmountType
        
        Private totalAllowanceChargeAmountField() As AmountType
        
        Private duePayableAmountField() As AmountType
        
        Private retailValueExcludingTaxInformationAmountField() As AmountType
        
        Private totalDepositFeeInformationAmountField() As AmountType
        
        Private productValueExcludingTobaccoTaxInformationAmountField() As AmountType
        
        Private totalRetailValueInformationAmountField() As AmountType
        
        ''' <summary>
        ''' When an element is absent, readers should allow for Nothing as well as an empty array,
        ''' and must not assume index 0 exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LineTotalAmount")>  _
        Public Property LineTotalAmount() As AmountType()
            Get
                ' The getter returns the stored array itself, not a copy. Changing an element
                ' through the returned array therefore changes what the next serialization writes.
                ' For example, setting LineTotalAmount(0).Value = 250D after a get alters the
                ' written LineTotalAmount.
                Return Me.lineTotalAmountField
            End Get
            Set
                ' The setter keeps the caller's array reference as it is. Assigning Nothing
                ' removes every LineTotalAmount element from the output. If an array is assigned
                ' instead, later edits to that same array still show through.
                Me.lineTotalAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the attribute string, not from the property. Renaming this
        ''' property leaves the XML unchanged, while editing "ChargeTotalAmount" in the attribute
        ''' changes the element name that readers and schema checks see.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ChargeTotalAmount")>  _
        Public Property ChargeTotalAmount() As AmountType()
            Get
                Return Me.chargeTotalAmountField
            End Get
            Set
                Me.chargeTotalAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each child element is qualified with the namespace given in the class's
        ''' XmlTypeAttribute. That URI is built from two string pieces joined with the &amp;
        ''' operator into one value. Any reflow of those pieces must keep the joined characters
        ''' identical, or every element here moves into a different namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AllowanceTotalAmount")>  _
        Public Property AllowanceTotalAmount() As AmountType()
            Get
                Return Me.allowanceTotalAmountField
            End Get
            Set
                Me.allowanceTotalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TaxBasisTotalAmount")>  _
        Public Property TaxBasisTotalAmount() As AmountType()
            Get
                ' TaxBasisTotalAmount is not checked against LineTotalAmount, ChargeTotalAmount or
                ' AllowanceTotalAmount. Any arithmetic agreement between these totals is left to
                ' the code that fills them.
                Return Me.taxBasisTotalAmountField
            End Get
            Set
                Me.taxBasisTotalAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here limits the number of entries, so every TaxTotalAmount entry given is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TaxTotalAmount")>  _
        Public Property TaxTotalAmount() As AmountType()
            Get
                ' Entries may carry different currencyID values, and nothing here compares them.
                ' Two TaxTotalAmount entries can therefore be written with two different currency
                ' attributes, each on its own element.
                Return Me.taxTotalAmountField
            End Get
            Set
                Me.taxTotalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("RoundingAmount")>  _
        Public Property RoundingAmount() As AmountType()
            Get
                Return Me.roundingAmountField
            End Get
            Set
                Me.roundingAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("GrandTotalAmount")>  _
        Public Property GrandTotalAmount() As AmountType()
            Get
                Return Me.grandTotalAmountField
            End Get
            Set
                Me.grandTotalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("InformationAmount")>  _
        Public Property InformationAmount() As AmountType()
            Get
                Return Me.informationAmountField
            End Get
            Set
                Me.informationAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TotalPrepaidAmount")>  _
        Public Property TotalPrepaidAmount() As AmountType()
            Get
                Return Me.totalPrepaidAmountField
            End Get
            Set
                ' On reading, XmlSerializer collects the TotalPrepaidAmount elements it meets into
                ' an array and assigns that array through this setter. Index 0 then holds the
                ' first such element in the document.
                Me.totalPrepaidAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TotalDiscountAmount")>  _
        Public Property TotalDiscountAmount() As AmountType()
            Get
                Return Me.totalDiscountAmountField
            End Get
            Set
                Me.totalDiscountAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TotalAllowanceChargeAmount")>  _
        Public Property TotalAllowanceChargeAmount() As AmountType()
            Get
                Return Me.totalAllowanceChargeAmountField
            End Get
            Set
                Me.totalAllowanceChargeAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DuePayableAmount")>  _
        Public Property DuePayableAmount() As AmountType()
            Get
                Return Me.duePayableAmountField
            End Get
            Set
                Me.duePayableAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XML element names are case-sensitive. An incoming element whose name differs from this
        ''' attribute string, even only in case, is not matched to this property. The serializer
        ''' treats it as unknown, and the property stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RetailValueExcludingTaxInformationAmount")>  _
        Public Property RetailValueExcludingTaxInformationAmount() As AmountType()
            Get
                Return Me.retailValueExcludingTaxInformationAmountField
            End Get
            Set
                Me.retailValueExcludingTaxInformationAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TotalDepositFeeInformationAmount")>  _
        Public Property TotalDepositFeeInformationAmount() As AmountType()
            Get
                Return Me.totalDepositFeeInformationAmountField
            End Get
            Set
                Me.totalDepositFeeInformationAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ProductValueExcludingTobaccoTaxInformationAmount")>  _
        Public Property ProductValueExcludingTobaccoTaxInformationAmount() As AmountType()
            Get
                Return Me.productValueExcludingTobaccoTaxInformationAmountField
            End Get
            Set
                Me.productValueExcludingTobaccoTaxInformationAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TotalRetailValueInformationAmount")>  _
        Public Property TotalRetailValueInformationAmount() As AmountType()
            Get
                Return Me.totalRetailValueInformationAmountField
            End Get
            Set
                Me.totalRetailValueInformationAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Output follows the order in which the properties are declared. GrossLineTotalAmount is
        ''' therefore written after TotalRetailValueInformationAmount, and where its private field
        ''' sits makes no difference.
        ''' </summary>
        Private grossLineTotalAmountField() As AmountType
        
        <System.Xml.Serialization.XmlElementAttribute("GrossLineTotalAmount")>  _
        Public Property GrossLineTotalAmount() As AmountType()
            Get
                Return Me.grossLineTotalAmountField
            End Get
            Set
                Me.grossLineTotalAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' These four properties are declared after GrossLineTotalAmount. The output therefore ends
        ''' NetLineTotalAmount, NetIncludingTaxesLineTotalAmount, InsuranceChargeTotalAmount,
        ''' IncludingTaxesLineTotalAmount.
        ''' </summary>
        Private netLineTotalAmountField() As AmountType
        
        Private netIncludingTaxesLineTotalAmountField() As AmountType
        
        Private insuranceChargeTotalAmountField() As AmountType
        
        Private includingTaxesLineTotalAmountField() As AmountType
        
        ''' <summary>
        ''' Moving any of these properties changes the element sequence in the output, and a schema
        ''' check may then reject the file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NetLineTotalAmount")>  _
        Public Property NetLineTotalAmount() As AmountType()
            Get
                Return Me.netLineTotalAmountField
            End Get
            Set
                ' Setting NetLineTotalAmount does not touch LineTotalAmount, GrossLineTotalAmount
                ' or any other total. Each array is an independent field, and the totals share no
                ' state.
                Me.netLineTotalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("NetIncludingTaxesLineTotalAmount")>  _
        Public Property NetIncludingTaxesLineTotalAmount() As AmountType()
            Get
                Return Me.netIncludingTaxesLineTotalAmountField
            End Get
            Set
                Me.netIncludingTaxesLineTotalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("InsuranceChargeTotalAmount")>  _
        Public Property InsuranceChargeTotalAmount() As AmountType()
            Get
                Return Me.insuranceChargeTotalAmountField
            End Get
            Set
                Me.insuranceChargeTotalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("IncludingTaxesLineTotalAmount")>  _
        Public Property IncludingTaxesLineTotalAmount() As AmountType()
            Get
                Return Me.includingTaxesLineTotalAmountField
            End Get
            Set
                Me.includingTaxesLineTotalAmountField = value
            End Set
        End Property
    End Class
    
End Namespace
