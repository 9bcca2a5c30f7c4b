' Holds the line-level parts of an invoice as plain data classes mapped for XmlSerializer: product
' details with their characteristics, classifications, instances and included products, plus a
' line's ID, parent link, status and notes, and the note structure itself. Each property only
' stores and returns a field, so nothing is validated, defaulted or copied here, and whatever
' object graph a caller builds is written out as it stands. When serialized, each non-array
' property becomes a child element named after the property, in declaration order, and a property
' left Nothing is omitted. Array properties marked XmlElement write one sibling element per item,
' with no enclosing list element.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX
''' <summary>
''' Pairs an optional class code with an optional class name. Because of the XmlType namespace, the
''' ClassCode and ClassName child elements are qualified in the
''' ReusableAggregateBusinessInformationEntity namespace.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class ProductClassificationType

    Private classCodeField As CodeType

    Private classNameField As TextType

    Public Property ClassCode() As CodeType
        Get
            Return Me.classCodeField
        End Get
        Set(ByVal value As CodeType)
            Me.classCodeField = value
        End Set
    End Property

    Public Property ClassName() As TextType
        Get
            Return Me.classNameField
        End Get
        Set(ByVal value As TextType)
            Me.classNameField = value
        End Set
    End Property

End Class


''' <summary>
''' Describes one product characteristic: a type code, a description, and a value given as a
''' measure, as text, or as both. Nothing here makes ValueMeasure and Value exclusive, so each one
''' that is set is written.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class ProductCharacteristicType

    Private typeCodeField As CodeType

    Private descriptionField As TextType

    Private valueMeasureField As MeasureType

    Private valueField As TextType

    Public Property TypeCode() As CodeType
        Get
            Return Me.typeCodeField
        End Get
        Set(ByVal value As CodeType)
            Me.typeCodeField = value
        End Set
    End Property

    Public Property Description() As TextType
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As TextType)
            Me.descriptionField = value
        End Set
    End Property

    Public Property ValueMeasure() As MeasureType
        Get
            Return Me.valueMeasureField
        End Get
        Set(ByVal value As MeasureType)
            Me.valueMeasureField = value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so inside this setter the parameter value shadows
    ''' the property Value. Me.valueField = value therefore stores the argument; it does not read
    ''' the property back.
    ''' </summary>
    Public Property Value() As TextType
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As TextType)
            Me.valueField = value
        End Set
    End Property

End Class


''' <summary>
''' Carries a product's four independent identifiers, its name and description, repeated
''' characteristics, classifications, instances and included products, and one country of origin. No
''' ID is derived from another.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradeProductType

    Private idField As IDType

    Private globalIDField As IDType

    Private sellerAssignedIDField As IDType

    Private buyerAssignedIDField As IDType

    Private nameField As TextType

    Private descriptionField As TextType

    ''' <summary>
    ''' The array setters keep the caller's array itself. Changing its items afterwards changes what
    ''' this product serializes.
    ''' </summary>
    Private applicableProductCharacteristicField() As ProductCharacteristicType

    Private designatedProductClassificationField() As ProductClassificationType

    Private individualTradeProductInstanceField() As TradeProductInstanceType

    Private originTradeCountryField As TradeCountryType

    Private includedReferencedProductField() As ReferencedProductType

    Public Property ID() As IDType
        Get
            Return Me.idField
        End Get
        Set(ByVal value As IDType)
            Me.idField = value
        End Set
    End Property

    Public Property GlobalID() As IDType
        Get
            Return Me.globalIDField
        End Get
        Set(ByVal value As IDType)
            Me.globalIDField = value
        End Set
    End Property

    Public Property SellerAssignedID() As IDType
        Get
            Return Me.sellerAssignedIDField
        End Get
        Set(ByVal value As IDType)
            Me.sellerAssignedIDField = value
        End Set
    End Property

    Public Property BuyerAssignedID() As IDType
        Get
            Return Me.buyerAssignedIDField
        End Get
        Set(ByVal value As IDType)
            Me.buyerAssignedIDField = value
        End Set
    End Property

    Public Property Name() As TextType
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As TextType)
            Me.nameField = value
        End Set
    End Property

    Public Property Description() As TextType
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As TextType)
            Me.descriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' With two characteristics in this array, serialization writes two consecutive
    ''' ApplicableProductCharacteristic elements directly under the product element, with no
    ''' wrapper. A Nothing array writes none.
    ''' </summary>
    <XmlElement("ApplicableProductCharacteristic")>
    Public Property ApplicableProductCharacteristic() As ProductCharacteristicType()
        Get
            Return Me.applicableProductCharacteristicField
        End Get
        Set(ByVal value As ProductCharacteristicType())
            Me.applicableProductCharacteristicField = value
        End Set
    End Property

    <XmlElement("DesignatedProductClassification")>
    Public Property DesignatedProductClassification() As ProductClassificationType()
        Get
            Return Me.designatedProductClassificationField
        End Get
        Set(ByVal value As ProductClassificationType())
            Me.designatedProductClassificationField = value
        End Set
    End Property

    <XmlElement("IndividualTradeProductInstance")>
    Public Property IndividualTradeProductInstance() As TradeProductInstanceType()
        Get
            Return Me.individualTradeProductInstanceField
        End Get
        Set(ByVal value As TradeProductInstanceType())
            Me.individualTradeProductInstanceField = value
        End Set
    End Property

    Public Property OriginTradeCountry() As TradeCountryType
        Get
            Return Me.originTradeCountryField
        End Get
        Set(ByVal value As TradeCountryType)
            Me.originTradeCountryField = value
        End Set
    End Property

    <XmlElement("IncludedReferencedProduct")>
    Public Property IncludedReferencedProduct() As ReferencedProductType()
        Get
            Return Me.includedReferencedProductField
        End Get
        Set(ByVal value As ReferencedProductType())
            Me.includedReferencedProductField = value
        End Set
    End Property

