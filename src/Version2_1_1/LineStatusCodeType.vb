' Wraps a line status code as a plain string. XmlSerializer writes it as the text content of its
' element, typed as an XML Schema token, in the qualified data type namespace rather than as a
' child element.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class LineStatusCodeType

        Private valueField As String

        '''<remarks/>
        <XmlText(DataType:="token")>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
