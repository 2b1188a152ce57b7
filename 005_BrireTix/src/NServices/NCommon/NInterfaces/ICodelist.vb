Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' A service code with the enum member and the description it stands for.
    ''' </summary>
    Public Interface ICodelist(Of TEnum As Structure)
        ReadOnly Property pCode As String
        ReadOnly Property pEnum As TEnum?
        ReadOnly Property pDescription As String
        ReadOnly Property pHasValue As Boolean
        ReadOnly Property pCodelistLoader As ICodelistLoader
    End Interface
End Namespace
