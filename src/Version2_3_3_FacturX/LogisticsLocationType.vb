' Models a logistics location as an XML-serializable aggregate: an identifier, names and
' descriptions, a function code, a country and subdivision, a physical coordinate, a postal
' address and one nested subordinate location. Each property simply exposes its backing field, so
' building an instance means assigning the child objects directly. Unset members are Nothing and
' are left out on write. Name and Description are arrays that map to repeated elements, while
' every other member occurs at most once.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class LogisticsLocationType
        
        Private idField As IDType
        
        Private nameField() As TextType
        
        ''' <summary>
        ''' Uses the code type whose constructor presets a list agency, so that preset only reaches
        ''' the XML once the type's listAgencyIDSpecified flag is set.
        ''' </summary>
        Private typeCodeField As LocationFunctionCodeType
        
        Private descriptionField() As TextType
        
        Private countryIDField As CountryIDType
        
        Private countrySubDivisionIDField As IDType
        
        Private physicalGeographicalCoordinateField As GeographicalCoordinateType
        
        Private postalTradeAddressField As TradeAddressType
        
        ''' <summary>
        ''' This is a single SubordinateLocationType rather than an array, and that type has no
        ''' subordinate member of its own, so nesting stops one level below this location.
        ''' </summary>
        Private subordinateLocationField As SubordinateLocationType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement name makes each array entry a separate Name element directly inside the
        ''' location, with no wrapping list element. Two entries give two sibling Name elements, and
        ''' Nothing or an empty array gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TypeCode() As LocationFunctionCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same repeated-element mapping as Name: entries become sibling Description
        ''' elements in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Description")>  _
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property CountryID() As CountryIDType
            Get
                Return Me.countryIDField
            End Get
            Set
                Me.countryIDField = value
            End Set
        End Property
        
        Public Property CountrySubDivisionID() As IDType
            Get
                Return Me.countrySubDivisionIDField
            End Get
            Set
                Me.countrySubDivisionIDField = value
            End Set
        End Property
        
        Public Property PhysicalGeographicalCoordinate() As GeographicalCoordinateType
            Get
                Return Me.physicalGeographicalCoordinateField
            End Get
            Set
                Me.physicalGeographicalCoordinateField = value
            End Set
        End Property
        
        Public Property PostalTradeAddress() As TradeAddressType
            Get
                Return Me.postalTradeAddressField
            End Get
            Set
                Me.postalTradeAddressField = value
            End Set
        End Property
        
        Public Property SubordinateLocation() As SubordinateLocationType
            Get
                Return Me.subordinateLocationField
            End Get
            Set
                Me.subordinateLocationField = value
            End Set
        End Property
    End Class
    
End Namespace
