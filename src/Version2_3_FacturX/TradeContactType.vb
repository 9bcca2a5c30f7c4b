' Describes a contact at a trading party: ID, person name, department, a contact-type code, job
' title, responsibility, person IDs, eight communication slots, notes and a structured contact
' person. Each communication slot is a separate property of the same UniversalCommunicationType.
' Its property name becomes the element name, which is what tells the channels apart in the XML.
' PersonID and SpecifiedNote are arrays flattened into repeated elements; the other members are
' single child elements left out when Nothing. TradePartyType holds these in its
' DefinedTradeContact array.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeContactType

        ''' <summary>
        ''' ID is a single IDType, unlike PersonID, which is an array, and the two are independent
        ''' of each other.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' personNameField is a single text, while specifiedContactPersonField splits the name into
        ''' parts. The two are not synchronized, so setting both writes both.
        ''' </summary>
        Private personNameField As TextType

        Private departmentNameField As TextType

        ''' <summary>
        ''' ContactTypeCodeType writes its listAgencyID attribute only when that object's own
        ''' Specified flag is set.
        ''' </summary>
        Private typeCodeField As ContactTypeCodeType

        Private jobTitleField As TextType

        Private responsibilityField As TextType

        ''' <summary>
        ''' Holds any number of person IDs. Nothing or an empty array writes no PersonID element,
        ''' and reading a contact back without them gives Nothing.
        ''' </summary>
        Private personIDField() As IDType

        ''' <summary>
        ''' Telephone, direct telephone and mobile are three distinct slots, and a number placed in
        ''' one is not copied to the others.
        ''' </summary>
        Private telephoneUniversalCommunicationField As UniversalCommunicationType

        Private directTelephoneUniversalCommunicationField As UniversalCommunicationType

        Private mobileTelephoneUniversalCommunicationField As UniversalCommunicationType

        Private faxUniversalCommunicationField As UniversalCommunicationType

        ''' <summary>
        ''' The caller decides which member of the UniversalCommunicationType to fill, URIID or
        ''' CompleteNumber; this slot accepts either.
        ''' </summary>
        Private emailURIUniversalCommunicationField As UniversalCommunicationType

        Private telexUniversalCommunicationField As UniversalCommunicationType

        Private vOIPUniversalCommunicationField As UniversalCommunicationType

        Private instantMessagingUniversalCommunicationField As UniversalCommunicationType

        Private specifiedNoteField() As NoteType

        Private specifiedContactPersonField As ContactPersonType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property PersonName() As TextType
            Get
                Return Me.personNameField
            End Get
            Set(value As TextType)
                Me.personNameField = value
            End Set
        End Property

        Public Property DepartmentName() As TextType
            Get
                Return Me.departmentNameField
            End Get
            Set(value As TextType)
                Me.departmentNameField = value
            End Set
        End Property

        Public Property TypeCode() As ContactTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As ContactTypeCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        Public Property JobTitle() As TextType
            Get
                Return Me.jobTitleField
            End Get
            Set(value As TextType)
                Me.jobTitleField = value
            End Set
        End Property

        ''' <summary>
        ''' JobTitle and Responsibility are free text with no coded counterpart in this class.
        ''' </summary>
        Public Property Responsibility() As TextType
            Get
                Return Me.responsibilityField
            End Get
            Set(value As TextType)
                Me.responsibilityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PersonID")>
        Public Property PersonID() As IDType()
            Get
                Return Me.personIDField
            End Get
            Set(value As IDType())
                Me.personIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning the same UniversalCommunicationType instance to two slots is allowed and
        ''' writes it twice, under two element names. Later edits to that instance change both
        ''' outputs.
        ''' </summary>
        Public Property TelephoneUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.telephoneUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.telephoneUniversalCommunicationField = value
            End Set
        End Property

        Public Property DirectTelephoneUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.directTelephoneUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.directTelephoneUniversalCommunicationField = value
            End Set
        End Property

        Public Property MobileTelephoneUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.mobileTelephoneUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.mobileTelephoneUniversalCommunicationField = value
            End Set
        End Property

        ''' <summary>
        ''' Fax and telex each produce their own element, so a contact with both writes two
        ''' UniversalCommunicationType children with different names.
        ''' </summary>
        Public Property FaxUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.faxUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.faxUniversalCommunicationField = value
            End Set
        End Property

        Public Property EmailURIUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.emailURIUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.emailURIUniversalCommunicationField = value
            End Set
        End Property

        Public Property TelexUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.telexUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.telexUniversalCommunicationField = value
            End Set
        End Property

        Public Property VOIPUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.vOIPUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.vOIPUniversalCommunicationField = value
            End Set
        End Property

        Public Property InstantMessagingUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.instantMessagingUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.instantMessagingUniversalCommunicationField = value
            End Set
        End Property

        ''' <summary>
        ''' Notes are written as one SpecifiedNote element per entry, in array order, after the
        ''' communication slots.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedNote")>
        Public Property SpecifiedNote() As NoteType()
            Get
                Return Me.specifiedNoteField
            End Get
            Set(value As NoteType())
                Me.specifiedNoteField = value
            End Set
        End Property

        ''' <summary>
        ''' SpecifiedContactPerson is a single structured person, written last. Unlike PersonName,
        ''' it keeps given, middle and family names apart.
        ''' </summary>
        Public Property SpecifiedContactPerson() As ContactPersonType
            Get
                Return Me.specifiedContactPersonField
            End Get
            Set(value As ContactPersonType)
                Me.specifiedContactPersonField = value
            End Set
        End Property

    End Class

End Namespace
