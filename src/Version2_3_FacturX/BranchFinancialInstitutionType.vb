Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class BranchFinancialInstitutionType

        ''' <summary>
        ''' Members are written as ID, Name, LocationFinancialInstitutionAddress, each omitted when
        ''' Nothing. The nested address uses the same type as the institution's own address.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' Backing field for Name. XmlSerializer reaches it only through the public property,
        ''' because it ignores private fields.
        ''' </summary>
        Private nameField As TextType

        Private locationFinancialInstitutionAddressField As FinancialInstitutionAddressType

        ''' <summary>
        ''' Plain pass-through accessor: it does no validation and raises no change notification, so
        ''' any value, Nothing included, is stored as given.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored object itself, so edits made through the returned object
        ''' change this institution's name.
        ''' </summary>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning replaces the whole address object. To change individual address parts, edit
        ''' the object returned here.
        ''' </summary>
        Public Property LocationFinancialInstitutionAddress() As FinancialInstitutionAddressType
            Get
                Return Me.locationFinancialInstitutionAddressField
            End Get
            Set(value As FinancialInstitutionAddressType)
                Me.locationFinancialInstitutionAddressField = value
            End Set
        End Property

    End Class

End Namespace
