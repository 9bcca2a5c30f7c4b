' Wraps a date for XML. The outer type holds one DateTimeString child, and that child carries the
' date as plain text content plus an optional format attribute that names how the text is laid
' out. The string is never parsed or checked against the chosen format, so callers must supply
' text that matches the format code they set. XmlSerializer writes the format attribute only when
' formatSpecified is true, and sets that flag itself on reading when the attribute is present.
Namespace Version2_3_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class DateOnlyFormattedDateTimeType

        ''' <summary>
        ''' This is Nothing until assigned, and while it stays Nothing no DateTimeString element is
        ''' written.
        ''' </summary>
        Private dateTimeStringField As DateOnlyFormattedDateTimeTypeDateTimeString

        '''<remarks/>
        Public Property DateTimeString() As DateOnlyFormattedDateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set
                Me.dateTimeStringField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class DateOnlyFormattedDateTimeTypeDateTimeString

        Private formatField As DateOnlyFormatCodeContentType

        ''' <summary>
        ''' This flag backs formatSpecified and starts False. A new instance therefore serializes
        ''' with no format attribute even after format has been assigned, until this flag is also
        ''' set to true.
        ''' </summary>
        Private formatFieldSpecified As Boolean

        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As DateOnlyFormatCodeContentType
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property formatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set
                Me.formatFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' The text is stored as given, so an empty or malformed date string reaches the
                ' XML unchanged.
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
