' Holds a goods-type extension code as enum element text beside a string listAgencyID attribute.
' The constructor presets the agency to "6", and with no Specified flag the attribute is written
' whenever the string is not Nothing. Any string may be assigned, because nothing restricts it to
' the preset value.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class GoodsTypeExtensionCodeType
        
        Private listAgencyIDField As String
        
        Private valueField As GoodsTypeExtensionCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Because this is a string rather than an enum, a caller can replace it with any
            ' agency text or with Nothing, and the latter removes the attribute from output.
            Me.listAgencyIDField = "6"
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As GoodsTypeExtensionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                ' Value here is the implicit setter argument, which shadows the property of the
                ' same name.
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
