' Wraps a payment means channel code for XmlSerializer in the qualified data type namespace. Value
' is written as text inside the element and listAgencyID as an attribute. The attribute is emitted
' only while listAgencyIDSpecified is True. Reading XML that carries the attribute sets that flag,
' so a round trip keeps whether the attribute was present.
Namespace Version2_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class PaymentMeansChannelCodeType

        Private listAgencyIDField As PaymentMeansChannelCodeListAgencyIDContentType

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. It starts False, which suppresses listAgencyID
        ''' even though the constructor gives listAgencyID a value.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentMeansChannelCodeContentType

        ''' <summary>
        ''' Item6 is the starting agency, but it is written only after listAgencyIDSpecified is set
        ''' to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = PaymentMeansChannelCodeListAgencyIDContentType.Item6
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentMeansChannelCodeListAgencyIDContentType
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
        Public Property Value() As PaymentMeansChannelCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
