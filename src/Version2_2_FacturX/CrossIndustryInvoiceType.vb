' Serves as the root object of an invoice document: XmlSerializer reads and writes it as the
' CrossIndustryInvoice element in the cross industry invoice namespace. Its three children
' (document context, exchanged document and supply chain trade transaction) are written as
' elements in that same namespace, while their contents follow the namespaces of their own types.
' IsNullable False means the root is not written with xsi:nil. Each property is a plain field
' pass-through.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100")>
    <XmlRoot("CrossIndustryInvoice", Namespace:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100", IsNullable:=False)>
    Partial Public Class CrossIndustryInvoiceType

        ''' <summary>
        ''' Deserializing a document that lacks ExchangedDocumentContext leaves this Nothing, so
        ''' callers must check it before reading its parameters.
        ''' </summary>
        Private exchangedDocumentContextField As ExchangedDocumentContextType

        Private exchangedDocumentField As ExchangedDocumentType

        Private supplyChainTradeTransactionField As SupplyChainTradeTransactionType

        '''<remarks/>
        Public Property ExchangedDocumentContext() As ExchangedDocumentContextType
            Get
                Return Me.exchangedDocumentContextField
            End Get
            Set(value As ExchangedDocumentContextType)
                Me.exchangedDocumentContextField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExchangedDocument() As ExchangedDocumentType
            Get
                Return Me.exchangedDocumentField
            End Get
            Set(value As ExchangedDocumentType)
                Me.exchangedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SupplyChainTradeTransaction() As SupplyChainTradeTransactionType
            Get
                Return Me.supplyChainTradeTransactionField
            End Get
            Set(value As SupplyChainTradeTransactionType)
                Me.supplyChainTradeTransactionField = value
            End Set
        End Property
    End Class

End Namespace
