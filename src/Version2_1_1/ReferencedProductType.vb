Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class ReferencedProductType

        ''' <summary>
        ''' The item type of TradeProductType.IncludedReferencedProduct. It repeats the ID, name and
        ''' description members of TradeProductType but is a separate class, so nothing is shared or
        ''' converted between the two.
        ''' </summary>
        Private globalIDField As IDType

        ''' <summary>
        ''' GlobalID, SellerAssignedID and BuyerAssignedID are three single IDs, written in that
        ''' order. None is required, and nothing checks that they identify the same product.
        ''' </summary>
        Private sellerAssignedIDField As IDType

        Private buyerAssignedIDField As IDType

        ''' <summary>
        ''' Name is written after the three IDs and before Description.
        ''' </summary>
        Private nameField As TextType

        Private descriptionField As TextType

        ''' <summary>
        ''' UnitQuantity exists only on this class, not on TradeProductType.
        ''' </summary>
        Private unitQuantityField As QuantityType

        '''<remarks/>
        Public Property GlobalID() As IDType
            Get
                ' Each getter returns its field unchanged. A product read from XML that lacks a
                ' GlobalID element leaves this property unset.
                Return Me.globalIDField
            End Get
            Set(value As IDType)
                Me.globalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SellerAssignedID() As IDType
            Get
                Return Me.sellerAssignedIDField
            End Get
            Set(value As IDType)
                Me.sellerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BuyerAssignedID() As IDType
            Get
                Return Me.buyerAssignedIDField
            End Get
            Set(value As IDType)
                Me.buyerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UnitQuantity() As QuantityType
            Get
                ' UnitQuantity is written last. Nothing ties it to the quantities of the line that
                ' refers to this product.
                Return Me.unitQuantityField
            End Get
            Set(value As QuantityType)
                ' Assigning Nothing removes the UnitQuantity element and leaves the IDs and texts
                ' as they were.
                Me.unitQuantityField = value
            End Set
        End Property
    End Class

End Namespace
