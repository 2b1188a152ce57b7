Namespace NServices.NMinLnv.NEnums
    ''' <summary>
    ''' Export remark (IRD_OPM_EXPORTWAARDIGHEID) and the own BS_ remarks; these are no registry numbers.
    ''' </summary>
    Public Enum EExportDignity
        BS_3 = -3
        BS_4 = -4
        BS_5 = -5
        BS_6 = -6
        BS_7 = -7
    End Enum
End Namespace
