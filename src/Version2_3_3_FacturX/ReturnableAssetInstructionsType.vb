' Groups instructions for a returnable asset as child elements for XmlSerializer: material
' identifiers, terms text and code, deposit amounts, and the period the deposit stays valid. Array
' members repeat their element once per entry. TermsAndConditionsDescriptionCode and
' DepositValueValiditySpecifiedPeriod are single elements, written only when not Nothing. The
' class only stores references and checks no relation between them, so keeping them consistent is
' up to the caller.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class ReturnableAssetInstructionsType

        Private materialIDField() As IDType

        Private termsAndConditionsDescriptionField() As TextType

        Private termsAndConditionsDescriptionCodeField As CodeType

        Private depositValueSpecifiedAmountField() As AmountType

        Private depositValueValiditySpecifiedPeriodField As SpecifiedPeriodType

        <System.Xml.Serialization.XmlElementAttribute("MaterialID")>
        Public Property MaterialID() As IDType()
            Get
                Return Me.materialIDField
            End Get
            Set
                Me.materialIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TermsAndConditionsDescription")>
        Public Property TermsAndConditionsDescription() As TextType()
            Get
                Return Me.termsAndConditionsDescriptionField
            End Get
            Set
                Me.termsAndConditionsDescriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike TermsAndConditionsDescription above, this is a single element. Assigning a new
        ''' CodeType replaces the previous one rather than adding another.
        ''' </summary>
        Public Property TermsAndConditionsDescriptionCode() As CodeType
            Get
                Return Me.termsAndConditionsDescriptionCodeField
            End Get
            Set
                Me.termsAndConditionsDescriptionCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: an array of two AmountType entries gives two DepositValueSpecifiedAmount
        ''' elements in array order. Nothing or an empty array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DepositValueSpecifiedAmount")>
        Public Property DepositValueSpecifiedAmount() As AmountType()
            Get
                Return Me.depositValueSpecifiedAmountField
            End Get
            Set
                Me.depositValueSpecifiedAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of the deposit amounts. A period can be written with no amount, and
        ''' an amount with no period.
        ''' </summary>
        Public Property DepositValueValiditySpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.depositValueValiditySpecifiedPeriodField
            End Get
            Set
                Me.depositValueValiditySpecifiedPeriodField = Value
            End Set
        End Property
    End Class
End Namespace
