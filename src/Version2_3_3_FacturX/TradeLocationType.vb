Namespace Version2_3_3_FacturX
    ''' <summary>
    ''' Location held in TradeTaxType.PlaceApplicableTradeLocation. CountryID follows
    ''' CountryIDType's rules, while CountryName is free text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:10"& _
        "0")>  _
    Public Class TradeLocationType

        ''' <summary>
        ''' Backs CountryID. It stays Nothing until it is assigned or a CountryID element is read,
        ''' and while it is Nothing the element is left out of the output.
        ''' </summary>
        Private countryIDField As CountryIDType

        Private countryNameField As TextType

        ''' <summary>
        ''' Backs ID. The getter hands back the stored object itself, so edits made through the
        ''' returned object change this location.
        ''' </summary>
        Private idField As IDType

        Private nameField As TextType

        ''' <summary>
        ''' CountryID and CountryName are written independently. Nothing here keeps the code and the
        ''' name consistent.
        ''' </summary>
        Public Property CountryID() As CountryIDType
            Get
                Return Me.countryIDField
            End Get
            Set
                Me.countryIDField = Value
            End Set
        End Property

        Public Property CountryName() As TextType
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = Value
            End Set
        End Property

        ''' <summary>
        ''' Written as an ID element after CountryName and before Name, because elements follow the
        ''' property declaration order.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property

        ''' <summary>
        ''' Name is separate from CountryName. Both are TextType, so swapping their values writes
        ''' each under the other element name without any error.
        ''' </summary>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property
    End Class
End Namespace
