' Wraps one duty, tax or fee category code for XmlSerializer, with Value as the element text and
' listAgencyID as an optional attribute. The constructor presets listAgencyID to Item6. Writing
' that attribute still depends on listAgencyIDSpecified, which starts False, so by default only
' the category code is emitted.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class TaxCategoryCodeType

        Private listAgencyIDField As TaxCategoryCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As DutyorTaxorFeeCategoryCodeContentType

        Public Sub New()
            MyBase.New()
            ' Because the constructor runs before attributes are applied, listAgencyID returns
            ' this preset when the XML that was read had no such attribute.
            Me.listAgencyIDField = TaxCategoryCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TaxCategoryCodeListAgencyIDContentType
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

        ''' <summary>
        ''' An unknown code in the input causes a deserialization error.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As DutyorTaxorFeeCategoryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
