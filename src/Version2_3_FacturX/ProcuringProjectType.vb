' Identifies a procuring project for XML serialization through an ID plus a single Description and
' a single Name. Each is written as one child element in declaration order and omitted while
' Nothing. HeaderTradeAgreementType refers to it through SpecifiedProcuringProject.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class ProcuringProjectType

    Private idField As IDType

    ''' <summary>
    ''' This is a single TextType, unlike the repeatable Description arrays elsewhere in this
    ''' namespace, so at most one Description element is written.
    ''' </summary>
    Private descriptionField As TextType

    Private nameField As TextType

    '''<remarks/>
    Public Property ID() As IDType
        Get
            Return Me.idField
        End Get
        Set(value As IDType)
            Me.idField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Description() As TextType
        Get
            Return Me.descriptionField
        End Get
        Set(value As TextType)
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Name() As TextType
        Get
            Return Me.nameField
        End Get
        Set(value As TextType)
            Me.nameField = value
        End Set
    End Property
End Class

End Namespace
