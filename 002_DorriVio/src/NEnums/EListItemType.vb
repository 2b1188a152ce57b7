Namespace NEnums
    ''' <summary>
    ''' FILE is 0, so an item type that was never set reads as a file.
    ''' </summary>
    Public Enum EListItemType
        FILE = 0
        FOLDER = 1
    End Enum
End Namespace
