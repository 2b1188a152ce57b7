Namespace NServices.NBSLicense.NEnums

    ''' <summary>
    ''' Number of a licence module; Product reads each module's value by it.
    ''' </summary>
    Public Enum EModuleNumber
        DEALERNUMBER = 1
        LICENSEHOLDER = 2
        RELATIONNUMBER = 3
        LIMITYEAR = 4
        LIMITMONTH = 5
        ACTIVE = 6
    End Enum

End Namespace
