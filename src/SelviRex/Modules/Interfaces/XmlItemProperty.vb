' Plain bag of fields that ties an item's table column to an XML path. ItemType is an Integer, not
' an Item_Types value.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces

    Public Class XmlItemProperty
        Public IsRequired, IsGrouped As Boolean
        Public TableName, TableColumn, Description, GroupScope, Specification, XMLPath, EN16931_ID As String
        Public ItemType As Integer
    End Class

End Namespace
