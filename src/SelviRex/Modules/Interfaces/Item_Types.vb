' Numbers the kinds of item value, from strings (0) to lists (4).
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Namespace Global.SelviRex.Modules.Interfaces

    Public Enum Item_Types
        StringType = 0
        DateType = 1
        MoneyType = 2
        FileType = 3
        ListType = 4
    End Enum

End Namespace
