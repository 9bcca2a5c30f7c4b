' Wraps one duty, tax or fee type code, sending Value to the element's text and listAgencyID to an
' attribute. The attribute is optional and is written only when listAgencyIDSpecified is True,
' although the constructor already fills listAgencyID with Item6.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class TaxTypeCodeType

        Private listAgencyIDField As TaxTypeCodeListAgencyIDContentType

        ''' <summary>
        ''' The serializer manages this flag under the Specified naming rule, and XmlIgnore on its
        ''' property keeps the flag itself out of the XML.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As DutyTaxFeeTypeCodeContentType

        Public Sub New()
            MyBase.New()
            ' Setting listAgencyIDSpecified to True without changing listAgencyID therefore writes
            ' the XML name of Item6.
            Me.listAgencyIDField = TaxTypeCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TaxTypeCodeListAgencyIDContentType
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
        Public Property Value() As DutyTaxFeeTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
