' Describes one marking on a package for XML serialization. Six of its seven members are arrays
' tagged with XmlElementAttribute, so each entry becomes a repeated sibling element, and Nothing
' or an empty array writes none. Only ContentDateTime is a single element. Type codes use
' PackagingMarkingCodeType and capture methods use AutomaticDataCaptureMethodCodeType. Both keep
' their listAgencyID attribute out of the output until its Specified flag is set.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class PackagingMarkingType

    Private typeCodeField() As PackagingMarkingCodeType

    Private contentField() As TextType

    Private contentDateTimeField As DateTimeType

    Private contentAmountField() As AmountType

    ''' <summary>
    ''' BarcodeTypeCode and ContentCode are both plain CodeType arrays, so only their
    ''' XmlElementAttribute names tell them apart in the XML.
    ''' </summary>
    Private barcodeTypeCodeField() As CodeType

    Private contentCodeField() As CodeType

    ''' <summary>
    ''' The element name comes from the XmlElementAttribute string on its property, so renaming the
    ''' property alone would leave the XML name AutomaticDataCaptureMethodTypeCode unchanged.
    ''' </summary>
    Private automaticDataCaptureMethodTypeCodeField() As AutomaticDataCaptureMethodCodeType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
    Public Property TypeCode() As PackagingMarkingCodeType()
        Get
            Return Me.typeCodeField
        End Get
        Set(value As PackagingMarkingCodeType())
            ' Stores the array reference as given. Entries shared with another marking are written
            ' under each marking that holds them.
            Me.typeCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Content")>
    Public Property Content() As TextType()
        Get
            Return Me.contentField
        End Get
        Set(value As TextType())
            Me.contentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ContentDateTime() As DateTimeType
        Get
            Return Me.contentDateTimeField
        End Get
        Set(value As DateTimeType)
            Me.contentDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ContentAmount")>
    Public Property ContentAmount() As AmountType()
        Get
            Return Me.contentAmountField
        End Get
        Set(value As AmountType())
            Me.contentAmountField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BarcodeTypeCode")>
    Public Property BarcodeTypeCode() As CodeType()
        Get
            Return Me.barcodeTypeCodeField
        End Get
        Set(value As CodeType())
            Me.barcodeTypeCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ContentCode")>
    Public Property ContentCode() As CodeType()
        Get
            Return Me.contentCodeField
        End Get
        Set(value As CodeType())
            Me.contentCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AutomaticDataCaptureMethodTypeCode")>
    Public Property AutomaticDataCaptureMethodTypeCode() As AutomaticDataCaptureMethodCodeType()
        Get
            Return Me.automaticDataCaptureMethodTypeCodeField
        End Get
        Set(value As AutomaticDataCaptureMethodCodeType())
            Me.automaticDataCaptureMethodTypeCodeField = value
        End Set
    End Property
End Class

End Namespace
