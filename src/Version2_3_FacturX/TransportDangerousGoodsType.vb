' Describes dangerous goods carried by a consignment item for XmlSerializer, one instance per
' ApplicableTransportDangerousGoods element. Codes, IDs and the proper shipping name are single
' optional child elements. RegulationName and TechnicalName are arrays written as repeated
' siblings without a wrapper. No field is initialized or checked, so every member starts as
' Nothing and is left out of the XML until set.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class TransportDangerousGoodsType
        
        ''' <summary>
        ''' Uses the general CodeType, unlike RegulationCode and PackagingDangerLevelCode, which
        ''' have their own code types.
        ''' </summary>
        Private uNDGIdentificationCodeField As CodeType
        
        Private regulationCodeField As DangerousGoodsRegulationCodeType
        
        ''' <summary>
        ''' Two RegulationName texts produce two adjacent RegulationName elements, and the stored
        ''' array is the caller's own instance.
        ''' </summary>
        Private regulationNameField() As TextType
        
        ''' <summary>
        ''' TechnicalName may repeat, while ProperShippingName below holds a single TextType.
        ''' </summary>
        Private technicalNameField() As TextType
        
        ''' <summary>
        ''' The property name EMSID is also the element name, since no XmlElement attribute renames
        ''' it.
        ''' </summary>
        Private eMSIDField As IDType
        
        ''' <summary>
        ''' The packaging danger level has its own code type and is written between EMSID and
        ''' HazardClassificationID.
        ''' </summary>
        Private packagingDangerLevelCodeField As DangerousGoodsPackagingLevelCodeType
        
        ''' <summary>
        ''' Primary and additional hazard classification are two single IDType elements. A third
        ''' classification cannot be stored here because neither field is an array.
        ''' </summary>
        Private hazardClassificationIDField As IDType
        
        Private additionalHazardClassificationIDField As IDType
        
        ''' <summary>
        ''' Declared last, so ProperShippingName is written after every other member of this type.
        ''' </summary>
        Private properShippingNameField As TextType
        
        '''<remarks/>
        Public Property UNDGIdentificationCode() As CodeType
            Get
                Return Me.uNDGIdentificationCodeField
            End Get
            Set
                Me.uNDGIdentificationCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RegulationCode() As DangerousGoodsRegulationCodeType
            Get
                Return Me.regulationCodeField
            End Get
            Set
                Me.regulationCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegulationName")>  _
        Public Property RegulationName() As TextType()
            Get
                Return Me.regulationNameField
            End Get
            Set
                Me.regulationNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TechnicalName")>  _
        Public Property TechnicalName() As TextType()
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EMSID() As IDType
            Get
                Return Me.eMSIDField
            End Get
            Set
                Me.eMSIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingDangerLevelCode() As DangerousGoodsPackagingLevelCodeType
            Get
                Return Me.packagingDangerLevelCodeField
            End Get
            Set
                Me.packagingDangerLevelCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardClassificationID() As IDType
            Get
                Return Me.hazardClassificationIDField
            End Get
            Set
                Me.hazardClassificationIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdditionalHazardClassificationID() As IDType
            Get
                Return Me.additionalHazardClassificationIDField
            End Get
            Set
                Me.additionalHazardClassificationIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProperShippingName() As TextType
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = Value
            End Set
        End Property
    End Class
    
End Namespace
