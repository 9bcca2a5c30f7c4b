' Models a valuation breakdown statement for XmlSerializer. Identifying data, creation time,
' default currency and language codes and a price list ID are single elements. Descriptions,
' comments, type and action codes, work items, calculated prices, status changes and three groups
' of binary files are arrays written as repeated sibling elements. There is no constructor and no
' validation, so every member starts as Nothing and is omitted until set. Getters return the
' stored objects and arrays themselves, so callers share them with the instance.
Namespace Version2_3_FacturX
    ''' <summary>
    ''' Child elements take the reusable aggregate namespace and come out in the order the
    ''' properties are declared, so changing member order changes the XML sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class ValuationBreakdownStatementType

        Private idField As IDType

        Private nameField As TextType

        ''' <summary>
        ''' Each Description item is its own Description element, so three items give three
        ''' Description elements directly under the statement.
        ''' </summary>
        Private descriptionField() As TextType

        ''' <summary>
        ''' Several measurement method IDs may be listed, unlike the single ID above.
        ''' </summary>
        Private measurementMethodIDField() As IDType

        ''' <summary>
        ''' Creation time is held as a DateTimeType and written as a CreationDateTime element. The
        ''' class does not stamp it when an instance is created.
        ''' </summary>
        Private creationDateTimeField As DateTimeType

        ''' <summary>
        ''' The default currency has a dedicated CurrencyCodeType, whereas both language codes use
        ''' the general CodeType.
        ''' </summary>
        Private defaultCurrencyCodeField As CurrencyCodeType

        Private defaultLanguageCodeField As CodeType

        Private commentField() As TextType

        ''' <summary>
        ''' TypeCode is an array here, so a statement can carry several type codes, each as its own
        ''' TypeCode element.
        ''' </summary>
        Private typeCodeField() As CodeType

        Private requestedActionCodeField() As CodeType

        ''' <summary>
        ''' A single price list reference, written after RequestedActionCode and before
        ''' ContractualLanguageCode.
        ''' </summary>
        Private priceListIDField As IDType

        Private contractualLanguageCodeField As CodeType

        ''' <summary>
        ''' Grouped and basic work items are kept in separate arrays. As a result, all
        ''' ItemGroupedWorkItem elements are written before any ItemBasicWorkItem element, whatever
        ''' order the items were built in.
        ''' </summary>
        Private itemGroupedWorkItemField() As GroupedWorkItemType

        Private itemBasicWorkItemField() As BasicWorkItemType

        ''' <summary>
        ''' Several calculated totals may be held. The class does not sum work items into them; it
        ''' only stores what it is given.
        ''' </summary>
        Private totalCalculatedPriceField() As CalculatedPriceType

        ''' <summary>
        ''' Recorded status changes are serialized as repeated ChangedRecordedStatus elements.
        ''' </summary>
        Private changedRecordedStatusField() As RecordedStatusType

        ''' <summary>
        ''' These three arrays share SpecifiedBinaryFileType and differ only in element name. A file
        ''' placed in the wrong array is written under the wrong element with no error.
        ''' </summary>
        Private creationSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Private readerSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Private referencedSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property

        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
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

        <System.Xml.Serialization.XmlElementAttribute("MeasurementMethodID")>
        Public Property MeasurementMethodID() As IDType()
            Get
                Return Me.measurementMethodIDField
            End Get
            Set
                Me.measurementMethodIDField = Value
            End Set
        End Property

        Public Property CreationDateTime() As DateTimeType
            Get
                Return Me.creationDateTimeField
            End Get
            Set
                Me.creationDateTimeField = Value
            End Set
        End Property

        Public Property DefaultCurrencyCode() As CurrencyCodeType
            Get
                Return Me.defaultCurrencyCodeField
            End Get
            Set
                Me.defaultCurrencyCodeField = Value
            End Set
        End Property

        Public Property DefaultLanguageCode() As CodeType
            Get
                Return Me.defaultLanguageCodeField
            End Get
            Set
                Me.defaultLanguageCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Comment")>
        Public Property Comment() As TextType()
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As CodeType()
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("RequestedActionCode")>
        Public Property RequestedActionCode() As CodeType()
            Get
                Return Me.requestedActionCodeField
            End Get
            Set
                Me.requestedActionCodeField = Value
            End Set
        End Property

        Public Property PriceListID() As IDType
            Get
                Return Me.priceListIDField
            End Get
            Set
                Me.priceListIDField = Value
            End Set
        End Property

        Public Property ContractualLanguageCode() As CodeType
            Get
                Return Me.contractualLanguageCodeField
            End Get
            Set
                Me.contractualLanguageCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ItemGroupedWorkItem")>
        Public Property ItemGroupedWorkItem() As GroupedWorkItemType()
            Get
                Return Me.itemGroupedWorkItemField
            End Get
            Set
                Me.itemGroupedWorkItemField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ItemBasicWorkItem")>
        Public Property ItemBasicWorkItem() As BasicWorkItemType()
            Get
                Return Me.itemBasicWorkItemField
            End Get
            Set
                Me.itemBasicWorkItemField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TotalCalculatedPrice")>
        Public Property TotalCalculatedPrice() As CalculatedPriceType()
            Get
                Return Me.totalCalculatedPriceField
            End Get
            Set
                Me.totalCalculatedPriceField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ChangedRecordedStatus")>
        Public Property ChangedRecordedStatus() As RecordedStatusType()
            Get
                Return Me.changedRecordedStatusField
            End Get
            Set
                Me.changedRecordedStatusField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CreationSpecifiedBinaryFile")>
        Public Property CreationSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.creationSpecifiedBinaryFileField
            End Get
            Set
                Me.creationSpecifiedBinaryFileField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReaderSpecifiedBinaryFile")>
        Public Property ReaderSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.readerSpecifiedBinaryFileField
            End Get
            Set
                Me.readerSpecifiedBinaryFileField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReferencedSpecifiedBinaryFile")>
        Public Property ReferencedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                ' Returns the stored array itself. Adding files means assigning a new, longer
                ' array, while changing an item inside the returned array changes this statement
                ' directly.
                Return Me.referencedSpecifiedBinaryFileField
            End Get
            Set
                Me.referencedSpecifiedBinaryFileField = Value
            End Set
        End Property
    End Class
End Namespace
