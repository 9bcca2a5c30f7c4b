' Describes a logistics location: an ID, repeated names and descriptions, a function code, country
' data, a geographic coordinate, a postal address and one subordinate location. Single-valued
' members become one child element each, omitted when Nothing. Name and Description are arrays
' flattened into repeated sibling elements. The class only composes other serializable types and
' runs no logic; TradePartyType keeps an array of these in SpecifiedLogisticsLocation.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LogisticsLocationType

        Private idField As IDType

        ''' <summary>
        ''' Nothing and a zero-length array both produce no Name elements. After reading a document
        ''' without Name, this field is Nothing.
        ''' </summary>
        Private nameField() As TextType

        Private typeCodeField As LocationFunctionCodeType

        Private descriptionField() As TextType

        ''' <summary>
        ''' CountryID and CountrySubDivisionID live here as well as inside PostalTradeAddress, and
        ''' nothing keeps the two copies in step.
        ''' </summary>
        Private countryIDField As CountryIDType

        Private countrySubDivisionIDField As IDType

        Private physicalGeographicalCoordinateField As GeographicalCoordinateType

        Private postalTradeAddressField As TradeAddressType

        Private subordinateLocationField As SubordinateLocationType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set(value As TextType())
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' LocationFunctionCodeType writes its listAgencyID attribute only if that object's own
        ''' Specified flag is set.
        ''' </summary>
        Public Property TypeCode() As LocationFunctionCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As LocationFunctionCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry becomes one Description element in array order, so two descriptions
        ''' give two sibling elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType())
                Me.descriptionField = value
            End Set
        End Property

        Public Property CountryID() As CountryIDType
            Get
                Return Me.countryIDField
            End Get
            Set(value As CountryIDType)
                Me.countryIDField = value
            End Set
        End Property

        Public Property CountrySubDivisionID() As IDType
            Get
                Return Me.countrySubDivisionIDField
            End Get
            Set(value As IDType)
                Me.countrySubDivisionIDField = value
            End Set
        End Property

        ''' <summary>
        ''' This property is optional. When it is Nothing, no coordinate element is written at all,
        ''' rather than an empty one.
        ''' </summary>
        Public Property PhysicalGeographicalCoordinate() As GeographicalCoordinateType
            Get
                Return Me.physicalGeographicalCoordinateField
            End Get
            Set(value As GeographicalCoordinateType)
                Me.physicalGeographicalCoordinateField = value
            End Set
        End Property

        Public Property PostalTradeAddress() As TradeAddressType
            Get
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a single nested location of type SubordinateLocationType; only one can be
        ''' attached.
        ''' </summary>
        Public Property SubordinateLocation() As SubordinateLocationType
            Get
                Return Me.subordinateLocationField
            End Get
            Set(value As SubordinateLocationType)
                Me.subordinateLocationField = value
            End Set
        End Property

    End Class

End Namespace
