Imports System.Xml.Serialization

Namespace Version1_0

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:15")>  _
    Partial Public Class IDType

        ''' <summary>
        ''' Holds the attribute text exactly as assigned, with no trimming or checking here; while
        ''' it is Nothing, XmlSerializer leaves the schemeID attribute out of the written element.
        ''' </summary>
        Private schemeIDField As String

        ''' <summary>
        ''' Backing store for the element's own text; while it is Nothing, XmlSerializer writes the
        ''' element with no text content.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property schemeID() As String
            Get
                Return Me.schemeIDField
            End Get
            Set(value As String)
                Me.schemeIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                ' Inside this setter, value names the parameter, which shadows the Value property
                ' under VB's case-insensitive lookup, so this stores the argument rather than
                ' calling the property again.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:15")>  _
    Partial Public Class TextType

        ''' <summary>
        ''' Unlike IDType, the XmlText mapping here has no token DataType, so the text maps to a
        ''' plain xsd:string.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:15")>  _
    Partial Public Class AmountType

        ''' <summary>
        ''' Written as the currencyID attribute on the amount element, and omitted while Nothing;
        ''' nothing here ties it to the numeric value.
        ''' </summary>
        Private currencyIDField As String

        ''' <summary>
        ''' Decimal is a value type, so it can't be Nothing and an unset amount is still written, as
        ''' 0. Decimal keeps its scale through the invariant XML format: 12.5D is written as 12.5
        ''' and 12.50D as 12.50, and reading 12.50 back keeps both places.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property currencyID() As String
            Get
                Return Me.currencyIDField
            End Get
            Set(value As String)
                Me.currencyIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:15")>  _
    Partial Public Class QuantityType

        ''' <summary>
        ''' Written as the unitCode attribute and omitted while Nothing; the quantity itself is
        ''' still written even when this is unset.
        ''' </summary>
        Private unitCodeField As String

        ''' <summary>
        ''' As with the amount, an unset quantity is written as 0 rather than omitted, and text such
        ''' as 3.000 reads back with its three decimal places kept.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set(value As String)
                Me.unitCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:15")>  _
    Partial Public Class DateTimeType

        ''' <summary>
        ''' With no XmlAttribute or XmlText mapping, this becomes a child element named
        ''' DateTimeString, carrying the format attribute and the text, and it is left out while
        ''' Nothing.
        ''' </summary>
        Private dateTimeStringField As DateTimeTypeDateTimeString

        '''<remarks/>
        Public Property DateTimeString() As DateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set(value As DateTimeTypeDateTimeString)
                Me.dateTimeStringField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:15")>  _
    Partial Public Class DateTimeTypeDateTimeString

        ''' <summary>
        ''' Has no DataType, so the attribute is mapped as a plain string, and it is omitted while
        ''' Nothing.
        ''' </summary>
        Private formatField As String

        ''' <summary>
        ''' The date stays as raw text and is never parsed or checked against format here, so any
        ''' text read in is written back out unchanged.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property format() As String
            Get
                Return Me.formatField
            End Get
            Set(value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
