' Maps the sealing party role code for XmlSerializer, with the enum Value as element text and two
' attributes that follow different emission rules. listID is a plain string, so it is written
' whenever it is not Nothing. listAgencyID is an enum gated by listAgencyIDSpecified.
' LogisticsSealType uses this wrapper for SealingPartyRoleCode.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Class SealingPartyRoleCodeType
        
        ''' <summary>
        ''' Token attribute stored as a string. Because it has no Specified companion, its presence
        ''' in the output depends only on whether it is Nothing.
        ''' </summary>
        Private listIDField As String
        
        Private listAgencyIDField As SealingPartyRoleCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As SealingPartyRoleCodeContentType
        
        Public Sub New()
            MyBase.New
            ' Preset to "9303" and written on every serialization unless replaced by Nothing. An
            ' input without listID leaves this default in place.
            Me.listIDField = "9303"
            ' Also preset, but written only once listAgencyIDSpecified is True. A fresh instance
            ' therefore emits listID and no listAgencyID.
            Me.listAgencyIDField = SealingPartyRoleCodeListAgencyIDContentType.Item6
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set
                Me.listIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As SealingPartyRoleCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                ' The serializer calls this by naming convention on both write and read. Reading a
                ' listAgencyID attribute sets it to True.
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As SealingPartyRoleCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
End Namespace
