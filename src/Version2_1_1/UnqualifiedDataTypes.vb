Namespace Version2_1_1

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class IDType

        ''' <summary>
        ''' Written as an attribute whose schema type is token. Nothing omits the attribute, so an
        ''' identifier can be written as bare text with no scheme.
        ''' </summary>
        Private schemeIDField As String
        ''' <summary>
        ''' Becomes the element's text. It is independent of schemeID: neither property reads or
        ''' checks the other.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")> _
        Public Property schemeID() As String
            Get
                Return Me.schemeIDField
            End Get
            Set(value As String)
                ' Stored without trimming or validation. Whatever the caller sets is what the
                ' serializer sees.
                Me.schemeIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class TextType

        ''' <summary>
        ''' The only member, so the serialized element carries plain text and no attributes. A
        ''' Nothing value at the parent level drops the whole element rather than writing an empty
        ''' one.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                ' Returns the stored text exactly as it was set or read.
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class CodeType

        ''' <summary>
        ''' Optional attribute naming the code list. Nothing omits it, and nothing here ties it to
        ''' the code in Value.
        ''' </summary>
        Private listIDField As String
        ''' <summary>
        ''' Kept apart from listID. Setting a version without a list ID is allowed and produces just
        ''' that one attribute.
        ''' </summary>
        Private listVersionIDField As String
        ''' <summary>
        ''' The code itself, written as element text with schema type token. It is a plain string,
        ''' so it is not restricted to any of the enums declared for Version2_2_FacturX.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")> _
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set(value As String)
                Me.listIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")> _
        Public Property listVersionID() As String
            Get
                Return Me.listVersionIDField
            End Get
            Set(value As String)
                Me.listVersionIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class AmountType

        ''' <summary>
        ''' A free string attribute, not the CurrencyCodeContentType enum, so any token passes
        ''' through unchecked. Nothing omits the attribute, leaving an amount with no currency.
        ''' </summary>
        Private currencyIDField As String
        ''' <summary>
        ''' A value type with no matching Specified flag, so it is always serialized. An amount
        ''' never assigned is written as 0.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")> _
        Public Property currencyID() As String
            Get
                Return Me.currencyIDField
            End Get
            Set(value As String)
                Me.currencyIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Decimal
            Get
                ' Decimals go through XmlConvert with invariant formatting. A value parsed from
                ' "10.50" keeps scale 2 and is written back as "10.50", not "10.5".
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class PercentType

        ''' <summary>
        ''' No scaling or range check is applied, so the number set here is written unchanged,
        ''' including negatives or values above 100. An unset value is written as 0.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class RateType

        ''' <summary>
        ''' Same shape as PercentType, but a separate schema type, so the two are not
        ''' interchangeable in code even though their XML looks alike.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class MeasureType

        ''' <summary>
        ''' Optional unit attribute of schema type token. Nothing omits it, and no check ties it to
        ''' Value.
        ''' </summary>
        Private unitCodeField As String
        ''' <summary>
        ''' Always written, because a Decimal cannot be Nothing. A measure never assigned comes out
        ''' as 0 in whatever unit unitCode names.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")> _
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set(value As String)
                Me.unitCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class IndicatorType

        ''' <summary>
        ''' Serialized as a child element with text "true" or "false". It is a Boolean with no
        ''' Specified flag, so it is always present and defaults to False. On read, XmlConvert also
        ''' accepts "1" and "0".
        ''' </summary>
        Private indicatorField As Boolean

        '''<remarks/>
        Public Property Indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set(value As Boolean)
                Me.indicatorField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class DateTimeType

        ''' <summary>
        ''' Mirrors FormattedDateTimeType but lives in the unqualified namespace. The two wrappers
        ''' are distinct types, so copying between them means moving format and Value by hand.
        ''' </summary>
        Private dateTimeStringField As DateTimeTypeDateTimeString

        '''<remarks/>
        Public Property DateTimeString() As DateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set(value As DateTimeTypeDateTimeString)
                ' Stores the reference only, so assigning one string object to two parents shares
                ' it between them.
                Me.dateTimeStringField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class DateTimeTypeDateTimeString

        ''' <summary>
        ''' Stored verbatim as an attribute. Nothing here parses Value by this format, and Nothing
        ''' omits the attribute.
        ''' </summary>
        Private formatField As String
        ''' <summary>
        ''' Stays a raw string, so a malformed date is kept and written back without error.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class DateType

        ''' <summary>
        ''' Holds a date-only string element. Nothing leaves the child element out.
        ''' </summary>
        Private dateStringField As DateTypeDateString

        '''<remarks/>
        Public Property DateString() As DateTypeDateString
            Get
                Return Me.dateStringField
            End Get
            Set(value As DateTypeDateString)
                Me.dateStringField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class DateTypeDateString

        ''' <summary>
        ''' Carried as an attribute and never checked against the text. A mismatch between the two
        ''' is kept as is.
        ''' </summary>
        Private formatField As String
        ''' <summary>
        ''' Plain text content. Because it is not a DateTime, no time part or time zone is ever
        ''' added on output.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
