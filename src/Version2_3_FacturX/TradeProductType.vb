Namespace Version2_3_FacturX

    ''' <summary>
    ''' Holds one product for XML exchange: XmlSerializer maps each public property to a child
    ''' element in the namespace given here, and reading a document fills the private fields back
    ''' through the setters. No constructor or logic runs, so every field starts as Nothing and
    ''' stays so unless set or read from XML. Single-valued properties become one optional element,
    ''' and array properties become runs of repeated sibling elements. Serializable also lets
    ''' formatter-based serializers copy the private fields directly. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeProductType

        ''' <summary>
        ''' A Nothing reference here means no ID element is written. Deserializing a document
        ''' without ID leaves it Nothing, so callers must test before dereferencing.
        ''' </summary>
        Private iDField As IDType

        ''' <summary>
        ''' The array field is stored as given. Both Nothing and a zero-length array produce no
        ''' GlobalID elements at all, so a round trip can turn an empty array into Nothing.
        ''' </summary>
        Private globalIDField() As IDType

        ''' <summary>
        ''' The seller, buyer, manufacturer, industry and model identifiers are independent single
        ''' slots. Nothing here checks that they differ or that any one of them is present.
        ''' </summary>
        Private sellerAssignedIDField As IDType

        Private buyerAssignedIDField As IDType

        Private manufacturerAssignedIDField As IDType

        Private industryAssignedIDField As IDType

        Private modelIDField As IDType

        ''' <summary>
        ''' The name, trade name and description arrays each allow several text entries. Each entry
        ''' is written as its own element in array order.
        ''' </summary>
        Private nameField() As TextType

        Private tradeNameField() As TextType

        Private descriptionField() As TextType

        ''' <summary>
        ''' Here BatchID is an array. TradeProductInstanceType below holds a single BatchID, so code
        ''' that copies between the two must pick or combine entries.
        ''' </summary>
        Private batchIDField() As IDType

        Private brandNameField() As TextType

        Private modelNameField() As TextType

        ''' <summary>
        ''' A single measure with no array, so at most one AreaDensityMeasure element is written.
        ''' </summary>
        Private areaDensityMeasureField As MeasureType

        Private useDescriptionField() As TextType

        ''' <summary>
        ''' Product group identifiers are repeatable, unlike the single ID fields above.
        ''' </summary>
        Private productGroupIDField() As IDType

        ''' <summary>
        ''' The end item type code is single while the end item names below are an array, so one
        ''' code can sit beside several names.
        ''' </summary>
        Private endItemTypeCodeField As CodeType

        Private endItemNameField() As TextType

        ''' <summary>
        ''' Colour codes and colour descriptions are separate arrays. Index i of one is not tied to
        ''' index i of the other, and their lengths may differ.
        ''' </summary>
        Private colourCodeField() As CodeType

        Private colourDescriptionField() As TextType

        ''' <summary>
        ''' Size codes and size descriptions follow the same unpaired pattern as the colour arrays
        ''' above.
        ''' </summary>
        Private sizeCodeField() As CodeType

        Private sizeDescriptionField() As TextType

        ''' <summary>
        ''' StatusCode and CustomerAssignedID are single optional slots with no relation enforced to
        ''' the other identifiers.
        ''' </summary>
        Private statusCodeField As CodeType

        Private customerAssignedIDField As IDType

        ''' <summary>
        ''' The items are ProductCharacteristicType objects, defined below. The same type also
        ''' appears nested inside DesignatedProductClassification, so characteristics can occur at
        ''' two depths of one product.
        ''' </summary>
        Private applicableProductCharacteristicField() As ProductCharacteristicType

        ''' <summary>
        ''' A material goods characteristic list, serialized as repeated elements like the other
        ''' arrays.
        ''' </summary>
        Private applicableMaterialGoodsCharacteristicField() As MaterialGoodsCharacteristicType

        ''' <summary>
        ''' Each ProductClassificationType can carry its own characteristic array, so a product may
        ''' describe features both directly and per classification.
        ''' </summary>
        Private designatedProductClassificationField() As ProductClassificationType

        ''' <summary>
        ''' Instances are TradeProductInstanceType objects, defined below, one element per array
        ''' entry.
        ''' </summary>
        Private individualTradeProductInstanceField() As TradeProductInstanceType

        ''' <summary>
        ''' Four fields share ReferencedDocumentType: certification evidence, inspection, MSDS and
        ''' additional references. They are told apart only by element name, so moving a document
        ''' between arrays changes its meaning in the output.
        ''' </summary>
        Private certificationEvidenceReferenceReferencedDocumentField() As ReferencedDocumentType

        Private inspectionReferenceReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' Several origin countries may be listed, and nothing checks them for duplicates.
        ''' </summary>
        Private originTradeCountryField() As TradeCountryType

        ''' <summary>
        ''' The plain, minimum and maximum dimensions are three independent references. Nothing
        ''' checks that minimum is at most maximum, or that the plain value lies between them.
        ''' </summary>
        Private linearSpatialDimensionField As SpatialDimensionType

        Private minimumLinearSpatialDimensionField As SpatialDimensionType

        Private maximumLinearSpatialDimensionField As SpatialDimensionType

        ''' <summary>
        ''' Manufacturer, legal rights owner and brand owner are three TradePartyType slots. If one
        ''' instance is assigned to several of them, XmlSerializer writes its content once per
        ''' property, and reading creates separate objects.
        ''' </summary>
        Private manufacturerTradePartyField As TradePartyType

        ''' <summary>
        ''' Presentation files are repeatable binary attachments.
        ''' </summary>
        Private presentationSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Private mSDSReferenceReferencedDocumentField() As ReferencedDocumentType

        Private additionalReferenceReferencedDocumentField() As ReferencedDocumentType

        Private legalRightsOwnerTradePartyField As TradePartyType

        Private brandOwnerTradePartyField As TradePartyType

        ''' <summary>
        ''' Included products form a repeatable list of ReferencedProductType. Nothing limits the
        ''' length of the list.
        ''' </summary>
        Private includedReferencedProductField() As ReferencedProductType

        ''' <summary>
        ''' Free-form notes, written as repeated InformationNote elements.
        ''' </summary>
        Private informationNoteField() As NoteType

        ''' <summary>
        ''' No XmlElement attribute is present, so the element name defaults to the property name,
        ''' ID. The getter hands back the stored reference, so changing the returned object changes
        ''' this product.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = Value
            End Set
        End Property

        ''' <summary>
        ''' The attribute makes XmlSerializer write each entry as a sibling element with no wrapper;
        ''' two IDs become two consecutive GlobalID elements. Without it, the array would be wrapped
        ''' in one GlobalID element holding items named after the item type. The getter returns the
        ''' live array and arrays have fixed length, so to add an entry build a larger array and
        ''' assign it back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>
        Public Property GlobalID() As IDType()
            Get
                Return Me.globalIDField
            End Get
            Set
                Me.globalIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' This getter and setter and those below do nothing but read or write their backing field.
        ''' None of them validates input, raises a change notification, or copies data.
        ''' </summary>
        Public Property SellerAssignedID() As IDType
            Get
                Return Me.sellerAssignedIDField
            End Get
            Set
                Me.sellerAssignedIDField = Value
            End Set
        End Property

        Public Property BuyerAssignedID() As IDType
            Get
                Return Me.buyerAssignedIDField
            End Get
            Set
                Me.buyerAssignedIDField = Value
            End Set
        End Property

        Public Property ManufacturerAssignedID() As IDType
            Get
                Return Me.manufacturerAssignedIDField
            End Get
            Set
                Me.manufacturerAssignedIDField = Value
            End Set
        End Property

        Public Property IndustryAssignedID() As IDType
            Get
                Return Me.industryAssignedIDField
            End Get
            Set
                Me.industryAssignedIDField = Value
            End Set
        End Property

        Public Property ModelID() As IDType
            Get
                Return Me.modelIDField
            End Get
            Set
                Me.modelIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Repeated Name elements are read back into one array in document order. A document with
        ''' no Name element leaves the property Nothing rather than empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TradeName")>
        Public Property TradeName() As TextType()
            Get
                Return Me.tradeNameField
            End Get
            Set
                Me.tradeNameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each BatchID entry becomes its own element. A Nothing entry inside a non-empty array is
        ''' skipped when writing unless the item type says otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BatchID")>
        Public Property BatchID() As IDType()
            Get
                Return Me.batchIDField
            End Get
            Set
                Me.batchIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("BrandName")>
        Public Property BrandName() As TextType()
            Get
                Return Me.brandNameField
            End Get
            Set
                Me.brandNameField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ModelName")>
        Public Property ModelName() As TextType()
            Get
                Return Me.modelNameField
            End Get
            Set
                Me.modelNameField = Value
            End Set
        End Property

        ''' <summary>
        ''' The element name defaults to AreaDensityMeasure. Assigning Nothing removes the element
        ''' from the next serialization.
        ''' </summary>
        Public Property AreaDensityMeasure() As MeasureType
            Get
                Return Me.areaDensityMeasureField
            End Get
            Set
                Me.areaDensityMeasureField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("UseDescription")>
        Public Property UseDescription() As TextType()
            Get
                Return Me.useDescriptionField
            End Get
            Set
                Me.useDescriptionField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ProductGroupID")>
        Public Property ProductGroupID() As IDType()
            Get
                Return Me.productGroupIDField
            End Get
            Set
                Me.productGroupIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Keeps the single type code. Replacing it does not touch EndItemName.
        ''' </summary>
        Public Property EndItemTypeCode() As CodeType
            Get
                Return Me.endItemTypeCodeField
            End Get
            Set
                Me.endItemTypeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("EndItemName")>
        Public Property EndItemName() As TextType()
            Get
                Return Me.endItemNameField
            End Get
            Set
                Me.endItemNameField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writing two codes and one description gives two ColourCode elements followed by one
        ''' ColourDescription element. Readers must not assume the two lists pair up by position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ColourCode")>
        Public Property ColourCode() As CodeType()
            Get
                Return Me.colourCodeField
            End Get
            Set
                Me.colourCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ColourDescription")>
        Public Property ColourDescription() As TextType()
            Get
                Return Me.colourDescriptionField
            End Get
            Set
                Me.colourDescriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' The size arrays have the same unpaired behavior as the colour arrays above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SizeCode")>
        Public Property SizeCode() As CodeType()
            Get
                Return Me.sizeCodeField
            End Get
            Set
                Me.sizeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SizeDescription")>
        Public Property SizeDescription() As TextType()
            Get
                Return Me.sizeDescriptionField
            End Get
            Set
                Me.sizeDescriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Optional single code. Nothing means the element is omitted.
        ''' </summary>
        Public Property StatusCode() As CodeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' CustomerAssignedID is its own identifier slot, separate from BuyerAssignedID, even
        ''' though both are IDType.
        ''' </summary>
        Public Property CustomerAssignedID() As IDType
            Get
                Return Me.customerAssignedIDField
            End Get
            Set
                Me.customerAssignedIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each ProductCharacteristicType in the array becomes one ApplicableProductCharacteristic
        ''' element holding that object's own children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableProductCharacteristic")>
        Public Property ApplicableProductCharacteristic() As ProductCharacteristicType()
            Get
                Return Me.applicableProductCharacteristicField
            End Get
            Set
                Me.applicableProductCharacteristicField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ApplicableMaterialGoodsCharacteristic")>
        Public Property ApplicableMaterialGoodsCharacteristic() As MaterialGoodsCharacteristicType()
            Get
                Return Me.applicableMaterialGoodsCharacteristicField
            End Get
            Set
                Me.applicableMaterialGoodsCharacteristicField = Value
            End Set
        End Property

        ''' <summary>
        ''' A product can carry several classifications, each serialized with its own system, class
        ''' and characteristic children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DesignatedProductClassification")>
        Public Property DesignatedProductClassification() As ProductClassificationType()
            Get
                Return Me.designatedProductClassificationField
            End Get
            Set
                Me.designatedProductClassificationField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each TradeProductInstanceType entry becomes one IndividualTradeProductInstance element.
        ''' An entry with every field Nothing still produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IndividualTradeProductInstance")>
        Public Property IndividualTradeProductInstance() As TradeProductInstanceType()
            Get
                Return Me.individualTradeProductInstanceField
            End Get
            Set
                Me.individualTradeProductInstanceField = Value
            End Set
        End Property

        ''' <summary>
        ''' Entries here and in the other ReferencedDocumentType arrays are indistinguishable by
        ''' type. Only the property they are stored in decides the element name written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CertificationEvidenceReferenceReferencedDocument")>
        Public Property CertificationEvidenceReferenceReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.certificationEvidenceReferenceReferencedDocumentField
            End Get
            Set
                Me.certificationEvidenceReferenceReferencedDocumentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("InspectionReferenceReferencedDocument")>
        Public Property InspectionReferenceReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.inspectionReferenceReferencedDocumentField
            End Get
            Set
                Me.inspectionReferenceReferencedDocumentField = Value
            End Set
        End Property

        ''' <summary>
        ''' The stored array reference is returned without copying, so sorting or editing it in
        ''' place changes this product.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OriginTradeCountry")>
        Public Property OriginTradeCountry() As TradeCountryType()
            Get
                Return Me.originTradeCountryField
            End Get
            Set
                Me.originTradeCountryField = Value
            End Set
        End Property

        ''' <summary>
        ''' A single dimension reference. It can be the same object as the minimum or maximum
        ''' dimension, and editing that shared object affects all of them.
        ''' </summary>
        Public Property LinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.linearSpatialDimensionField
            End Get
            Set
                Me.linearSpatialDimensionField = Value
            End Set
        End Property

        Public Property MinimumLinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.minimumLinearSpatialDimensionField
            End Get
            Set
                Me.minimumLinearSpatialDimensionField = Value
            End Set
        End Property

        Public Property MaximumLinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.maximumLinearSpatialDimensionField
            End Get
            Set
                Me.maximumLinearSpatialDimensionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Assigning a party replaces the reference only. The previous party object is not
        ''' modified.
        ''' </summary>
        Public Property ManufacturerTradeParty() As TradePartyType
            Get
                Return Me.manufacturerTradePartyField
            End Get
            Set
                Me.manufacturerTradePartyField = Value
            End Set
        End Property

        ''' <summary>
        ''' Binary file entries are written in array order, one PresentationSpecifiedBinaryFile
        ''' element each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PresentationSpecifiedBinaryFile")>
        Public Property PresentationSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.presentationSpecifiedBinaryFileField
            End Get
            Set
                Me.presentationSpecifiedBinaryFileField = Value
            End Set
        End Property

        ''' <summary>
        ''' MSDS references are kept apart from additional references only by property. Both hold
        ''' ReferencedDocumentType arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MSDSReferenceReferencedDocument")>
        Public Property MSDSReferenceReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.mSDSReferenceReferencedDocumentField
            End Get
            Set
                Me.mSDSReferenceReferencedDocumentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferenceReferencedDocument")>
        Public Property AdditionalReferenceReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferenceReferencedDocumentField
            End Get
            Set
                Me.additionalReferenceReferencedDocumentField = Value
            End Set
        End Property

        ''' <summary>
        ''' The legal rights owner and brand owner are separate optional parties, so each may be
        ''' Nothing independently of the manufacturer.
        ''' </summary>
        Public Property LegalRightsOwnerTradeParty() As TradePartyType
            Get
                Return Me.legalRightsOwnerTradePartyField
            End Get
            Set
                Me.legalRightsOwnerTradePartyField = Value
            End Set
        End Property

        Public Property BrandOwnerTradeParty() As TradePartyType
            Get
                Return Me.brandOwnerTradePartyField
            End Get
            Set
                Me.brandOwnerTradePartyField = Value
            End Set
        End Property

        ''' <summary>
        ''' The included products list has no parent link back to this product. The nesting exists
        ''' only through this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IncludedReferencedProduct")>
        Public Property IncludedReferencedProduct() As ReferencedProductType()
            Get
                Return Me.includedReferencedProductField
            End Get
            Set
                Me.includedReferencedProductField = Value
            End Set
        End Property

        ''' <summary>
        ''' Notes are the last property declared in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InformationNote")>
        Public Property InformationNote() As NoteType()
            Get
                Return Me.informationNoteField
            End Get
            Set
                Me.informationNoteField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one product characteristic: an identifier, a type code, a description and several
    ''' alternative value carriers. There are six of these: ValueMeasure, Value, ValueCode,
    ''' ValueDateTime, ValueIndicator and ValueSpecifiedBinaryFile. Nothing here limits a
    ''' characteristic to one carrier, so every non-Nothing carrier is written. Readers must decide
    ''' which carrier applies, for example by TypeCode or ContentTypeCode. The class is used both
    ''' directly on TradeProductType and inside ProductClassificationType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ProductCharacteristicType

        ''' <summary>
        ''' Optional identifier of the characteristic; Nothing means no ID element.
        ''' </summary>
        Private iDField As IDType

        Private typeCodeField As CodeType

        Private descriptionField() As TextType

        ''' <summary>
        ''' Measured values may repeat, for example one entry per unit. Each entry is its own
        ''' ValueMeasure element.
        ''' </summary>
        Private valueMeasureField() As MeasureType

        ''' <summary>
        ''' The measurement method code is stored separately from the measures. It is not attached
        ''' to any particular ValueMeasure entry.
        ''' </summary>
        Private measurementMethodCodeField As CodeType

        ''' <summary>
        ''' Text values as an array. This sits beside the coded, dated and indicator values rather
        ''' than replacing them.
        ''' </summary>
        Private valueField() As TextType

        Private valueCodeField As CodeType

        Private valueDateTimeField As DateTimeType

        Private valueIndicatorField As IndicatorType

        ''' <summary>
        ''' Content type code is a plain optional code. Nothing links it automatically to the binary
        ''' file entries below.
        ''' </summary>
        Private contentTypeCodeField As CodeType

        ''' <summary>
        ''' Binary values are repeatable, so one characteristic can carry several files.
        ''' </summary>
        Private valueSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = Value
            End Set
        End Property

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ValueMeasure")>
        Public Property ValueMeasure() As MeasureType()
            Get
                Return Me.valueMeasureField
            End Get
            Set
                Me.valueMeasureField = Value
            End Set
        End Property

        Public Property MeasurementMethodCode() As CodeType
            Get
                Return Me.measurementMethodCodeField
            End Get
            Set
                Me.measurementMethodCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Inside this setter the bare word Value is the setter's implicit parameter, not the
        ''' property of the same name. Writing Me.Value here instead would call the property again
        ''' and recurse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Value")>
        Public Property Value() As TextType()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' A single coded value, unlike the text value array above.
        ''' </summary>
        Public Property ValueCode() As CodeType
            Get
                Return Me.valueCodeField
            End Get
            Set
                Me.valueCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' One optional date-time value. Its format is governed by DateTimeType, not by this class.
        ''' </summary>
        Public Property ValueDateTime() As DateTimeType
            Get
                Return Me.valueDateTimeField
            End Get
            Set
                Me.valueDateTimeField = Value
            End Set
        End Property

        ''' <summary>
        ''' One optional indicator value, held as an IndicatorType reference rather than a Boolean,
        ''' so Nothing means absent.
        ''' </summary>
        Public Property ValueIndicator() As IndicatorType
            Get
                Return Me.valueIndicatorField
            End Get
            Set
                Me.valueIndicatorField = Value
            End Set
        End Property

        Public Property ContentTypeCode() As CodeType
            Get
                Return Me.contentTypeCodeField
            End Get
            Set
                Me.contentTypeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ValueSpecifiedBinaryFile")>
        Public Property ValueSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.valueSpecifiedBinaryFileField
            End Get
            Set
                Me.valueSpecifiedBinaryFileField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes a classification of a product: which classification system (identifier and names),
    ''' the class and subclass codes, class names, and characteristics that belong to that class. It
    ''' reuses ProductCharacteristicType, so the same characteristic shape appears both here and
    ''' directly on a product. Like the classes around it, it only stores references for
    ''' XmlSerializer to read and write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ProductClassificationType

        ''' <summary>
        ''' A single system identifier with repeatable system names. Names and the identifier are
        ''' not checked against each other.
        ''' </summary>
        Private systemIDField As IDType

        Private systemNameField() As TextType

        ''' <summary>
        ''' The class code and subclass code are independent optional codes. Nothing requires a
        ''' subclass code to be absent when the class code is.
        ''' </summary>
        Private classCodeField As CodeType

        ''' <summary>
        ''' Class names may repeat. Each entry is its own ClassName element.
        ''' </summary>
        Private classNameField() As TextType

        Private subClassCodeField As CodeType

        ''' <summary>
        ''' Characteristics that belong to the class, stored as ProductCharacteristicType objects
        ''' and written as repeated ClassProductCharacteristic elements.
        ''' </summary>
        Private classProductCharacteristicField() As ProductCharacteristicType

        Public Property SystemID() As IDType
            Get
                Return Me.systemIDField
            End Get
            Set
                Me.systemIDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SystemName")>
        Public Property SystemName() As TextType()
            Get
                Return Me.systemNameField
            End Get
            Set
                Me.systemNameField = Value
            End Set
        End Property

        Public Property ClassCode() As CodeType
            Get
                Return Me.classCodeField
            End Get
            Set
                Me.classCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ClassName")>
        Public Property ClassName() As TextType()
            Get
                Return Me.classNameField
            End Get
            Set
                Me.classNameField = Value
            End Set
        End Property

        Public Property SubClassCode() As CodeType
            Get
                Return Me.subClassCodeField
            End Get
            Set
                Me.subClassCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ClassProductCharacteristic")>
        Public Property ClassProductCharacteristic() As ProductCharacteristicType()
            Get
                Return Me.classProductCharacteristicField
            End Get
            Set
                Me.classProductCharacteristicField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one physical instance of a product: serial, batch and kanban identifiers, and
    ''' three dates for best-before, expiry and sell-by. It also holds one production supply chain
    ''' event. Every member holds a single optional reference and there are no arrays, so each
    ''' appears at most once in the XML. Nothing orders the three dates relative to each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeProductInstanceType

        ''' <summary>
        ''' The global serial, supplier-assigned serial and plain serial identifiers are separate
        ''' slots. None is derived from another.
        ''' </summary>
        Private globalSerialIDField As IDType

        ''' <summary>
        ''' A single batch identifier per instance, unlike the BatchID array on TradeProductType.
        ''' </summary>
        Private batchIDField As IDType

        Private kanbanIDField As IDType

        Private supplierAssignedSerialIDField As IDType

        ''' <summary>
        ''' The best-before, expiry and sell-by dates are independent. Setting one does not fill or
        ''' check the others.
        ''' </summary>
        Private bestBeforeDateTimeField As DateTimeType

        Private expiryDateTimeField As DateTimeType

        Private sellByDateTimeField As DateTimeType

        Private serialIDField As IDType

        ''' <summary>
        ''' Optional registration identifier. Nothing means the element is omitted.
        ''' </summary>
        Private registrationIDField As IDType

        ''' <summary>
        ''' Holds at most one production event for this instance. The event object's own content is
        ''' serialized as its children.
        ''' </summary>
        Private productionSupplyChainEventField As SupplyChainEventType

        Public Property GlobalSerialID() As IDType
            Get
                Return Me.globalSerialIDField
            End Get
            Set
                Me.globalSerialIDField = Value
            End Set
        End Property

        Public Property BatchID() As IDType
            Get
                Return Me.batchIDField
            End Get
            Set
                Me.batchIDField = Value
            End Set
        End Property

        Public Property KanbanID() As IDType
            Get
                Return Me.kanbanIDField
            End Get
            Set
                Me.kanbanIDField = Value
            End Set
        End Property

        Public Property SupplierAssignedSerialID() As IDType
            Get
                Return Me.supplierAssignedSerialIDField
            End Get
            Set
                Me.supplierAssignedSerialIDField = Value
            End Set
        End Property

        Public Property BestBeforeDateTime() As DateTimeType
            Get
                Return Me.bestBeforeDateTimeField
            End Get
            Set
                Me.bestBeforeDateTimeField = Value
            End Set
        End Property

        Public Property ExpiryDateTime() As DateTimeType
            Get
                Return Me.expiryDateTimeField
            End Get
            Set
                Me.expiryDateTimeField = Value
            End Set
        End Property

        Public Property SellByDateTime() As DateTimeType
            Get
                Return Me.sellByDateTimeField
            End Get
            Set
                Me.sellByDateTimeField = Value
            End Set
        End Property

        ''' <summary>
        ''' SerialID sits beside GlobalSerialID and SupplierAssignedSerialID. Callers choosing one
        ''' must test each for Nothing, since any or all may be unset.
        ''' </summary>
        Public Property SerialID() As IDType
            Get
                Return Me.serialIDField
            End Get
            Set
                Me.serialIDField = Value
            End Set
        End Property

        Public Property RegistrationID() As IDType
            Get
                Return Me.registrationIDField
            End Get
            Set
                Me.registrationIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' The last property of this class. The setter stores the event reference as given, without
        ''' copying it.
        ''' </summary>
        Public Property ProductionSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.productionSupplyChainEventField
            End Get
            Set
                Me.productionSupplyChainEventField = Value
            End Set
        End Property
    End Class

End Namespace
