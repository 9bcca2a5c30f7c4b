Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class CountryIDType

        ''' <summary>
        ''' The content value is written as the element's text through XmlText. A CountryID element
        ''' therefore carries no child elements, only the text form of Value.
        ''' </summary>
        Private valueField As CountryIDContentType

        ''' <summary>
        ''' XmlText makes the serializer write this property as the inner text of the enclosing
        ''' element. On deserialization, that text is read back into the property.
        ''' </summary>
        <XmlText()>
        Public Property Value() As CountryIDContentType
            Get
                Return Me.valueField
            End Get
            Set(value As CountryIDContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class FormattedDateTimeType

        ''' <summary>
        ''' DateTimeString is the single child of this type. If it is Nothing, the surrounding
        ''' element is written with no content.
        ''' </summary>
        Private dateTimeStringField As FormattedDateTimeTypeDateTimeString

        Public Property DateTimeString() As FormattedDateTimeTypeDateTimeString
            Get
                ' The getter returns the stored object itself. Changing its format or Value
                ' through the returned reference changes this instance's output.
                Return Me.dateTimeStringField
            End Get
            Set(value As FormattedDateTimeTypeDateTimeString)
                Me.dateTimeStringField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(AnonymousType:=True, Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class FormattedDateTimeTypeDateTimeString

        ''' <summary>
        ''' AnonymousType:=True marks this class as the inline type of the DateTimeString element
        ''' rather than a named schema type. This field backs the format attribute, and nothing here
        ''' checks it against the layout of Value, so the code that sets them must keep the two
        ''' consistent.
        ''' </summary>
        Private formatField As String

        Private valueField As String

        ''' <summary>
        ''' XmlAttribute with no explicit name takes the property name, so the attribute is spelled
        ''' format in lower case. Renaming the property would rename the attribute in the XML.
        ''' </summary>
        <XmlAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' The date-time text is kept as a plain String, so no parsing or range check happens here.
        ''' Whatever string is set is written unchanged as the element text, next to the format
        ''' attribute.
        ''' </summary>
        <XmlText()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class TaxTypeCodeType

        ''' <summary>
        ''' The tax type code is carried only as the text content of its element, the same way as
        ''' CountryIDType.
        ''' </summary>
        Private valueField As TaxTypeCodeContentType

        <XmlText()>
        Public Property Value() As TaxTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TaxTypeCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class TaxCategoryCodeType

        ''' <summary>
        ''' The category code is carried as element text through the XmlText property below. No
        ''' other attribute or child is serialized for it.
        ''' </summary>
        Private valueField As TaxCategoryCodeContentType

        <XmlText()>
        Public Property Value() As TaxCategoryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TaxCategoryCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class TimeReferenceCodeType

        ''' <summary>
        ''' The time reference code follows the same text-only pattern as the other qualified code
        ''' types.
        ''' </summary>
        Private valueField As TimeReferenceCodeContentType

        <XmlText()>
        Public Property Value() As TimeReferenceCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TimeReferenceCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
