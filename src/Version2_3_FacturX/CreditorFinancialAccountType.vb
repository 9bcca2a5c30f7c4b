' Describes a creditor's account for XML serialization by an IBAN, an account name and a
' proprietary ID. Each property only reads or replaces its backing field, and members left Nothing
' are omitted from the output.
Namespace Version2_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class CreditorFinancialAccountType

        Private iBANIDField As IDType

        Private accountNameField As TextType

        Private proprietaryIDField As IDType

        '''<remarks/>
        Public Property IBANID() As IDType
            Get
                Return Me.iBANIDField
            End Get
            Set
                ' The lowercase value is the setter's implicit Value parameter, since Visual Basic
                ' names are case-insensitive.
                Me.iBANIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AccountName() As TextType
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProprietaryID() As IDType
            Get
                Return Me.proprietaryIDField
            End Get
            Set
                ' Both IDs share IDType, and nothing here checks that either is set.
                Me.proprietaryIDField = value
            End Set
        End Property
    End Class
End Namespace
