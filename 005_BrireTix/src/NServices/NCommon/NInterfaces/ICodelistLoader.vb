Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' Makes codelists from codes or numbers and describes them.
    ''' </summary>
    Public Interface ICodelistLoader
        Function mGetCodelist(Of TEnum As Structure)(iValue As String) As ICodelist(Of TEnum)
        Function mGetCodelist(Of TEnum As Structure)(iValue As Integer?) As ICodelist(Of TEnum)
        Function mGetDescription(Of TEnum As Structure)(iCodelist As ICodelist(Of TEnum)) As String
    End Interface
End Namespace
