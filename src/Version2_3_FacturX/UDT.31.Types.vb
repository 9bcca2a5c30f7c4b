' Maps a price type code to XML as enumeration text plus an optional listAgencyID attribute.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class PriceTypeCodeType

        Public Sub New()
            listAgencyID = PriceTypeCodeListAgencyIDContentType.Item6
        End Sub

        <XmlAttribute()>
        Public Property listAgencyID As PriceTypeCodeListAgencyIDContentType

        ''' <summary>
        ''' XmlSerializer writes listAgencyID only when this is True. It starts False, so the
        ''' constructor default is not written unless a caller sets it, and reading sets it when the
        ''' attribute is present.
        ''' </summary>
        <XmlIgnore()>
        Public Property listAgencyIDSpecified As Boolean

        <XmlText()>
        Public Property Value As PriceTypeCodeContentType
    End Class

End Namespace
