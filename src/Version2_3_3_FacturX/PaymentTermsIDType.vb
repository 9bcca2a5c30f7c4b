' Wraps a payment-terms identifier enum as element text, with an optional schemeAgencyID
' attribute, for XmlSerializer. Unlike the neighbouring code types, the attribute field has no
' initializer, so it starts at the enum's zero value. It is written only when
' schemeAgencyIDSpecified is True. TradePaymentTermsType uses this class as ID.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PaymentTermsIDType

        Private schemeAgencyIDField As PaymentTermsIDSchemeAgencyIDContentType

        ''' <summary>
        ''' Must be set to True together with schemeAgencyID, or the assigned agency is dropped
        ''' without notice when the object is written.
        ''' </summary>
        Private schemeAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentTermsDescriptionIdentifierContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeAgencyID() As PaymentTermsIDSchemeAgencyIDContentType
            Get
                Return Me.schemeAgencyIDField
            End Get
            Set
                Me.schemeAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property schemeAgencyIDSpecified() As Boolean
            Get
                Return Me.schemeAgencyIDFieldSpecified
            End Get
            Set
                Me.schemeAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The element's text, written on every serialization because it has no Specified
        ''' companion.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PaymentTermsDescriptionIdentifierContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
