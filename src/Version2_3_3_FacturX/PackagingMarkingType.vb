' Describes one marking on a package as a group of child elements for XmlSerializer. Most members
' are arrays mapped with XmlElementAttribute. Each array entry becomes its own repeated element
' with the given name, and there is no wrapping element. ContentDateTime is the only single member
' and yields at most one element. A member that is Nothing or an empty array produces no element.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class PackagingMarkingType

        Private typeCodeField() As PackagingMarkingCodeType

        Private contentField() As TextType

        Private contentDateTimeField As DateTimeType

        Private contentAmountField() As AmountType

        Private barcodeTypeCodeField() As CodeType

        Private contentCodeField() As CodeType

        Private automaticDataCaptureMethodTypeCodeField() As AutomaticDataCaptureMethodCodeType

        ''' <summary>
        ''' Example: TypeCode set to two PackagingMarkingCodeType objects serializes as two
        ''' consecutive TypeCode elements. Each carries its own text and its own optional
        ''' listAgencyID attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As PackagingMarkingCodeType()
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Content")>
        Public Property Content() As TextType()
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Has no XmlElementAttribute, so the element name comes from the property name and at most
        ''' one ContentDateTime element is written.
        ''' </summary>
        Public Property ContentDateTime() As DateTimeType
            Get
                Return Me.contentDateTimeField
            End Get
            Set
                Me.contentDateTimeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ContentAmount")>
        Public Property ContentAmount() As AmountType()
            Get
                Return Me.contentAmountField
            End Get
            Set
                Me.contentAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("BarcodeTypeCode")>
        Public Property BarcodeTypeCode() As CodeType()
            Get
                Return Me.barcodeTypeCodeField
            End Get
            Set
                Me.barcodeTypeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ContentCode")>
        Public Property ContentCode() As CodeType()
            Get
                Return Me.contentCodeField
            End Get
            Set
                Me.contentCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is an AutomaticDataCaptureMethodCodeType with its own listAgencyID and
        ''' Specified flag. Setting the flag on one entry leaves the attribute off the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AutomaticDataCaptureMethodTypeCode")>
        Public Property AutomaticDataCaptureMethodTypeCode() As AutomaticDataCaptureMethodCodeType()
            Get
                Return Me.automaticDataCaptureMethodTypeCodeField
            End Get
            Set
                Me.automaticDataCaptureMethodTypeCodeField = Value
            End Set
        End Property
    End Class
End Namespace
