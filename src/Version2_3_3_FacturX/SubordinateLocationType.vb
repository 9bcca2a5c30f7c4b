' Describes a location nested inside a logistics location, with an ID, a single name, a function
' code and a physical coordinate, as an XML-serializable holder. Unlike the parent location type,
' it allows only one name and has no description, country or address. It also has no member for a
' further nested location.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti"& _ 
        "ty:100")>  _
    Partial Public Class SubordinateLocationType
        
        Private idField As IDType
        
        ''' <summary>
        ''' Name is a single TextType, unlike the parent's Name array, so code copying names from a
        ''' LogisticsLocationType must pick one entry.
        ''' </summary>
        Private nameField As TextType
        
        ''' <summary>
        ''' Shares LocationFunctionCodeType with the parent, including the rule that the agency
        ''' attribute is written only when listAgencyIDSpecified is True.
        ''' </summary>
        Private typeCodeField As LocationFunctionCodeType
        
        Private physicalGeographicalCoordinateField As GeographicalCoordinateType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TypeCode() As LocationFunctionCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        Public Property PhysicalGeographicalCoordinate() As GeographicalCoordinateType
            Get
                Return Me.physicalGeographicalCoordinateField
            End Get
            Set
                Me.physicalGeographicalCoordinateField = value
            End Set
        End Property
    End Class
    
End Namespace
