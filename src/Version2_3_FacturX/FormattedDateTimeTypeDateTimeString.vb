' Carries the text of a date-time as an unparsed string plus an optional format attribute,
' declared as an anonymous schema type so it has no XML type name of its own. XmlSerializer writes
' format only while formatSpecified is True, and sets that flag when it reads the attribute. Value
' and format are stored independently and never checked against each other.
Namespace Version2_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class FormattedDateTimeTypeDateTimeString

        Private formatField As TimePointFormatCodeContentType

        Private formatFieldSpecified As Boolean

        ''' <summary>
        ''' Stored verbatim, so a string that does not match the chosen format code is still
        ''' accepted and written out unchanged.
        ''' </summary>
        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As TimePointFormatCodeContentType
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property formatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set
                ' Set this to True alongside format, or the format code is silently left out of
                ' the output.
                Me.formatFieldSpecified = Value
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
