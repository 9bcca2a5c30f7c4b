' Holds a contact person's name split into given, middle and family parts, each written as its own
' child element. Every part is optional: a property left as Nothing is omitted, and nothing joins
' or checks the parts. TradeContactType refers to one of these through SpecifiedContactPerson.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ContactPersonType

        Private givenNameField As TextType

        Private middleNameField As TextType

        Private familyNameField As TextType

        ''' <summary>
        ''' Reordering these three properties changes the order of the child elements the serializer
        ''' writes, so keep them in this sequence.
        ''' </summary>
        Public Property GivenName() As TextType
            Get
                Return Me.givenNameField
            End Get
            Set(value As TextType)
                Me.givenNameField = value
            End Set
        End Property

        Public Property MiddleName() As TextType
            Get
                Return Me.middleNameField
            End Get
            Set(value As TextType)
                Me.middleNameField = value
            End Set
        End Property

        Public Property FamilyName() As TextType
            Get
                Return Me.familyNameField
            End Get
            Set(value As TextType)
                Me.familyNameField = value
            End Set
        End Property

    End Class

End Namespace
