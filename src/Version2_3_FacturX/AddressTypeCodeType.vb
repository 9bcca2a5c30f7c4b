' Carries one address-type code for XML serialization. The enum in Value becomes the element's
' text, and up to four attributes say which code list the value comes from. listID and
' listVersionID start with preset strings and are written whenever they are not Nothing.
' listAgencyID is written only when listAgencyIDSpecified is True. TradeAddressType keeps an array
' of these as repeated TypeCode elements.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class AddressTypeCodeType

        ''' <summary>
        ''' Preset so each new instance writes this list identifier. When reading, an element
        ''' without the attribute keeps the preset rather than getting Nothing.
        ''' </summary>
        Private listIDField As String = "3131"

        ''' <summary>
        ''' Item6 is only the starting value. It reaches the XML only after listAgencyIDSpecified is
        ''' set to True.
        ''' </summary>
        Private listAgencyIDField As AddressTypeCodeListAgencyIDContentType = AddressTypeCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        ''' <summary>
        ''' Preset in the same way as listIDField, so assigning Nothing is the only way to drop the
        ''' attribute from output.
        ''' </summary>
        Private listVersionIDField As String = "D22A"

        Private nameField As String

        Private valueField As AddressTypeContentType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set(value As String)
                Me.listIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AddressTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As AddressTypeCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer ties it to listAgencyID through
        ''' the Specified suffix and sets it to True when it reads that attribute, so renaming
        ''' either member breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listVersionID() As String
            Get
                Return Me.listVersionIDField
            End Get
            Set(value As String)
                Me.listVersionIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AddressTypeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As AddressTypeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
