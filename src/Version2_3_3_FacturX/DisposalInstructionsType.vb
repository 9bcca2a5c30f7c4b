Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class DisposalInstructionsType

        ''' <summary>
        ''' Disposal instructions for packaging. MaterialID is a single element here, whereas
        ''' ReturnableAssetInstructionsType holds an array, so values cannot be copied across
        ''' directly.
        ''' </summary>
        Private materialIDField As IDType

        ''' <summary>
        ''' Backs RecyclingDescriptionCode. An empty array writes no RecyclingDescriptionCode
        ''' elements either, so a zero-length array and Nothing give the same XML.
        ''' </summary>
        Private recyclingDescriptionCodeField() As CodeType

        Private descriptionField() As TextType

        Private recyclingProcedureField() As TextType

        ''' <summary>
        ''' With no XmlElementAttribute, XmlSerializer names the element after the property,
        ''' MaterialID, and writes it before the three array properties because public members
        ''' serialize in declaration order.
        ''' </summary>
        Public Property MaterialID() As IDType
            Get
                Return Me.materialIDField
            End Get
            Set
                Me.materialIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' The three arrays each write one element per item, in array order. Nothing writes no
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RecyclingDescriptionCode")>
        Public Property RecyclingDescriptionCode() As CodeType()
            Get
                ' Returns the stored array reference itself, not a copy, so replacing an item
                ' through the returned array changes what is later serialized.
                Return Me.recyclingDescriptionCodeField
            End Get
            Set
                Me.recyclingDescriptionCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each item becomes its own Description element directly under the parent, with no
        ''' enclosing list element; for example, two texts give two sibling Description elements in
        ''' index order.
        ''' </summary>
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
        ''' Declared last, so a serialized instance lists all RecyclingDescriptionCode elements,
        ''' then all Description elements, then all RecyclingProcedure elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RecyclingProcedure")>
        Public Property RecyclingProcedure() As TextType()
            Get
                Return Me.recyclingProcedureField
            End Get
            Set
                Me.recyclingProcedureField = Value
            End Set
        End Property
    End Class
End Namespace
