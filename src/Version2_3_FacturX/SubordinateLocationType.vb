Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    ''' <summary>
    ''' A single nested location under LogisticsLocationType. It has no further SubordinateLocation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SubordinateLocationType

        ''' <summary>
        ''' Backing field for ID; this field and the three below start as Nothing and change only
        ''' through their property setters, which store each value as given without any check.
        ''' </summary>
        Private idField As IDType

        Private nameField As TextType

        Private typeCodeField As LocationFunctionCodeType

        Private physicalGeographicalCoordinateField As GeographicalCoordinateType

        ''' <summary>
        ''' The getter and setter read and write idField directly, so XmlSerializer, which needs a
        ''' public get and set to serialize a member, reads and fills this element through them.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' A single Name element here, while LogisticsLocationType allows several.
        ''' </summary>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                ' Setting Nothing means XmlSerializer writes no Name element for this location,
                ' since it leaves out null members that are not marked nullable.
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Shares LocationFunctionCodeType, so the same Specified rule governs its agency
        ''' attribute.
        ''' </summary>
        Public Property TypeCode() As LocationFunctionCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As LocationFunctionCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        Public Property PhysicalGeographicalCoordinate() As GeographicalCoordinateType
            Get
                Return Me.physicalGeographicalCoordinateField
            End Get
            Set(value As GeographicalCoordinateType)
                ' Stored as given, so a Nothing here leaves the coordinate out of the written XML.
                Me.physicalGeographicalCoordinateField = value
            End Set
        End Property

    End Class

End Namespace
