' Holds registered tax data for XmlSerializer in the reusable aggregate namespace, whose URI is
' split over two string literals that must join without spaces. Each single code and the customs
' duty indicator map to one child element named after the property. ExemptionReason, Jurisdiction
' and Description are arrays, written as repeated sibling elements with no wrapper. Properties
' left Nothing are not written, and Partial lets another declaration add members to the same
' class.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti"& _ 
        "ty:100")>  _
    Partial Public Class RegisteredTaxType
        
        ''' <summary>
        ''' No field has an initializer and there is no constructor, so a new instance holds Nothing
        ''' throughout and serializes as an empty element.
        ''' </summary>
        Private typeCodeField As CodeType
        
        Private exemptionReasonCodeField As CodeType
        
        ''' <summary>
        ''' Setters store the caller's array itself, not a copy, so changing its items later changes
        ''' what gets serialized. For example, three ExemptionReason items become three
        ''' ExemptionReason elements.
        ''' </summary>
        Private exemptionReasonField() As TextType
        
        Private currencyCodeField As CodeType
        
        Private jurisdictionField() As TextType
        
        Private descriptionField() As TextType
        
        Private customsDutyIndicatorField As IndicatorType
        
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        Public Property ExemptionReasonCode() As CodeType
            Get
                Return Me.exemptionReasonCodeField
            End Get
            Set
                Me.exemptionReasonCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ExemptionReason")>  _
        Public Property ExemptionReason() As TextType()
            Get
                Return Me.exemptionReasonField
            End Get
            Set
                Me.exemptionReasonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CurrencyCode uses the general CodeType, so this class applies no list of allowed
        ''' currencies.
        ''' </summary>
        Public Property CurrencyCode() As CodeType
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Jurisdiction")>  _
        Public Property Jurisdiction() As TextType()
            Get
                Return Me.jurisdictionField
            End Get
            Set
                Me.jurisdictionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Description")>  _
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property CustomsDutyIndicator() As IndicatorType
            Get
                Return Me.customsDutyIndicatorField
            End Get
            Set
                Me.customsDutyIndicatorField = value
            End Set
        End Property
    End Class
    
End Namespace
