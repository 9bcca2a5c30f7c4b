' Serializes a payment means code as element text through Value, with listAgencyID as an optional
' attribute in the qualified data type namespace. Whether the attribute appears depends only on
' listAgencyIDSpecified. The serializer reads that flag when writing and sets it to True when it
' finds the attribute while reading.
Namespace Version2_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class PaymentMeansCodeType

        Private listAgencyIDField As PaymentMeansCodeListAgencyIDContentType

        ''' <summary>
        ''' The serializer never writes this flag as data; it only gates listAgencyID, so changing
        ''' listAgencyID alone has no effect on the output.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentMeansCodeContentType

        ''' <summary>
        ''' Seeds listAgencyID with Item6, so a caller who sets the flag without choosing an agency
        ''' gets Item6 written.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = PaymentMeansCodeListAgencyIDContentType.Item6
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentMeansCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PaymentMeansCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
