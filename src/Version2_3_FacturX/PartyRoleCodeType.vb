' Holds a party role code whose PartyRoleCodeContentType value is written as element text, with
' listAgencyID as an optional attribute. The Specified flag decides whether that attribute is
' emitted. A deserialized instance has the flag True only if the document carried the attribute.
' TradePartyType keeps an array of these in RoleCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class PartyRoleCodeType

        ''' <summary>
        ''' Assigning listAgencyID alone is not enough to write it; listAgencyIDSpecified must also
        ''' be True.
        ''' </summary>
        Private listAgencyIDField As PartyRoleCodeListAgencyIDContentType = PartyRoleCodeListAgencyIDContentType.Item6

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PartyRoleCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PartyRoleCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get

            Set(value As PartyRoleCodeListAgencyIDContentType)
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
        ''' Value is always serialized, as the element content, because an enum can't be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PartyRoleCodeContentType
            Get
                Return Me.valueField
            End Get

            Set(value As PartyRoleCodeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class


End Namespace
