Namespace Version2_3_3_FacturX

    ''' <summary>
    ''' Holds a monetary amount. The decimal becomes the element's text and the two currency strings
    ''' become attributes. XmlSerializer leaves out any attribute whose property is Nothing.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class AmountType

        ''' <summary>
        ''' Declared to the serializer as an xs:token attribute, so it maps to a schema token rather
        ''' than free text.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property currencyID() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property currencyCodeListVersionID() As String

        ''' <summary>
        ''' Decimal is a value type and has no Specified flag, so an amount that was never set is
        ''' still written as 0 rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
    End Class

    ''' <summary>
    ''' Holds embedded binary content: the bytes go in the element text, and the descriptive strings
    ''' go in optional attributes.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class BinaryObjectType

        ''' <summary>
        ''' Plain string attribute with no DataType, so the serializer does not relate it to the
        ''' bytes in Value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property mimeCode() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property encodingCode() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property characterSetCode() As String

        ''' <summary>
        ''' anyURI attributes are handled as ordinary strings in the object model; the serializer
        ''' does not resolve them.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property uri() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property filename() As String

        ''' <summary>
        ''' On writing, the bytes are base64-encoded into the element text; on reading, the text is
        ''' decoded back into a new byte array. Nothing produces no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>
        Public Property Value() As Byte()
    End Class

    ''' <summary>
    ''' Holds a coded value. The code itself is the element text, and up to nine optional attributes
    ''' describe the code list it comes from.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class CodeType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyName() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listName() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listVersionID() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property name() As String

        ''' <summary>
        ''' Typed as xs:language, the schema type for language tags.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")>
        Public Property languageID() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property listURI() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property listSchemeURI() As String

        ''' <summary>
        ''' Unlike TextType, the text here is declared as xs:token.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>
        Public Property Value() As String
    End Class

    ''' <summary>
    ''' Holds a date-time as a choice between exactly one of two child elements, both stored in the
    ''' single Item property.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateTimeType

        ''' <summary>
        ''' The runtime type of Item picks the child element: a Date is written as DateTime, and a
        ''' DateTimeTypeDateTimeString is written as DateTimeString. Any other type makes
        ''' serialization fail. Reading fills Item with whichever child is present, so callers must
        ''' test its type before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DateTime", GetType(Date))>
        <System.Xml.Serialization.XmlElementAttribute("DateTimeString", GetType(DateTimeTypeDateTimeString))>
        Public Property Item() As Object
    End Class

    ''' <summary>
    ''' An anonymous type has no named schema type of its own. It exists only as the content of the
    ''' DateTimeString choice.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateTimeTypeDateTimeString

        ''' <summary>
        ''' The format code is stored as given, and nothing here checks that Value matches it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        ''' <summary>
        ''' The date-time stays as raw text and is never parsed into a Date.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
    End Class

    ''' <summary>
    ''' Works the same way as DateTimeType, with one difference: the typed branch is a calendar
    ''' date.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateType

        ''' <summary>
        ''' DataType date makes the serializer write only the date part of the Date, so any time of
        ''' day is lost on a round trip. The DateString branch keeps the text exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Date", GetType(Date), DataType:="date")>
        <System.Xml.Serialization.XmlElementAttribute("DateString", GetType(DateTypeDateString))>
        Public Property Item() As Object
    End Class

    ''' <summary>
    ''' Anonymous content type for the DateString choice of DateType.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateTypeDateString

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        ''' <summary>
        ''' Raw date text; it is not checked against format.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
    End Class

    ''' <summary>
    ''' Holds an identifier. The identifier is the xs:token text, and optional attributes name the
    ''' scheme that issued it.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class IDType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property schemeID() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeName() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property schemeAgencyID() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeAgencyName() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property schemeVersionID() As String

        ''' <summary>
        ''' Both scheme URI attributes are anyURI strings and are not resolved.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property schemeDataURI() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property schemeURI() As String

        ''' <summary>
        ''' The identifier text, declared as xs:token.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>
        Public Property Value() As String
    End Class

    ''' <summary>
    ''' Holds a yes/no flag, either as a typed Boolean or as formatted text, in the single Item
    ''' property.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class IndicatorType

        ''' <summary>
        ''' A Boolean in Item is written as the Indicator element with xs:boolean text, and an
        ''' IndicatorTypeIndicatorString is written as IndicatorString. As with the other choice
        ''' types, any other runtime type cannot be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Indicator", GetType(Boolean))>
        <System.Xml.Serialization.XmlElementAttribute("IndicatorString", GetType(IndicatorTypeIndicatorString))>
        Public Property Item() As Object
    End Class

    ''' <summary>
    ''' Anonymous content type for the IndicatorString choice.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class IndicatorTypeIndicatorString

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        ''' <summary>
        ''' Stored as raw text, so it is not limited to the values true and false.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
    End Class

    ''' <summary>
    ''' Holds a measured value: a decimal with a unit code and, optionally, the version of the unit
    ''' code list.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class MeasureType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCode() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCodeListVersionID() As String

        ''' <summary>
        ''' Always written, with 0 when unset, because the decimal has no Specified companion.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
    End Class

    ''' <summary>
    ''' NumericType, PercentType and RateType share one shape: decimal text plus an optional format
    ''' string. None of them enforces the format.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class NumericType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        ''' <summary>
        ''' Decimal keeps exact base-10 digits, so a value such as 0.1 survives a round trip without
        ''' binary rounding.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
    End Class

    ''' <summary>
    ''' Same layout as NumericType. The percentage is stored exactly as given, so 19 stays 19 and is
    ''' not converted to 0.19.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class PercentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
    End Class

    ''' <summary>
    ''' Holds a quantity: a decimal with optional unit code and code-list attributes.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class QuantityType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCode() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCodeListID() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCodeListAgencyID() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property unitCodeListAgencyName() As String

        ''' <summary>
        ''' A quantity that was never set is still written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
    End Class

    ''' <summary>
    ''' Same layout as NumericType and PercentType; nothing here scales or converts the rate.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class RateType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
    End Class

    ''' <summary>
    ''' Holds free text, with optional attributes giving its language and locale.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class TextType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")>
        Public Property languageID() As String

        ''' <summary>
        ''' Declared as xs:token, while languageID uses xs:language.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property languageLocaleID() As String

        ''' <summary>
        ''' No DataType is given, so the text maps to xs:string. If Value is Nothing, the element is
        ''' written with no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
    End Class

End Namespace
