' Represents a payment guarantee means code for XmlSerializer, under the qualified data type
' namespace. Value is written as the element's own text, and listAgencyID is written as an
' attribute. The serializer writes listAgencyID only while listAgencyIDSpecified is True, and it
' sets that flag to True when it finds the attribute while reading. Code that wants the attribute
' in the output must therefore set both properties.
Namespace Version2_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class PaymentGuaranteeMeansCodeType

        Private listAgencyIDField As PaymentGuaranteeMeansCodeListAgencyIDContentType

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer links it to listAgencyID
        ''' through the Specified suffix on the property name.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentGuaranteeMeansCodeContentType

        ''' <summary>
        ''' Defaults the agency to Item6. Setting only listAgencyIDSpecified to True writes Item6,
        ''' and XML without the attribute leaves Item6 in place with the flag still False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = PaymentGuaranteeMeansCodeListAgencyIDContentType.Item6
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentGuaranteeMeansCodeListAgencyIDContentType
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
        Public Property Value() As PaymentGuaranteeMeansCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
