' Holds one identifier for a document context parameter. XmlSerializer reads and writes it as an
' ID child element in the reusable aggregate namespace, and the ID property simply reads and
' writes its field.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class DocumentContextParameterType

        Private idField As IDType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property
    End Class

End Namespace
