' Used as TradeProductType.OriginTradeCountry, holding a single CountryIDType identifier.
' XmlSerializer writes it as an ID child element in the reusable aggregate namespace, and the
' property is a plain field pass-through.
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
    Partial Public Class TradeCountryType

        Private idField As CountryIDType

        '''<remarks/>
        Public Property ID() As CountryIDType
            Get
                Return Me.idField
            End Get
            Set(value As CountryIDType)
                Me.idField = value
            End Set
        End Property
    End Class

End Namespace
