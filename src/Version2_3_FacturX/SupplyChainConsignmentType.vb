Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class SupplyChainConsignmentType

        ''' <summary>
        ''' Consignment data. Single members left Nothing are omitted, and each array writes one
        ''' element per item with no wrapper. The output element order is the declaration order
        ''' below, so reordering properties changes the XML.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' Gross and net weight are arrays, and every item carries its own unitCode. One
        ''' consignment can state its weight in several units, and nothing checks those figures
        ''' against each other.
        ''' </summary>
        Private grossWeightMeasureField() As WeightUnitMeasureType

        ''' <summary>
        ''' Net weight entries are independent of the gross weight entries. The two arrays may
        ''' differ in length, and nothing pairs an entry in one with an entry in the other, so a
        ''' maintainer reading them must not assume index N of each describes the same thing.
        ''' </summary>
        Private netWeightMeasureField() As WeightUnitMeasureType

        ''' <summary>
        ''' Repeated GrossVolumeMeasure elements, written in array order.
        ''' </summary>
        Private grossVolumeMeasureField() As VolumeUnitMeasureType

        ''' <summary>
        ''' Unlike gross and net weight, only one chargeable weight fits here.
        ''' </summary>
        Private chargeableWeightMeasureField As WeightUnitMeasureType

        ''' <summary>
        ''' The premium is a single AmountType held apart from ApplicableTransportCargoInsurance.
        ''' Setting one neither fills in nor checks the other, and a Nothing premium simply omits
        ''' the InsurancePremiumAmount element.
        ''' </summary>
        Private insurancePremiumAmountField As AmountType

        ''' <summary>
        ''' One AssociatedInvoiceAmount element per item. Nothing sums them or compares them with
        ''' TotalChargeAmount.
        ''' </summary>
        Private associatedInvoiceAmountField() As AmountType

        ''' <summary>
        ''' The charge total is stored and written exactly as the caller sets it. No code here
        ''' derives it from the premium, the customs value or any item-level amount, so a change
        ''' elsewhere leaves it unchanged.
        ''' </summary>
        Private totalChargeAmountField As AmountType

        ''' <summary>
        ''' This consignment-level customs value is separate from the DeclaredValueForCustomsAmount
        ''' on each SupplyChainConsignmentItemType. Neither is computed from the other, so the two
        ''' can disagree without any error.
        ''' </summary>
        Private declaredValueForCustomsAmountField As AmountType

        ''' <summary>
        ''' PackageQuantity is written as given and is not derived from
        ''' IncludedSupplyChainConsignmentItem.
        ''' </summary>
        Private packageQuantityField As QuantityType

        ''' <summary>
        ''' Declared after PackageQuantity rather than beside GrossVolumeMeasure, so
        ''' NetVolumeMeasure elements are written at this point. Moving the property changes where
        ''' they appear.
        ''' </summary>
        Private netVolumeMeasureField() As VolumeUnitMeasureType

        ''' <summary>
        ''' Each of these seven parties is a single optional element. GroupingCentreTradeParty is
        ''' the only party here that can repeat.
        ''' </summary>
        Private consignorTradePartyField As TradePartyType

        ''' <summary>
        ''' The roles below all share TradePartyType, so only the element name tells them apart. The
        ''' serializer keeps no object references: one TradePartyType instance assigned to two roles
        ''' is written in full twice, once under each element name.
        ''' </summary>
        Private consigneeTradePartyField As TradePartyType

        Private carrierTradePartyField As TradePartyType

        Private freightForwarderTradePartyField As TradePartyType

        Private deliveryTradePartyField As TradePartyType

        Private customsImportAgentTradePartyField As TradePartyType

        Private customsExportAgentTradePartyField As TradePartyType

        ''' <summary>
        ''' One GroupingCentreTradeParty element per item.
        ''' </summary>
        Private groupingCentreTradePartyField() As TradePartyType

        ''' <summary>
        ''' Repeated TransitLogisticsLocation elements are written in array order, which keeps the
        ''' order the caller supplied.
        ''' </summary>
        Private transitLogisticsLocationField() As LogisticsLocationType

        ''' <summary>
        ''' One transport contract document only. Assigning a new one replaces the stored reference
        ''' rather than adding to it, and Nothing omits the element.
        ''' </summary>
        Private transportContractReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' AssociatedReferencedDocument can repeat, while TransportContractReferencedDocument above
        ''' holds only one.
        ''' </summary>
        Private associatedReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' One IncludedSupplyChainConsignmentItem element per item.
        ''' </summary>
        Private includedSupplyChainConsignmentItemField() As SupplyChainConsignmentItemType

        ''' <summary>
        ''' UtilizedLogisticsTransportEquipment and SpecifiedLogisticsTransportMovement each write
        ''' one element per array item.
        ''' </summary>
        Private utilizedLogisticsTransportEquipmentField() As LogisticsTransportEquipmentType

        ''' <summary>
        ''' Movement elements are written after every equipment element, whatever order the caller
        ''' set the two arrays in, because the output follows the field and property declaration
        ''' order.
        ''' </summary>
        Private specifiedLogisticsTransportMovementField() As LogisticsTransportMovementType

        ''' <summary>
        ''' Only one cargo insurance block fits per consignment.
        ''' </summary>
        Private applicableTransportCargoInsuranceField As TransportCargoInsuranceType

        ''' <summary>
        ''' The cross-border procedure and customs valuation arrays each write one element per item,
        ''' with no wrapper.
        ''' </summary>
        Private applicableCrossBorderRegulatoryProcedureField() As CrossBorderRegulatoryProcedureType

        ''' <summary>
        ''' Customs valuation entries are the last elements written for a consignment, after the
        ''' cross-border procedure entries.
        ''' </summary>
        Private applicableCrossBorderCustomsValuationField() As CrossBorderCustomsValuationType

        ''' <summary>
        ''' ID has no XmlElement attribute, so its element takes the property name. Being declared
        ''' first, it is written before any weight or volume element.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                ' Assigning Nothing drops the ID element from the next serialization. The class
                ' has no Specified flag for this or any other member, so Nothing is the only way
                ' to omit it.
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array property makes each entry a sibling GrossWeightMeasure
        ''' element. Without the attribute, XmlSerializer would write one wrapper element named
        ''' after the property and put the entries inside it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GrossWeightMeasure")>
        Public Property GrossWeightMeasure() As WeightUnitMeasureType()
            Get
                Return Me.grossWeightMeasureField
            End Get
            Set
                ' No copy is made, so two consignments given the same array share its entries, and
                ' editing an entry through one consignment changes what the other writes.
                Me.grossWeightMeasureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NetWeightMeasure")>
        Public Property NetWeightMeasure() As WeightUnitMeasureType()
            Get
                Return Me.netWeightMeasureField
            End Get
            Set
                Me.netWeightMeasureField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty array and Nothing both produce no GrossVolumeMeasure elements, so the output
        ''' cannot show which of the two was set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GrossVolumeMeasure")>
        Public Property GrossVolumeMeasure() As VolumeUnitMeasureType()
            Get
                Return Me.grossVolumeMeasureField
            End Get
            Set
                Me.grossVolumeMeasureField = value
            End Set
        End Property

        ''' <summary>
        ''' The chargeable weight is not compared with, or derived from, the gross or net weight
        ''' entries. Its unit can differ from theirs.
        ''' </summary>
        Public Property ChargeableWeightMeasure() As WeightUnitMeasureType
            Get
                Return Me.chargeableWeightMeasureField
            End Get
            Set
                Me.chargeableWeightMeasureField = value
            End Set
        End Property

        Public Property InsurancePremiumAmount() As AmountType
            Get
                Return Me.insurancePremiumAmountField
            End Get
            Set
                Me.insurancePremiumAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' When reading, XmlSerializer collects every AssociatedInvoiceAmount element into one
        ''' array in document order and assigns it through this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedInvoiceAmount")>
        Public Property AssociatedInvoiceAmount() As AmountType()
            Get
                Return Me.associatedInvoiceAmountField
            End Get
            Set
                Me.associatedInvoiceAmountField = value
            End Set
        End Property

        Public Property TotalChargeAmount() As AmountType
            Get
                Return Me.totalChargeAmountField
            End Get
            Set
                Me.totalChargeAmountField = value
            End Set
        End Property

        Public Property DeclaredValueForCustomsAmount() As AmountType
            Get
                Return Me.declaredValueForCustomsAmountField
            End Get
            Set
                Me.declaredValueForCustomsAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing quantity omits the element. No default quantity is supplied, and no range
        ''' check is made on whatever value is assigned.
        ''' </summary>
        Public Property PackageQuantity() As QuantityType
            Get
                Return Me.packageQuantityField
            End Get
            Set
                Me.packageQuantityField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands back the stored array itself. Because .NET arrays have a fixed length,
        ''' adding a volume means building a larger array and assigning it here; resizing the
        ''' returned array in place is not possible.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NetVolumeMeasure")>
        Public Property NetVolumeMeasure() As VolumeUnitMeasureType()
            Get
                Return Me.netVolumeMeasureField
            End Get
            Set
                Me.netVolumeMeasureField = value
            End Set
        End Property

        ''' <summary>
        ''' Each role takes a complete TradePartyType. Leaving a role Nothing omits its element, and
        ''' nothing in this class requires any party to be present, not even consignor or consignee.
        ''' </summary>
        Public Property ConsignorTradeParty() As TradePartyType
            Get
                Return Me.consignorTradePartyField
            End Get
            Set
                Me.consignorTradePartyField = value
            End Set
        End Property

        Public Property ConsigneeTradeParty() As TradePartyType
            Get
                Return Me.consigneeTradePartyField
            End Get
            Set
                Me.consigneeTradePartyField = value
            End Set
        End Property

        Public Property CarrierTradeParty() As TradePartyType
            Get
                Return Me.carrierTradePartyField
            End Get
            Set
                Me.carrierTradePartyField = value
            End Set
        End Property

        Public Property FreightForwarderTradeParty() As TradePartyType
            Get
                Return Me.freightForwarderTradePartyField
            End Get
            Set
                Me.freightForwarderTradePartyField = value
            End Set
        End Property

        Public Property DeliveryTradeParty() As TradePartyType
            Get
                Return Me.deliveryTradePartyField
            End Get
            Set
                Me.deliveryTradePartyField = value
            End Set
        End Property

        Public Property CustomsImportAgentTradeParty() As TradePartyType
            Get
                Return Me.customsImportAgentTradePartyField
            End Get
            Set
                Me.customsImportAgentTradePartyField = value
            End Set
        End Property

        Public Property CustomsExportAgentTradeParty() As TradePartyType
            Get
                Return Me.customsExportAgentTradePartyField
            End Get
            Set
                Me.customsExportAgentTradePartyField = value
            End Set
        End Property

        ''' <summary>
        ''' Duplicates are not removed: the same party placed twice in the array writes two
        ''' identical GroupingCentreTradeParty elements, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GroupingCentreTradeParty")>
        Public Property GroupingCentreTradeParty() As TradePartyType()
            Get
                Return Me.groupingCentreTradePartyField
            End Get
            Set
                Me.groupingCentreTradePartyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TransitLogisticsLocation")>
        Public Property TransitLogisticsLocation() As LogisticsLocationType()
            Get
                Return Me.transitLogisticsLocationField
            End Get
            Set
                Me.transitLogisticsLocationField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this to Nothing omits only the contract document. The
        ''' AssociatedReferencedDocument entries written right after it are unaffected.
        ''' </summary>
        Public Property TransportContractReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.transportContractReferencedDocumentField
            End Get
            Set
                Me.transportContractReferencedDocumentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AssociatedReferencedDocument")>
        Public Property AssociatedReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.associatedReferencedDocumentField
            End Get
            Set
                Me.associatedReferencedDocumentField = value
            End Set
        End Property

        ''' <summary>
        ''' Item weights and item invoice amounts are not rolled up into this consignment's
        ''' GrossWeightMeasure, NetWeightMeasure or AssociatedInvoiceAmount. Each level holds only
        ''' what the caller assigns to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainConsignmentItem")>
        Public Property IncludedSupplyChainConsignmentItem() As SupplyChainConsignmentItemType()
            Get
                Return Me.includedSupplyChainConsignmentItemField
            End Get
            Set
                Me.includedSupplyChainConsignmentItemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("UtilizedLogisticsTransportEquipment")>
        Public Property UtilizedLogisticsTransportEquipment() As LogisticsTransportEquipmentType()
            Get
                Return Me.utilizedLogisticsTransportEquipmentField
            End Get
            Set
                Me.utilizedLogisticsTransportEquipmentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsTransportMovement")>
        Public Property SpecifiedLogisticsTransportMovement() As LogisticsTransportMovementType()
            Get
                Return Me.specifiedLogisticsTransportMovementField
            End Get
            Set
                Me.specifiedLogisticsTransportMovementField = value
            End Set
        End Property

        ''' <summary>
        ''' Only one insurance object is held. Replacing it discards the previous reference, and it
        ''' is written after all SpecifiedLogisticsTransportMovement elements.
        ''' </summary>
        Public Property ApplicableTransportCargoInsurance() As TransportCargoInsuranceType
            Get
                Return Me.applicableTransportCargoInsuranceField
            End Get
            Set
                Me.applicableTransportCargoInsuranceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ApplicableCrossBorderRegulatoryProcedure")>
        Public Property ApplicableCrossBorderRegulatoryProcedure() As CrossBorderRegulatoryProcedureType()
            Get
                Return Me.applicableCrossBorderRegulatoryProcedureField
            End Get
            Set
                Me.applicableCrossBorderRegulatoryProcedureField = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other array setters, this one stores the array reference as given. Entries set
        ''' to Nothing inside it are passed to the serializer unchanged, with no filtering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableCrossBorderCustomsValuation")>
        Public Property ApplicableCrossBorderCustomsValuation() As CrossBorderCustomsValuationType()
            Get
                Return Me.applicableCrossBorderCustomsValuationField
            End Get
            Set
                Me.applicableCrossBorderCustomsValuationField = value
            End Set
        End Property

    End Class

End Namespace
