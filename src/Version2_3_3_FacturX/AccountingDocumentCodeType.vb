' Carries one accounting document code for XmlSerializer. Value is written as the element's text,
' and listAgencyID is an optional attribute whose presence is governed by listAgencyIDSpecified.
' The constructor presets the enum to Item6, but that value reaches the output only once
' listAgencyIDSpecified is set to True.
Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class AccountingDocumentCodeType

        Private listAgencyIDField As AccountingDocumentCodeListAgencyIDContentType

        ''' <summary>
        ''' The serializer pairs this flag with listAgencyID by the Specified naming rule. False on
        ''' write suppresses the attribute, and on read the flag becomes True only when the
        ''' attribute was present.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As DocumentNameCodeAccountingContentType

        Public Sub New()
            MyBase.New()
            Me.listAgencyIDField = AccountingDocumentCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AccountingDocumentCodeListAgencyIDContentType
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
        Public Property Value() As DocumentNameCodeAccountingContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
End Namespace
