Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class ProductClassificationType

        ''' <summary>
        ''' One item of TradeProductType.DesignatedProductClassification. Each item writes its own
        ''' element, containing ClassCode then ClassName when they are set.
        ''' </summary>
        Private classCodeField As CodeType

        ''' <summary>
        ''' ClassName does not depend on ClassCode. A classification with only a name, or only a
        ''' code, is accepted and written.
        ''' </summary>
        Private classNameField As TextType

        '''<remarks/>
        Public Property ClassCode() As CodeType
            Get
                Return Me.classCodeField
            End Get
            Set(value As CodeType)
                Me.classCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClassName() As TextType
            Get
                Return Me.classNameField
            End Get
            Set(value As TextType)
                ' If both members are Nothing, the item still writes an empty element of its own
                ' when it sits in the DesignatedProductClassification array.
                Me.classNameField = value
            End Set
        End Property
    End Class

End Namespace
