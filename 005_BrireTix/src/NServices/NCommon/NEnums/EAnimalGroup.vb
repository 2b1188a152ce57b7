Namespace NServices.NCommon.NEnums
    ''' <summary>
    ''' Members count from 0, so SHEEP = 2 and GOAT = 3, unlike the species numbers of NMinLnv's
    ''' EAnimalGroup.
    ''' </summary>
    Public Enum EAnimalGroup
        UNKNOWN = 0
        CATTLE
        SHEEP
        GOAT
    End Enum
End Namespace
