' Pairs a registration's TypeCode with its ID. Both are optional child elements, and neither is
' checked against the other. LegalOrganizationType holds these in its AuthorizedLegalRegistration
' array.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LegalRegistrationType

        Private typeCodeField As CodeType

        Private idField As IDType

        ''' <summary>
        ''' TypeCode is written before ID, following the property order.
        ''' </summary>
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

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
