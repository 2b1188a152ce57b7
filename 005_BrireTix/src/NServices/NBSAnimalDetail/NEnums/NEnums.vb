Namespace NServices.NBSAnimalDetail.NEnums

    ''' <summary>
    ''' Query values of the animal-detail request; their numbers go on the wire.
    ''' </summary>
    Public Enum EInputType
        TAGNUMBER = 1
        ANIMALID = 2
    End Enum

    Public Enum EInputMethod
        MANUAL = 1
    End Enum

    ''' <summary>
    ''' The detail lists of SExportV2.
    ''' </summary>
    Public Enum EDetails
        MOVEMENTS = 1
        EXPORTDIGNITIES = 2
        FLAGS = 3
    End Enum

End Namespace
