' Holds one packaging marking code for XmlSerializer: the code as element text and an optional
' listAgencyID attribute. The attribute value defaults to Item6, but the serializer emits it only
' while listAgencyIDSpecified is True. On reading, the flag follows whether the attribute
' appeared, so a round trip keeps the attribute's presence or absence.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PackagingMarkingCodeType

        Private listAgencyIDField As PackagingMarkingCodeListAgencyIDContentType =
        PackagingMarkingCodeListAgencyIDContentType.Item6

        ''' <summary>
        ''' Hidden from XML by XmlIgnore on its property. Leaving it False drops the attribute even
        ''' if listAgencyID was changed from Item6.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PackagingMarkingCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PackagingMarkingCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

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
        Public Property Value() As PackagingMarkingCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
