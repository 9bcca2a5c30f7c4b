' Holds a volume quantity for XML serialization. The decimal amount is written as the element's
' text, and the unit code is written as its unitCode attribute. XmlSerializer writes the unit code
' only while unitCodeSpecified is True.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class VolumeUnitMeasureType
        
        ''' <summary>
        ''' Keeps its type's default until assigned, and that default alone does not reach the XML.
        ''' </summary>
        Private unitCodeField As MeasurementUnitCommonCodeVolumeContentType
        
        ''' <summary>
        ''' Set it True after assigning unitCode, or the attribute is left out. XmlSerializer sets
        ''' it True on reading an element that carries the attribute.
        ''' </summary>
        Private unitCodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at 0, and 0 is still written as text: the amount has no Specified switch.
        ''' </summary>
        Private valueField As Decimal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property unitCode() As MeasurementUnitCommonCodeVolumeContentType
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
