' Describes a subdivision of a country by an optional ID and any number of names. Name is written
' flat as repeated Name elements, one per array item, and a Nothing or empty array writes none.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:10"& _
        "0")>  _
    Public Class TradeCountrySubDivisionType

        Private idField As IDType

        Private nameField() As TextType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading collects every Name element it finds into this array, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property
    End Class
End Namespace
