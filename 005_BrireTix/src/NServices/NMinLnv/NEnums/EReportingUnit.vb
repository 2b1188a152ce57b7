Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Reporting unit status (IRD_STATUS_AIT).
    ''' </summary>
    Public Enum EReportingUnit
        UNKNOWN = 0
    End Enum
End Namespace
