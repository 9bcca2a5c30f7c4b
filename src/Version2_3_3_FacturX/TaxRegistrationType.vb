' Pairs a tax registration identifier with an optional IOSSID and the registered tax it belongs
' to, for XML serialization. Each property just stores the object assigned to it.
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti"& _ 
        "ty:100")>  _
    Partial Public Class TaxRegistrationType
        
        Private idField As IDType
        
        ''' <summary>
        ''' IOSSID is a second, separate IDType; nothing ties its value to ID, and either may be
        ''' Nothing.
        ''' </summary>
        Private iOSSIDField As IDType
        
        Private associatedRegisteredTaxField As RegisteredTaxType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property IOSSID() As IDType
            Get
                Return Me.iOSSIDField
            End Get
            Set
                Me.iOSSIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a RegisteredTaxType by reference, so changes made to that object after assignment
        ''' also show up through this registration.
        ''' </summary>
        Public Property AssociatedRegisteredTax() As RegisteredTaxType
            Get
                Return Me.associatedRegisteredTaxField
            End Get
            Set
                Me.associatedRegisteredTaxField = value
            End Set
        End Property
    End Class
    
End Namespace
