' Describes transport cargo for XmlSerializer in the reusable aggregate namespace, written inside
' a consignment item's NatureIdentificationTransportCargo element. The type, operational and
' statistical codes each map to one optional child element with its own code type. Identification
' is an array written as repeated elements. Fields start as Nothing and unset ones are omitted.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class TransportCargoType
        
        Private typeCodeField As CargoCategoryCodeType
        
        ''' <summary>
        ''' Holds any number of Identification texts; two items become two Identification elements.
        ''' The setter keeps the array reference it is given rather than a copy.
        ''' </summary>
        Private identificationField() As TextType
        
        Private operationalCategoryCodeField As CargoOperationalCategoryCodeType
        
        ''' <summary>
        ''' Written after OperationalCategoryCode, following declaration order, and omitted when
        ''' Nothing.
        ''' </summary>
        Private statisticalClassificationCodeField As CargoCommodityCategoryCodeType
        
        '''<remarks/>
        Public Property TypeCode() As CargoCategoryCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Identification")>  _
        Public Property Identification() As TextType()
            Get
                Return Me.identificationField
            End Get
            Set
                Me.identificationField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OperationalCategoryCode() As CargoOperationalCategoryCodeType
            Get
                Return Me.operationalCategoryCodeField
            End Get
            Set
                Me.operationalCategoryCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StatisticalClassificationCode() As CargoCommodityCategoryCodeType
            Get
                Return Me.statisticalClassificationCodeField
            End Get
            Set
                Me.statisticalClassificationCodeField = Value
            End Set
        End Property
    End Class
    
End Namespace
