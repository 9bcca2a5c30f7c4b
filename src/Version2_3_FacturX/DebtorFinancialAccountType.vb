' Groups three optional identifiers of a debtor's account: an IBAN, an account name and a
' proprietary ID, each a child element in the reusable-aggregate namespace. The properties only
' store what they are given and check nothing; any left Nothing is omitted when XmlSerializer
' writes the element, and any element missing from input leaves its property Nothing after
' reading.
Namespace Version2_3_FacturX

    '''<remarks/>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class DebtorFinancialAccountType

        ''' <summary>
        ''' The serializer writes these in property declaration order, so moving the properties
        ''' changes the element order in the output.
        ''' </summary>
        Private iBANIDField As IDType

        Private accountNameField As TextType

        Private proprietaryIDField As IDType

        '''<remarks/>
        Public Property IBANID() As IDType
            Get
                Return Me.iBANIDField
            End Get
            Set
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
                Me.proprietaryIDField = value
            End Set
        End Property
    End Class
End Namespace
