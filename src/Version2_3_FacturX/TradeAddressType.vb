' Holds a postal address for serialization: identifiers, postcode, post box, building and street
' data, five free address lines, city, country and subdivision data, attention and care-of lines,
' and address-type codes. Each single-valued member becomes one child element that is dropped when
' Nothing. CountryName, CountrySubDivisionName and TypeCode are arrays written as repeated
' elements. The properties only store references and do no formatting, so callers decide which
' parts to fill. LegalOrganizationType, LogisticsLocationType and TradePartyType all point to this
' class through their PostalTradeAddress property.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeAddressType

        Private idField As IDType

        ''' <summary>
        ''' PostcodeCode is a CodeType, not a TextType, so the postcode is carried as a coded value
        ''' rather than free text.
        ''' </summary>
        Private postcodeCodeField As CodeType

        Private postOfficeBoxField As TextType

        Private buildingNameField As TextType

        ''' <summary>
        ''' The five line fields are independent. Clearing LineTwo leaves LineThree where it is
        ''' rather than shifting it up, so the XML can contain LineOne and LineThree with no
        ''' LineTwo.
        ''' </summary>
        Private lineOneField As TextType

        Private lineTwoField As TextType

        Private lineThreeField As TextType

        Private lineFourField As TextType

        Private lineFiveField As TextType

        Private streetNameField As TextType

        Private cityNameField As TextType

        Private citySubDivisionNameField As TextType

        ''' <summary>
        ''' CountryID is a single coded value, while countryNameField below is an array, so one
        ''' country ID can go with several CountryName elements.
        ''' </summary>
        Private countryIDField As CountryIDType

        Private countryNameField() As TextType

        Private countrySubDivisionIDField As IDType

        ''' <summary>
        ''' Like countryNameField, each entry becomes its own CountrySubDivisionName element, and
        ''' Nothing writes none.
        ''' </summary>
        Private countrySubDivisionNameField() As TextType

        Private attentionOfField As TextType

        Private careOfField As TextType

        Private buildingNumberField As TextType

        Private departmentNameField As TextType

        Private additionalStreetNameField As TextType

        Private cityIDField As IDType

        ''' <summary>
        ''' Each AddressTypeCodeType entry carries its own preset listID and listVersionID
        ''' attributes, so two entries write those attributes twice, once per TypeCode element.
        ''' </summary>
        Private typeCodeField() As AddressTypeCodeType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the CodeType reference, so later changes to that object show up in the
        ''' serialized address.
        ''' </summary>
        Public Property PostcodeCode() As CodeType
            Get
                Return Me.postcodeCodeField
            End Get
            Set(value As CodeType)
                Me.postcodeCodeField = value
            End Set
        End Property

        Public Property PostOfficeBox() As TextType
            Get
                Return Me.postOfficeBoxField
            End Get
            Set(value As TextType)
                Me.postOfficeBoxField = value
            End Set
        End Property

        Public Property BuildingName() As TextType
            Get
                Return Me.buildingNameField
            End Get
            Set(value As TextType)
                Me.buildingNameField = value
            End Set
        End Property

        Public Property LineOne() As TextType
            Get
                Return Me.lineOneField
            End Get
            Set(value As TextType)
                Me.lineOneField = value
            End Set
        End Property

        Public Property LineTwo() As TextType
            Get
                Return Me.lineTwoField
            End Get
            Set(value As TextType)
                Me.lineTwoField = value
            End Set
        End Property

        Public Property LineThree() As TextType
            Get
                Return Me.lineThreeField
            End Get
            Set(value As TextType)
                Me.lineThreeField = value
            End Set
        End Property

        Public Property LineFour() As TextType
            Get
                Return Me.lineFourField
            End Get
            Set(value As TextType)
                Me.lineFourField = value
            End Set
        End Property

        Public Property LineFive() As TextType
            Get
                Return Me.lineFiveField
            End Get
            Set(value As TextType)
                Me.lineFiveField = value
            End Set
        End Property

        ''' <summary>
        ''' StreetName, BuildingNumber and AdditionalStreetName are separate from the numbered
        ''' lines. Nothing derives one from the others, so filling both kinds writes both.
        ''' </summary>
        Public Property StreetName() As TextType
            Get
                Return Me.streetNameField
            End Get
            Set(value As TextType)
                Me.streetNameField = value
            End Set
        End Property

        Public Property CityName() As TextType
            Get
                Return Me.cityNameField
            End Get
            Set(value As TextType)
                Me.cityNameField = value
            End Set
        End Property

        Public Property CitySubDivisionName() As TextType
            Get
                Return Me.citySubDivisionNameField
            End Get
            Set(value As TextType)
                Me.citySubDivisionNameField = value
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

        ''' <summary>
        ''' The array is flattened: two names give two sibling CountryName elements in array order,
        ''' with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CountryName")>
        Public Property CountryName() As TextType()
            Get
                Return Me.countryNameField
            End Get
            Set(value As TextType())
                Me.countryNameField = value
            End Set
        End Property

        ''' <summary>
        ''' CountrySubDivisionID is a single value while its names form an array, matching the
        ''' country pair above.
        ''' </summary>
        Public Property CountrySubDivisionID() As IDType
            Get
                Return Me.countrySubDivisionIDField
            End Get
            Set(value As IDType)
                Me.countrySubDivisionIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CountrySubDivisionName")>
        Public Property CountrySubDivisionName() As TextType()
            Get
                Return Me.countrySubDivisionNameField
            End Get
            Set(value As TextType())
                Me.countrySubDivisionNameField = value
            End Set
        End Property

        ''' <summary>
        ''' AttentionOf, CareOf and DepartmentName are plain text slots written in property order,
        ''' after the country fields.
        ''' </summary>
        Public Property AttentionOf() As TextType
            Get
                Return Me.attentionOfField
            End Get
            Set(value As TextType)
                Me.attentionOfField = value
            End Set
        End Property

        Public Property CareOf() As TextType
            Get
                Return Me.careOfField
            End Get
            Set(value As TextType)
                Me.careOfField = value
            End Set
        End Property

        Public Property BuildingNumber() As TextType
            Get
                Return Me.buildingNumberField
            End Get
            Set(value As TextType)
                Me.buildingNumberField = value
            End Set
        End Property

        Public Property DepartmentName() As TextType
            Get
                Return Me.departmentNameField
            End Get
            Set(value As TextType)
                Me.departmentNameField = value
            End Set
        End Property

        Public Property AdditionalStreetName() As TextType
            Get
                Return Me.additionalStreetNameField
            End Get
            Set(value As TextType)
                Me.additionalStreetNameField = value
            End Set
        End Property

        ''' <summary>
        ''' CityID sits beside CityName with no check that the two describe the same city.
        ''' </summary>
        Public Property CityID() As IDType
            Get
                Return Me.cityIDField
            End Get
            Set(value As IDType)
                Me.cityIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a document with no TypeCode leaves this property as Nothing rather than an empty
        ''' array, so loops must check for Nothing first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As AddressTypeCodeType()
            Get
                Return Me.typeCodeField
            End Get
            Set(value As AddressTypeCodeType())
                Me.typeCodeField = value
            End Set
        End Property

    End Class

End Namespace
