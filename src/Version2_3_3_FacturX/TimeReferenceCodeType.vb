' Carries one event time reference code as element text, with listAgencyID as an optional
' attribute beside it. The constructor presets the agency to Item6 and leaves
' listAgencyIDSpecified False, so the attribute stays out of written XML until a caller opts in.
' Reading XML that contains the attribute sets both fields.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class TimeReferenceCodeType

        Private listAgencyIDField As TimeReferenceCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        ''' <summary>
        ''' The text is enum-typed, so only codes defined on EventTimeReferenceCodeContentType
        ''' round-trip; an unrecognised code in the input makes deserialization fail.
        ''' </summary>
        Private valueField As EventTimeReferenceCodeContentType

        Public Sub New()
            MyBase.New()
            Me.listAgencyIDField = TimeReferenceCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TimeReferenceCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' The flag never appears in the XML itself; it only decides whether listAgencyID is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As EventTimeReferenceCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
