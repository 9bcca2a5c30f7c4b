' Holds delivery quantities, packaging and actual delivery events for a subordinate line in
' XML-serializable form. Three single QuantityType members come first. They are followed by
' repeated BilledQuantity, IncludedSupplyChainPackaging and ActualDeliverySupplyChainEvent
' elements built from arrays. Any consistency between the counts is left to the code that fills
' the object.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class SubordinateLineTradeDeliveryType

    ''' <summary>
    ''' The package, product-unit and per-package quantities are stored exactly as assigned, and
    ''' none is computed from the others. Each is omitted while Nothing.
    ''' </summary>
    Private packageQuantityField As QuantityType

    Private productUnitQuantityField As QuantityType

    Private perPackageUnitQuantityField As QuantityType

    Private billedQuantityField() As QuantityType

    ''' <summary>
    ''' Each entry is a full SupplyChainPackagingType, which can nest markings, material
    ''' characteristics and instructions, so one line may expand into a deep XML subtree.
    ''' </summary>
    Private includedSupplyChainPackagingField() As SupplyChainPackagingType

    Private actualDeliverySupplyChainEventField() As SupplyChainEventType

    '''<remarks/>
    Public Property PackageQuantity() As QuantityType
        Get
            Return Me.packageQuantityField
        End Get
        Set(value As QuantityType)
            Me.packageQuantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductUnitQuantity() As QuantityType
        Get
            Return Me.productUnitQuantityField
        End Get
        Set(value As QuantityType)
            Me.productUnitQuantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PerPackageUnitQuantity() As QuantityType
        Get
            Return Me.perPackageUnitQuantityField
        End Get
        Set(value As QuantityType)
            Me.perPackageUnitQuantityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BilledQuantity")>
    Public Property BilledQuantity() As QuantityType()
        Get
            ' Returns Nothing, not an empty array, when no billed quantities have been assigned.
            Return Me.billedQuantityField
        End Get
        Set(value As QuantityType())
            Me.billedQuantityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainPackaging")>
    Public Property IncludedSupplyChainPackaging() As SupplyChainPackagingType()
        Get
            Return Me.includedSupplyChainPackagingField
        End Get
        Set(value As SupplyChainPackagingType())
            Me.includedSupplyChainPackagingField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ActualDeliverySupplyChainEvent")>
    Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType()
        Get
            Return Me.actualDeliverySupplyChainEventField
        End Get
        Set(value As SupplyChainEventType())
            Me.actualDeliverySupplyChainEventField = value
        End Set
    End Property
End Class

End Namespace
