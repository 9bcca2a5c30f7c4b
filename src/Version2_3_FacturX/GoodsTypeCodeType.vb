' Holds a goods-type code as element text, with a listAgencyID attribute typed as a plain token
' string rather than an enum. There is no Specified flag, and the constructor presets "6", so a
' new instance writes listAgencyID="6". This stays true unless the caller changes it or sets it to
' Nothing, which makes the serializer drop the attribute.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class GoodsTypeCodeType
        
        Private listAgencyIDField As String
        
        ''' <summary>
        ''' The enum text content is a value type with no Specified flag, so it is always written,
        ''' even when left at the enum's default member.
        ''' </summary>
        Private valueField As GoodsTypeCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Also the value seen after reading input that lacks the attribute, since the
            ' serializer leaves the field untouched when the attribute is missing.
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
        Public Property Value() As GoodsTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
