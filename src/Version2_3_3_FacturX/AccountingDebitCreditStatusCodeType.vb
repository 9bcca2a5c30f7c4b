' Holds a debit/credit status code for XmlSerializer: the Value enum is written as the element's
' text, and the list metadata is written as attributes. listID and listVersionID start with fixed
' strings, so a new instance writes both attributes unless a caller sets them to Nothing.
' listAgencyID also has a default, but it reaches the XML only while listAgencyIDSpecified is
' True. XmlSerializer checks that flag on write and sets it when it reads the attribute. listURI
' starts as Nothing and is omitted until assigned. FinancialAdjustmentType holds this class as
' DirectionCode.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class AccountingDebitCreditStatusCodeType

        ''' <summary>
        ''' Initial value that is written as the listID attribute on every serialization until
        ''' replaced. There is no Specified flag for it, so assigning Nothing is the only way to
        ''' drop the attribute.
        ''' </summary>
        Private listIDField As String = "4405_Accounting Debit Credit"

        ''' <summary>
        ''' Enum default. An enum is a value type, so XmlSerializer cannot tell an unset value from
        ''' a set one, and the flag below alone decides whether the attribute is written.
        ''' </summary>
        Private listAgencyIDField As AccountingDebitCreditStatusCodeListAgencyIDContentType = AccountingDebitCreditStatusCodeListAgencyIDContentType.Item6

        ''' <summary>
        ''' False on a new instance, so the listAgencyID default stays out of the XML until a caller
        ''' sets this to True. After deserialization it is True only when the incoming element
        ''' carried the attribute.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private listVersionIDField As String = "D22A"

        ''' <summary>
        ''' Nothing by default, so no listURI attribute is written until a caller assigns one.
        ''' </summary>
        Private listURIField As String

        Private valueField As StatusDescriptionCodeAccountingDebitCreditContentType

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set
                Me.listIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AccountingDebitCreditStatusCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listVersionID() As String
            Get
                Return Me.listVersionIDField
            End Get
            Set
                Me.listVersionIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property listURI() As String
            Get
                Return Me.listURIField
            End Get
            Set
                Me.listURIField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as the element's text rather than as a child element. An unassigned field still
        ''' holds the enum's zero value, and that value is written.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As StatusDescriptionCodeAccountingDebitCreditContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
