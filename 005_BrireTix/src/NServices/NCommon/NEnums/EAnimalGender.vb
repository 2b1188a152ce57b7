Namespace NServices.NCommon.NEnums
    ''' <summary>
    ''' UNKNOWN is 0, so a gender that was never set reads as unknown, not MALE.
    ''' </summary>
    Public Enum EAnimalGender
        UNKNOWN = 0
        MALE
        FEMALE
    End Enum
End Namespace
