Namespace Version2_3_FacturX

    ''' <summary>
    ''' AmountType holds one amount as a Decimal written as element text, with currencyID and
    ''' currencyCodeListVersionID as optional attributes. The element name comes from the property
    ''' that holds the instance, such as LineTotalAmount. The namespace in XmlTypeAttribute names
    ''' the type itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class AmountType

        ''' <summary>
        ''' The currencyID attribute is written only when this is not Nothing. For example,
        ''' currencyID = "EUR" and Value = 12.5D give currencyID="EUR" with the text 12.5. No code
        ''' list check is made here, so any string set is written.
        ''' </summary>
        Private currencyIDField As String

        Private currencyCodeListVersionIDField As String

        Private valueField As Decimal

        ''' <summary>
        ''' The attribute has no explicit name, so the XML attribute name is the property name. The
        ''' lowercase spelling is therefore part of the output: renaming this property to CurrencyID
        ''' would write a different attribute. The same holds for every lowercase property in this
        ''' file.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property currencyID() As String
            Get
                Return Me.currencyIDField
            End Get
            Set
                Me.currencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property currencyCodeListVersionID() As String
            Get
                Return Me.currencyCodeListVersionIDField
            End Get
            Set
                Me.currencyCodeListVersionIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal is a value type, so the text is always written, and an amount that was never set
        ''' appears as 0. The number is formatted with the invariant culture and keeps the Decimal's
        ''' scale. For example, 100.50D writes 100.50 and 100.5D writes 100.5, whatever the thread
        ''' culture.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside a Set block with no parameter list, Value names the implicit setter
                ' parameter and shadows the property of the same name. This line therefore assigns
                ' the incoming value and does not call the property again.
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BinaryObjectType carries binary content as base64 text plus descriptive attributes. None of
    ''' the attributes is checked against the bytes, so a mimeCode, encodingCode or filename is
    ''' written as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class BinaryObjectType

        Private formatField As String

        Private mimeCodeField As String

        Private encodingCodeField As String

        Private characterSetCodeField As String

        Private uriField As String

        Private filenameField As String

        Private valueField As Byte()

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property mimeCode() As String
            Get
                Return Me.mimeCodeField
            End Get
            Set
                Me.mimeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property encodingCode() As String
            Get
                Return Me.encodingCodeField
            End Get
            Set
                Me.encodingCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property characterSetCode() As String
            Get
                Return Me.characterSetCodeField
            End Get
            Set
                Me.characterSetCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property uri() As String
            Get
                Return Me.uriField
            End Get
            Set
                Me.uriField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = Value
            End Set
        End Property

        ''' <summary>
        ''' The base64Binary data type makes the serializer encode the whole array on write and
        ''' decode it on read. For example, the three bytes 1, 2 and 3 are written as AQID. The text
        ''' grows by four characters for every three bytes, rounded up with padding.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set
                ' The setter keeps the caller's array, not a copy. Changing bytes in that array
                ' after assignment changes what is later written.
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CodeType is a generic code whose element text is the code itself. Nine optional attributes
    ''' describe its list, agency, name and language. Each attribute is omitted while its property
    ''' is Nothing, so an instance with only Value set writes just the text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class CodeType

        Private listIDField As String

        Private listAgencyIDField As String

        Private listAgencyNameField As String

        Private listNameField As String

        Private listVersionIDField As String

        Private nameField As String

        Private languageIDField As String

        Private listURIField As String

        Private listSchemeURIField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set
                Me.listIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' No default agency is filled in here. The listAgencyID attribute appears only when the
        ''' caller sets it, and a value read from XML is kept as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyName() As String
            Get
                Return Me.listAgencyNameField
            End Get
            Set
                Me.listAgencyNameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listName() As String
            Get
                Return Me.listNameField
            End Get
            Set
                Me.listNameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listVersionID() As String
            Get
                Return Me.listVersionIDField
            End Get
            Set
                Me.listVersionIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")>
        Public Property languageID() As String
            Get
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property listURI() As String
            Get
                Return Me.listURIField
            End Get
            Set
                Me.listURIField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property listSchemeURI() As String
            Get
                Return Me.listSchemeURIField
            End Get
            Set
                Me.listSchemeURIField = Value
            End Set
        End Property

        ''' <summary>
        ''' The code is kept as a String with the token data type. The stored text is not trimmed or
        ''' compared against any list in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DateTimeType is a choice wrapper: Item holds either a Date or a DateTimeTypeDateTimeString.
    ''' The serializer picks the child element from the runtime type of Item, writing DateTime for a
    ''' Date and DateTimeString for the string form. Nothing writes no child. Any other type fails
    ''' at serialization, because no element is mapped to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateTimeType

        ''' <summary>
        ''' The field is typed as Object because the two choices share no common type. Code that
        ''' reads Item back has to test its type, for example with TypeOf Item Is Date, before
        ''' casting.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' The DateTime choice has no DataType, so it is written in xsd dateTime form with the time
        ''' of day included. The DateTimeString choice carries its text and format as they are
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DateTime", GetType(Date)),
         System.Xml.Serialization.XmlElementAttribute("DateTimeString", GetType(DateTimeTypeDateTimeString))>
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the anonymous type for the string choice. format and Value are stored as separate
    ''' strings, and nothing here parses Value or checks it against format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateTimeTypeDateTimeString

        Private formatField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateType

        Private itemField As Object

        ''' <summary>
        ''' The date data type makes the serializer write only the calendar date of a Date item. Any
        ''' time of day held in the value is dropped on write and comes back as midnight on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Date", GetType(Date), DataType:="date"),
         System.Xml.Serialization.XmlElementAttribute("DateString", GetType(DateTypeDateString))>
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = Value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class DateTypeDateString

        Private formatField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' IndicatorType uses the same choice pattern. A Boolean item writes an Indicator element whose
    ''' text is true or false in lowercase. An IndicatorTypeIndicatorString item writes
    ''' IndicatorString with its own format attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class IndicatorType

        Private itemField As Object

        ''' <summary>
        ''' A Boolean set here is boxed into Item. Assigning a plain String is mapped to neither
        ''' element and fails when the object is serialized. The text form needs an
        ''' IndicatorTypeIndicatorString.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Indicator", GetType(Boolean)),
         System.Xml.Serialization.XmlElementAttribute("IndicatorString", GetType(IndicatorTypeIndicatorString))>
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = Value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class IndicatorTypeIndicatorString

        Private formatField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' MeasureType is a Decimal measure with optional unit attributes. For example, unitCode "KGM"
    ''' and Value 2.5D write unitCode="KGM" with the text 2.5. As with AmountType, the number is
    ''' always written, so a measure that was never set appears as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class MeasureType

        Private unitCodeField As String

        Private unitCodeListVersionIDField As String

        Private valueField As Decimal

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set
                Me.unitCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCodeListVersionID() As String
            Get
                Return Me.unitCodeListVersionIDField
            End Get
            Set
                Me.unitCodeListVersionIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' NumericType is a Decimal text with a free format attribute. format is written verbatim and
    ''' does not change how Value is formatted. The number is still written with the invariant
    ''' culture and its own scale.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class NumericType

        Private formatField As String

        Private valueField As Decimal

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The percentage is stored exactly as given, with no scaling. For example, 19D writes 19 and
    ''' 0.19D writes 0.19. Which of these the value means is up to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class PercentType

        Private formatField As String

        Private valueField As Decimal

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike MeasureType, QuantityType describes its unit code with a list ID, an agency ID and an
    ''' agency name instead of a list version. Each of these attributes is omitted when Nothing, and
    ''' the Decimal text is always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class QuantityType

        Private unitCodeField As String

        Private unitCodeListIDField As String

        Private unitCodeListAgencyIDField As String

        Private unitCodeListAgencyNameField As String

        Private valueField As Decimal

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set
                Me.unitCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCodeListID() As String
            Get
                Return Me.unitCodeListIDField
            End Get
            Set
                Me.unitCodeListIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCodeListAgencyID() As String
            Get
                Return Me.unitCodeListAgencyIDField
            End Get
            Set
                Me.unitCodeListAgencyIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property unitCodeListAgencyName() As String
            Get
                Return Me.unitCodeListAgencyNameField
            End Get
            Set
                Me.unitCodeListAgencyNameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' RateType has the same shape as NumericType and PercentType: a Decimal written as text and an
    ''' optional format string. The format string does not influence the written number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class RateType

        Private formatField As String

        Private valueField As Decimal

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TextType holds free text with optional languageID and languageLocaleID attributes. The XML
    ''' writer escapes special characters in the text, so a Value containing &lt; is written as
    ''' &amp;lt; and read back unchanged. A TextType whose Value is Nothing still writes its
    ''' element, with no text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Public Class TextType

        Private languageIDField As String

        Private languageLocaleIDField As String

        Private valueField As String

        ''' <summary>
        ''' The language data type applies only to how the attribute is described to the serializer.
        ''' The string is stored and returned unchanged, with no case or format adjustment in this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")>
        Public Property languageID() As String
            Get
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property languageLocaleID() As String
            Get
                Return Me.languageLocaleIDField
            End Get
            Set
                Me.languageLocaleIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class

End Namespace
