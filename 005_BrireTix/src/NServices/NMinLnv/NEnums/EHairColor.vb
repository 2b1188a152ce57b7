Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Hair colour (haarkleuren).
    ''' </summary>
    Public Enum EHairColor
        UNKNOWN = 0
    End Enum
End Namespace
