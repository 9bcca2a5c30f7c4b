' Describes a point by altitude, latitude and longitude measures plus an identifier of the
' coordinate system, as a plain XML-serializable container. The three measures and the system ID
' are stored as given. Nothing checks ranges or units, or that latitude and longitude are set
' together, so any combination, including all Nothing, serializes as it stands.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti"& _ 
        "ty:100")>  _
    Partial Public Class GeographicalCoordinateType
        
        Private altitudeMeasureField As MeasureType
        
        Private latitudeMeasureField As MeasureType
        
        Private longitudeMeasureField As MeasureType
        
        Private systemIDField As IDType
        
        Public Property AltitudeMeasure() As MeasureType
            Get
                Return Me.altitudeMeasureField
            End Get
            Set
                Me.altitudeMeasureField = value
            End Set
        End Property
        
        Public Property LatitudeMeasure() As MeasureType
            Get
                Return Me.latitudeMeasureField
            End Get
            Set
                Me.latitudeMeasureField = value
            End Set
        End Property
        
        Public Property LongitudeMeasure() As MeasureType
            Get
                Return Me.longitudeMeasureField
            End Get
            Set
                Me.longitudeMeasureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SystemID says how the three measures are to be read, but it is stored apart from them.
        ''' Nothing here converts the measures when the system changes, so both must be updated
        ''' together.
        ''' </summary>
        Public Property SystemID() As IDType
            Get
                Return Me.systemIDField
            End Get
            Set
                Me.systemIDField = value
            End Set
        End Property
    End Class
    
End Namespace
