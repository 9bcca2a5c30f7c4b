' Groups a point's altitude, latitude and longitude, each as a MeasureType element, followed by a
' SystemID element. The class stores whatever references it is given, with no unit, range or
' consistency check. Any member left as Nothing is omitted. LogisticsLocationType uses it for
' PhysicalGeographicalCoordinate.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class GeographicalCoordinateType

        Private altitudeMeasureField As MeasureType

        Private latitudeMeasureField As MeasureType

        Private longitudeMeasureField As MeasureType

        Private systemIDField As IDType

        ''' <summary>
        ''' The three measures are independent. Setting latitude without longitude is accepted here
        ''' and produces an element with only that child.
        ''' </summary>
        Public Property AltitudeMeasure() As MeasureType
            Get
                Return Me.altitudeMeasureField
            End Get
            Set(value As MeasureType)
                Me.altitudeMeasureField = value
            End Set
        End Property

        Public Property LatitudeMeasure() As MeasureType
            Get
                Return Me.latitudeMeasureField
            End Get
            Set(value As MeasureType)
                Me.latitudeMeasureField = value
            End Set
        End Property

        Public Property LongitudeMeasure() As MeasureType
            Get
                Return Me.longitudeMeasureField
            End Get
            Set(value As MeasureType)
                Me.longitudeMeasureField = value
            End Set
        End Property

        ''' <summary>
        ''' SystemID is written after the measures because of its place in the property order.
        ''' </summary>
        Public Property SystemID() As IDType
            Get
                Return Me.systemIDField
            End Get
            Set(value As IDType)
                Me.systemIDField = value
            End Set
        End Property

    End Class

End Namespace
