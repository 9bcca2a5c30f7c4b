' Carries a commodity code as the element's text, with a string listAgencyID attribute. Unlike the
' enum-typed variants, there is no Specified switch, so the attribute is written whenever the
' string is not Nothing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class CargoCommodityCategoryCodeType
        
        Private listAgencyIDField As String
        
        Private valueField As CommodityIdentificationCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Because this default is a non-empty string, every new instance writes
            ' listAgencyID="6" unless a caller sets it to Nothing.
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
        Public Property Value() As CommodityIdentificationCodeContentType
            Get
                ' The enum is serialized as the element's text through XmlText.
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
