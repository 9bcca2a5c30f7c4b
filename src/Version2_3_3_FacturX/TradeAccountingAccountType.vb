' Describes one accounting account referenced from trade data: an identifier, a trigger code, an
' account type code, an amount type code, a name and a cost reference dimension pattern. Each
' property maps to a single child element named after it and is omitted from output when left
' Nothing. No property is an array, so each element appears at most once. The three code
' properties use wrapper types whose constructors preset agency attributes, so those attributes
' follow each wrapper's own rules.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:10"& _
        "0")>  _
    Public Class TradeAccountingAccountType

        Private idField As IDType

        ''' <summary>
        ''' The trigger code's agency attribute is written only when its listAgencyIDSpecified is
        ''' True. TypeCode and AmountTypeCode, by contrast, emit their "210" agency whenever those
        ''' wrappers are present, unless the attribute was cleared.
        ''' </summary>
        Private setTriggerCodeField As AccountingDocumentCodeType

        Private typeCodeField As AccountingAccountTypeCodeType

        Private amountTypeCodeField As AccountingAmountTypeCodeType

        Private nameField As TextType

        Private costReferenceDimensionPatternField As TextType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property

        Public Property SetTriggerCode() As AccountingDocumentCodeType
            Get
                Return Me.setTriggerCodeField
            End Get
            Set
                Me.setTriggerCodeField = Value
            End Set
        End Property

        Public Property TypeCode() As AccountingAccountTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        Public Property AmountTypeCode() As AccountingAmountTypeCodeType
            Get
                Return Me.amountTypeCodeField
            End Get
            Set
                Me.amountTypeCodeField = Value
            End Set
        End Property

        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property

        Public Property CostReferenceDimensionPattern() As TextType
            Get
                Return Me.costReferenceDimensionPatternField
            End Get
            Set
                Me.costReferenceDimensionPatternField = Value
            End Set
        End Property
    End Class
End Namespace
