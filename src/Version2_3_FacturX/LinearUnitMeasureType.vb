' Represents a length as a Decimal written as element text, with an optional unitCode attribute.
' The unit is emitted only when unitCodeSpecified is True, so setting unitCode alone yields a bare
' number. XmlSerializer sets the flag when it reads the attribute from input.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class LinearUnitMeasureType
        
        Private unitCodeField As MeasurementUnitCommonCodeLinearContentType
        
        ''' <summary>
        ''' False by default, so a new measure has no unit on output until this is set.
        ''' </summary>
        Private unitCodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal defaults to 0, and as a value type it is always written, so an unset measure
        ''' serializes as 0 rather than being omitted.
        ''' </summary>
        Private valueField As Decimal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property unitCode() As MeasurementUnitCommonCodeLinearContentType
            Get
                Return Me.unitCodeField
            End Get
            Set
                Me.unitCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitCodeSpecified() As Boolean
            Get
                Return Me.unitCodeFieldSpecified
            End Get
            Set
                ' Set this together with unitCode; leaving it False drops the unit even though
                ' unitCode holds a value.
                Me.unitCodeFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
