Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Production goal (IRM_PRODUCTIEDOELEN).
    ''' </summary>
    Public Enum EProductionGoal
        UNKNOWN = 0
    End Enum
End Namespace
