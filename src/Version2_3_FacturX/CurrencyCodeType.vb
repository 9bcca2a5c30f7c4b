' Holds a currency code as element text together with an optional listAgencyID attribute, for
' XmlSerializer to read and write in the qualified-data-type namespace. The attribute is tied to
' listAgencyIDSpecified: the serializer writes listAgencyID only while that flag is True, and sets
' the flag when it finds the attribute in input.
Namespace Version2_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class CurrencyCodeType

        Private listAgencyIDField As CurrencyCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As ISO3AlphaCurrencyCodeContentType

        Public Sub New()
            MyBase.New()
            ' Preset so that a document read without the attribute still reports Item5 here; the
            ' flag stays False, so this default by itself does not make the attribute appear on
            ' output.
            Me.listAgencyIDField = CurrencyCodeListAgencyIDContentType.Item5
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As CurrencyCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As ISO3AlphaCurrencyCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter Value is the incoming argument, which shadows the property of
                ' the same name, so the argument is stored and the property does not call itself.
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
