' Serializes a contact-type code. The ContactFunctionCodeContentType enum in Value becomes the
' element text, and listAgencyID may be added as an attribute. Whether that attribute is written
' depends on listAgencyIDSpecified, which starts as False. TradeContactType stores one of these in
' TypeCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class ContactTypeCodeType

        ''' <summary>
        ''' The Item6 default stays out of the output until listAgencyIDSpecified is set. After
        ''' deserializing, the flag tells whether the document carried the attribute or the default
        ''' is simply left over.
        ''' </summary>
        Private listAgencyIDField As ContactTypeCodeListAgencyIDContentType = ContactTypeCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As ContactFunctionCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As ContactTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As ContactTypeCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes the code the element's content rather than a child element or an
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As ContactFunctionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As ContactFunctionCodeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
