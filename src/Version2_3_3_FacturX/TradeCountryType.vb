' Describes a country by a CountryIDType identifier, zero or more names and zero or more
' subdivisions of type TradeCountrySubDivisionType. Both arrays are serialized flat as repeated
' Name and SubordinateTradeCountrySubDivision elements with no wrapper element, and a Nothing
' array writes nothing. ID is a single element that is omitted when Nothing.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:10"& _
        "0")>  _
    Public Class TradeCountryType

        ''' <summary>
        ''' The country code is enum text, so an unknown code stops deserialization of the whole
        ''' country.
        ''' </summary>
        Private idField As CountryIDType

        Private nameField() As TextType

        Private subordinateTradeCountrySubDivisionField() As TradeCountrySubDivisionType

        Public Property ID() As CountryIDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SubordinateTradeCountrySubDivision")>
        Public Property SubordinateTradeCountrySubDivision() As TradeCountrySubDivisionType()
            Get
                Return Me.subordinateTradeCountrySubDivisionField
            End Get
            Set
                Me.subordinateTradeCountrySubDivisionField = Value
            End Set
        End Property
    End Class
End Namespace
