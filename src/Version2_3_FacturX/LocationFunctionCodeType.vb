' Represents a location function code as element text taken from LocationFunctionCodeContentType,
' optionally tagged with a listAgencyID attribute. The attribute is serialized only when
' listAgencyIDSpecified is True, so the Item6 default stays out of the XML until a caller opts in.
' LogisticsLocationType stores one of these as its TypeCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class LocationFunctionCodeType

        Private listAgencyIDField As LocationFunctionCodeListAgencyIDContentType = LocationFunctionCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As LocationFunctionCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As LocationFunctionCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As LocationFunctionCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The name must stay as listAgencyID plus Specified. Otherwise the serializer stops
        ''' treating it as the switch for that attribute and writes listAgencyID every time.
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

        ''' <summary>
        ''' There is no Specified flag here, so the enum is always written as the element's text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As LocationFunctionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As LocationFunctionCodeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
