Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Animal species; the registry's species numbers.
    ''' </summary>
    Public Enum EAnimalGroup
        CATTLE = 1
        SHEEP = 3
        GOAT = 4
    End Enum
End Namespace
