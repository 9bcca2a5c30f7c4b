' Holds one tax registration: its ID, an IOSSID and the associated registered tax, each an
' optional child element. TradePartyType keeps any number of these in SpecifiedTaxRegistration,
' writing one element per entry.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TaxRegistrationType

        Private idField As IDType

        ''' <summary>
        ''' This field is independent of idField. The class accepts either, both or neither without
        ''' checking.
        ''' </summary>
        Private iOSSIDField As IDType

        Private associatedRegisteredTaxField As RegisteredTaxType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property IOSSID() As IDType
            Get
                Return Me.iOSSIDField
            End Get
            Set(value As IDType)
                Me.iOSSIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Refers to a RegisteredTaxType, which is written as its own child element after the two
        ''' IDs.
        ''' </summary>
        Public Property AssociatedRegisteredTax() As RegisteredTaxType
            Get
                Return Me.associatedRegisteredTaxField
            End Get
            Set(value As RegisteredTaxType)
                Me.associatedRegisteredTaxField = value
            End Set
        End Property

    End Class

End Namespace