End Class


''' <summary>
''' Holds a status code as the element's text content rather than as a child element. The class has
''' no child elements, so the QualifiedDataType namespace only marks the schema type.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
Public Class LineStatusCodeType

    Private valueField As String

    ''' <summary>
    ''' DataType token declares the text as xs:token to the serializer and to any exported schema.
    ''' This property stores the string as given.
    ''' </summary>
    <XmlText(DataType:="token")>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property

End Class


''' <summary>
''' Identifies a document line and can link it to a parent line through ParentLineID. Nothing here
''' checks that the parent ID matches another line's LineID, or that these links form no cycle.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class DocumentLineDocumentType

    Private lineIDField As IDType

    Private parentLineIDField As IDType

    Private lineStatusCodeField As LineStatusCodeType

    Private lineStatusReasonCodeField As CodeType

    Private includedNoteField() As NoteType

    Public Property LineID() As IDType
        Get
            Return Me.lineIDField
        End Get
        Set(ByVal value As IDType)
            Me.lineIDField = value
        End Set
    End Property

    Public Property ParentLineID() As IDType
        Get
            Return Me.parentLineIDField
        End Get
        Set(ByVal value As IDType)
            Me.parentLineIDField = value
        End Set
    End Property

    Public Property LineStatusCode() As LineStatusCodeType
        Get
            Return Me.lineStatusCodeField
        End Get
        Set(ByVal value As LineStatusCodeType)
            Me.lineStatusCodeField = value
        End Set
    End Property

    Public Property LineStatusReasonCode() As CodeType
        Get
            Return Me.lineStatusReasonCodeField
        End Get
        Set(ByVal value As CodeType)
            Me.lineStatusReasonCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Each note becomes its own IncludedNote element, in array order. For example, a two-item
    ''' array yields two sibling IncludedNote elements after LineStatusReasonCode, because
    ''' declaration order sets element order.
    ''' </summary>
    <XmlElement("IncludedNote")>
    Public Property IncludedNote() As NoteType()
        Get
            Return Me.includedNoteField
        End Get
        Set(ByVal value As NoteType())
            Me.includedNoteField = value
        End Set
    End Property

End Class


''' <summary>
''' A free-text note with an optional content code and an optional subject code. Content is
''' serialized between ContentCode and SubjectCode, which is their declaration order.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class NoteType

    Private contentCodeField As CodeType

    Private contentField As TextType

    Private subjectCodeField As CodeType

    Public Property ContentCode() As CodeType
        Get
            Return Me.contentCodeField
        End Get
        Set(ByVal value As CodeType)
            Me.contentCodeField = value
        End Set
    End Property

    Public Property Content() As TextType
        Get
            Return Me.contentField
        End Get
        Set(ByVal value As TextType)
            Me.contentField = value
        End Set
    End Property

    Public Property SubjectCode() As CodeType
        Get
            Return Me.subjectCodeField
        End Get
        Set(ByVal value As CodeType)
            Me.subjectCodeField = value
        End Set
    End Property

End Class

End Namespace
