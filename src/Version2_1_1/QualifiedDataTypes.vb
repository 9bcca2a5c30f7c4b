Namespace Version2_1_1

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class FormattedDateTimeType

        ''' <summary>
        ''' Holds the nested date-time element. The property has no XML attribute, so the serializer
        ''' writes it as a child element, and a Nothing value leaves that element out of the output.
        ''' </summary>
        Private dateTimeStringField As FormattedDateTimeTypeDateTimeString

        '''<remarks/>
        Public Property DateTimeString() As FormattedDateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set(value As FormattedDateTimeTypeDateTimeString)
                ' The setter stores the reference as given, so later changes to the assigned
                ' object show through this property.
                Me.dateTimeStringField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class FormattedDateTimeTypeDateTimeString

        ''' <summary>
        ''' Written as an XML attribute on the string element. It is stored as given and never
        ''' checked against Value here, so callers must keep the two consistent.
        ''' </summary>
        Private formatField As String
        ''' <summary>
        ''' Becomes the element's text content. The date stays an unparsed string, so this class
        ''' does no culture or time-zone conversion.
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
