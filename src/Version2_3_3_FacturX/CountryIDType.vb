' Holds a country identifier whose text content is a two-letter country code enum, with an
' optional schemeAgencyID attribute. There is no constructor, so schemeAgencyID starts at its
' enum's zero value. The attribute is written only when schemeAgencyIDSpecified is True.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class CountryIDType

        Private schemeAgencyIDField As CountryIDSchemeAgencyIDContentType

        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether to emit schemeAgencyID, and sets it True
        ''' when it finds the attribute while reading.
        ''' </summary>
        Private schemeAgencyIDFieldSpecified As Boolean

        Private valueField As ISOTwoletterCountryCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeAgencyID() As CountryIDSchemeAgencyIDContentType
            Get
                Return Me.schemeAgencyIDField
            End Get
            Set
                Me.schemeAgencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property schemeAgencyIDSpecified() As Boolean
            Get
                Return Me.schemeAgencyIDFieldSpecified
            End Get
            Set
                Me.schemeAgencyIDFieldSpecified = Value
            End Set
        End Property

        ''' <summary>
        ''' Value is written as the enum member's XML name; text that matches no member makes
        ''' deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As ISOTwoletterCountryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
