Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class FinancialInstitutionAddressType

        ''' <summary>
        ''' CreditorFinancialInstitutionType and BranchFinancialInstitutionType both use this class.
        ''' Every part is optional and parts are written in declaration order, from PostcodeCode to
        ''' CountryName. A part left as Nothing writes no element.
        ''' </summary>
        Private postcodeCodeField As CodeType

        ''' <summary>
        ''' BuildingNumber is written right after PostcodeCode and ahead of the five address lines,
        ''' while StreetName follows LineFive, so a building number and its street never sit next to
        ''' each other in the output.
        ''' </summary>
        Private buildingNumberField As TextType

        ''' <summary>
        ''' LineOne to LineFive are five separate single elements, not an array, so an address with
        ''' more lines has no place for the extra text here.
        ''' </summary>
        Private lineOneField As TextType

        Private lineTwoField As TextType

        Private lineThreeField As TextType

        Private lineFourField As TextType

        Private lineFiveField As TextType

        Private streetNameField As TextType

        Private cityNameField As TextType

        ''' <summary>
        ''' CountrySubDivisionID and CountrySubDivisionName are independent parts at different
        ''' positions, the ID after CityName and the name second to last; setting one leaves the
        ''' other Nothing, and nothing here checks that both describe the same subdivision when both
        ''' are set.
        ''' </summary>
        Private countrySubDivisionIDField As IDType

        ''' <summary>
        ''' CountryID and CountryName follow the same pattern as the subdivision pair: the ID is
        ''' written after CountrySubDivisionID, the name is the last element, and neither is filled
        ''' from the other.
        ''' </summary>
        Private countryIDField As IDType

        ''' <summary>
        ''' TypeCode is declared after CountryID, so it is written there in the middle of the
        ''' address. Moving it changes the element sequence.
        ''' </summary>
        Private typeCodeField As CodeType

        Private departmentNameField As TextType

        Private postOfficeBoxField As TextType

        ''' <summary>
        ''' CityID is written after PostOfficeBox, six parts later than CityName, and the two are
        ''' not kept in step by anything in this class.
        ''' </summary>
        Private cityIDField As IDType

        Private countrySubDivisionNameField As TextType

        Private countryNameField As TextType

        ''' <summary>
        ''' Every property here is a plain pass-through: the getter returns the stored object and
        ''' the setter keeps the caller's object itself, so changing a CodeType or TextType after
        ''' assigning it changes what this address writes.
        ''' </summary>
        Public Property PostcodeCode() As CodeType
            Get
                Return Me.postcodeCodeField
            End Get
            Set(value As CodeType)
                Me.postcodeCodeField = value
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

        ''' <summary>
        ''' For a four-line address, set LineOne to LineFour and leave LineFive Nothing; the lines
        ''' are written in their fixed order whatever order the setters are called in.
        ''' </summary>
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

        Public Property CountrySubDivisionID() As IDType
            Get
                Return Me.countrySubDivisionIDField
            End Get
            Set(value As IDType)
                Me.countrySubDivisionIDField = value
            End Set
        End Property

        Public Property CountryID() As IDType
            Get
                Return Me.countryIDField
            End Get
            Set(value As IDType)
                Me.countryIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting TypeCode only stores this one field and does not change how any other part is
        ''' written; it stays one more element between CountryID and DepartmentName.
        ''' </summary>
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' DepartmentName and PostOfficeBox come after TypeCode, so an address holding only a
        ''' department and a post office box still writes them in that order, department first.
        ''' </summary>
        Public Property DepartmentName() As TextType
            Get
                Return Me.departmentNameField
            End Get
            Set(value As TextType)
                Me.departmentNameField = value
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

        Public Property CityID() As IDType
            Get
                Return Me.cityIDField
            End Get
            Set(value As IDType)
                Me.cityIDField = value
            End Set
        End Property

        Public Property CountrySubDivisionName() As TextType
            Get
                Return Me.countrySubDivisionNameField
            End Get
            Set(value As TextType)
                Me.countrySubDivisionNameField = value
            End Set
        End Property

        Public Property CountryName() As TextType
            Get
                Return Me.countryNameField
            End Get
            Set(value As TextType)
                Me.countryNameField = value
            End Set
        End Property

    End Class

End Namespace
