' Pairs a freight charge basis code, written as element text, with a listAgencyID string
' attribute. That attribute starts with a fixed value, so it is written on every serialization
' unless set to Nothing.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class LogisticsChargeCalculationBasisCodeType

        ''' <summary>
        ''' A plain String with no Specified companion, so whether the attribute appears depends
        ''' only on whether this value is Nothing.
        ''' </summary>
        Private listAgencyIDField As String = "6"

        Private valueField As FreightChargeQuantityUnitBasisCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The element's text. With no Specified flag, the enum value is always written, and if it
        ''' was never set, the zero value is written.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As FreightChargeQuantityUnitBasisCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
