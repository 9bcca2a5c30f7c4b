' Carries the delivery quantities and packaging of a subordinate trade line for XmlSerializer.
' Package, product unit and per-package unit quantities are single optional elements. Billed
' quantities, included packaging and actual delivery events are arrays written as repeated
' elements. The three single quantities are stored independently, so nothing here keeps them
' consistent with one another or with the billed quantities.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class SubordinateLineTradeDeliveryType

        Private packageQuantityField As QuantityType

        Private productUnitQuantityField As QuantityType

        Private perPackageUnitQuantityField As QuantityType

        Private billedQuantityField() As QuantityType

        Private includedSupplyChainPackagingField() As SupplyChainPackagingType

        Private actualDeliverySupplyChainEventField() As SupplyChainEventType

        Public Property PackageQuantity() As QuantityType
            Get
                Return Me.packageQuantityField
            End Get
            Set
                Me.packageQuantityField = Value
            End Set
        End Property

        Public Property ProductUnitQuantity() As QuantityType
            Get
                Return Me.productUnitQuantityField
            End Get
            Set
                Me.productUnitQuantityField = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: PackageQuantity 10, PerPackageUnitQuantity 12 and ProductUnitQuantity 100 are
        ''' all written unchanged. The class computes none of them from the others.
        ''' </summary>
        Public Property PerPackageUnitQuantity() As QuantityType
            Get
                Return Me.perPackageUnitQuantityField
            End Get
            Set
                Me.perPackageUnitQuantityField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("BilledQuantity")>
        Public Property BilledQuantity() As QuantityType()
            Get
                Return Me.billedQuantityField
            End Get
            Set
                Me.billedQuantityField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each SupplyChainPackagingType entry nests its own markings, dimensions and returnable
        ''' asset instructions, so this one array can carry a deep subtree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainPackaging")>
        Public Property IncludedSupplyChainPackaging() As SupplyChainPackagingType()
            Get
                Return Me.includedSupplyChainPackagingField
            End Get
            Set
                Me.includedSupplyChainPackagingField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ActualDeliverySupplyChainEvent")>
        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType()
            Get
                Return Me.actualDeliverySupplyChainEventField
            End Get
            Set
                Me.actualDeliverySupplyChainEventField = Value
            End Set
        End Property
    End Class
End Namespace
