' Wraps a single DateTimeString child element that holds the text and optional format attribute.
' The date is kept as that string and never parsed here, and a Nothing DateTimeString leaves the
' wrapper element empty when serialized.
Namespace Version2_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class FormattedDateTimeType

        Private dateTimeStringField As FormattedDateTimeTypeDateTimeString

        Public Property DateTimeString() As FormattedDateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set
                Me.dateTimeStringField = Value
            End Set
        End Property
    End Class
End Namespace
