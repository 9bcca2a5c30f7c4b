' Holds a weight quantity for XML serialization in the same shape as the volume type. The decimal
' text content carries the amount, and the unitCode attribute is drawn from the weight unit code
' type. The unit attribute is output only while unitCodeSpecified is True.
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class WeightUnitMeasureType

        Private unitCodeField As MeasurementUnitCommonCodeWeightContentType

        Private unitCodeFieldSpecified As Boolean

        Private valueField As Decimal

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property unitCode() As MeasurementUnitCommonCodeWeightContentType
            Get
                Return Me.unitCodeField
            End Get
            Set
                Me.unitCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML itself. XmlSerializer pairs it with unitCode by the Specified suffix
        ''' and skips the attribute while it is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property unitCodeSpecified() As Boolean
            Get
                Return Me.unitCodeFieldSpecified
            End Get
            Set
                Me.unitCodeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as element text in invariant XML number form, so 1234.5 appears as "1234.5"
        ''' whatever the culture.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
