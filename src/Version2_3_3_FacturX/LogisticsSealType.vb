' Maps a seal as a complex type in the ReusableAggregateBusinessInformationEntity namespace;
' LogisticsTransportEquipmentType holds these in its AffixedLogisticsSeal array. Each property
' becomes a child element, emitted in declaration order, so reordering members changes the element
' sequence. Members left as Nothing are omitted. Code values reuse SealConditionCodeType and
' SealingPartyRoleCodeType, which carry their own agency attributes.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class LogisticsSealType
        
        ''' <summary>
        ''' Nothing here omits the ID element, and there is no constructor to supply a default.
        ''' </summary>
        Private idField As IDType
        
        Private maximumIDField As IDType
        
        Private typeCodeField As CodeType
        
        ''' <summary>
        ''' Bound through XmlElement, so each entry is a separate ConditionCode sibling element with
        ''' no wrapper element. Nothing or an empty array writes none, and reading collects every
        ''' occurrence into a new array.
        ''' </summary>
        Private conditionCodeField() As SealConditionCodeType
        
        ''' <summary>
        ''' Its listID attribute is preset and written by default, while listAgencyID appears only
        ''' when that wrapper's Specified flag is set.
        ''' </summary>
        Private sealingPartyRoleCodeField As SealingPartyRoleCodeType
        
        ''' <summary>
        ''' When set, the serializer writes a nested TradePartyType subtree recursively under
        ''' IssuingTradeParty.
        ''' </summary>
        Private issuingTradePartyField As TradePartyType
        
        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaximumID() As IDType
            Get
                Return Me.maximumIDField
            End Get
            Set
                Me.maximumIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ConditionCode")>  _
        Public Property ConditionCode() As SealConditionCodeType()
            Get
                Return Me.conditionCodeField
            End Get
            Set
                Me.conditionCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SealingPartyRoleCode() As SealingPartyRoleCodeType
            Get
                Return Me.sealingPartyRoleCodeField
            End Get
            Set
                Me.sealingPartyRoleCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IssuingTradeParty() As TradePartyType
            Get
                Return Me.issuingTradePartyField
            End Get
            Set
                Me.issuingTradePartyField = Value
            End Set
        End Property
    End Class
    
End Namespace
