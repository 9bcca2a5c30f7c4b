Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class AmountType

        ''' <summary>
        ''' Wrap the single values of the invoice XML (amounts, codes, identifiers, dates,
        ''' indicators, measures, percents and texts) so XmlSerializer can write a number or string
        ''' as element content next to optional attributes such as currencyID, unitCode, listID or
        ''' schemeID. Each class keeps its value in one field behind a pass-through property. Most
        ''' mark that property XmlText, while the two date types and IndicatorType put the value in
        ''' a named child element instead. Nothing here converts or validates, so dates stay strings
        ''' beside their format and decimals are written exactly as the Decimal holds them. The
        ''' settlement classes reach these wrappers through their properties, for example
        ''' TradeTaxType.BasisAmount.Value.
        ''' </summary>
        Private currencyIDField As String

        ''' <summary>
        ''' Decimal is a value type, so Value defaults to 0 and is always written, even if never
        ''' set. The text keeps the Decimal's scale: 1.5D * 2D is written as 3.0 while 3D is written
        ''' as 3. A result such as 10D / 3D is written as a long run of threes unless it is rounded
        ''' before assignment.
        ''' </summary>
        Private valueField As Decimal

        ''' <summary>
        ''' currencyID is an optional attribute: Nothing leaves it out. It is typed as String, not
        ''' as a currency enum, so any text is accepted and written.
        ''' </summary>
        <XmlAttribute(DataType:="token")>
        Public Property currencyID() As String
            Get
                Return Me.currencyIDField
            End Get
            Set(value As String)
                Me.currencyIDField = value
            End Set
        End Property

        <XmlText()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class CodeType

        ''' <summary>
        ''' listID and listVersionID are optional attributes that are left out when Nothing; neither
        ''' is checked against Value.
        ''' </summary>
        Private listIDField As String

        Private listVersionIDField As String

        Private valueField As String

        <XmlAttribute(DataType:="token")>
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set(value As String)
                Me.listIDField = value
            End Set
        End Property

        <XmlAttribute(DataType:="token")>
        Public Property listVersionID() As String
            Get
                Return Me.listVersionIDField
            End Get
            Set(value As String)
                Me.listVersionIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Value is the code itself as element text. It is stored without being checked against any
        ''' list, so an unknown code is written as given.
        ''' </summary>
        <XmlText(DataType:="token")>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The schema gives DateTimeType a choice holding only DateTimeString, which xsd names Item.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class DateTimeType

        ''' <summary>
        ''' If Item is Nothing, the DateTime element is written with no DateTimeString child.
        ''' </summary>
        Private itemField As DateTimeTypeDateTimeString

        <XmlElement("DateTimeString")>
        Public Property Item() As DateTimeTypeDateTimeString
            Get
                Return Me.itemField
            End Get
            Set(value As DateTimeTypeDateTimeString)
                Me.itemField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(AnonymousType:=True, Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class DateTimeTypeDateTimeString

        ''' <summary>
        ''' format is a plain attribute, written when set; nothing checks that Value follows the
        ''' layout it names.
        ''' </summary>
        Private formatField As String

        ''' <summary>
        ''' Value holds the date as text and is never parsed, so it round-trips exactly as it was
        ''' read, including any malformed date.
        ''' </summary>
        Private valueField As String

        <XmlAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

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
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class DateType

        ''' <summary>
        ''' DateType mirrors DateTimeType, but its child element is DateString. A DateType therefore
        ''' cannot be read from XML that uses DateTimeString, and the reverse also fails.
        ''' </summary>
        Private itemField As DateTypeDateString

        <XmlElement("DateString")>
        Public Property Item() As DateTypeDateString
            Get
                Return Me.itemField
            End Get
            Set(value As DateTypeDateString)
                Me.itemField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(AnonymousType:=True, Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class DateTypeDateString

        Private formatField As String

        Private valueField As String

        <XmlAttribute()>
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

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
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class IDType

        ''' <summary>
        ''' schemeID is an optional attribute that is left out when Nothing; the identifier text in
        ''' Value is kept unchecked.
        ''' </summary>
        Private schemeIDField As String

        Private valueField As String

        <XmlAttribute(DataType:="token")>
        Public Property schemeID() As String
            Get
                Return Me.schemeIDField
            End Get
            Set(value As String)
                Me.schemeIDField = value
            End Set
        End Property

        <XmlText(DataType:="token")>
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
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class IndicatorType

        ''' <summary>
        ''' The Boolean is written as true or false. Being a value type, it always appears, and an
        ''' IndicatorType that exists defaults to false. To leave the indicator out entirely, the
        ''' owning property must stay Nothing.
        ''' </summary>
        Private itemField As Boolean

        <XmlElement("Indicator")>
        Public Property Item() As Boolean
            Get
                Return Me.itemField
            End Get
            Set(value As Boolean)
                Me.itemField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class MeasureType

        ''' <summary>
        ''' unitCode qualifies Value. Value 2.5 with no unitCode is written as a bare number with no
        ''' unit attribute.
        ''' </summary>
        Private unitCodeField As String

        Private valueField As Decimal

        <XmlAttribute(DataType:="token")>
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set(value As String)
                Me.unitCodeField = value
            End Set
        End Property

        <XmlText()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class PercentType

        ''' <summary>
        ''' PercentType has no attribute and stores the number as given. Whether a rate is held as
        ''' 19 or as 0.19 is up to the caller, because nothing here scales it.
        ''' </summary>
        Private valueField As Decimal

        <XmlText()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>
    Partial Public Class TextType

        ''' <summary>
        ''' A TextType whose Value is Nothing still writes its element, only empty; to omit the
        ''' element, leave the owning property Nothing.
        ''' </summary>
        Private valueField As String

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

End Namespace
