Namespace NServices.NCommon.NModels
  <Serializable>
  Public Class CodelistLoader
    Implements NInterfaces.ICodelistLoader

    ''' <summary>
    ''' This returns Nothing for every enum type. A Codelist built by this loader therefore never
    ''' gets a description, and it calls back here on each pDescription read.
    ''' </summary>
    Public Function mGetDescription(Of TEnum As Structure)(iCodelist As NInterfaces.ICodelist(Of TEnum)) As String Implements NInterfaces.ICodelistLoader.mGetDescription
      Return Nothing
    End Function

    ''' <summary>
    ''' Both overloads pass Me, so the created Codelist can call back into this loader for its
    ''' description.
    ''' </summary>
    Public Function mGetCodelist(Of TEnum As Structure)(iValue As String) As NInterfaces.ICodelist(Of TEnum) Implements NInterfaces.ICodelistLoader.mGetCodelist
      Return New Codelist(Of TEnum)(Me, iValue)
    End Function

    Public Function mGetCodelist(Of TEnum As Structure)(iValue As Integer?) As NInterfaces.ICodelist(Of TEnum) Implements NInterfaces.ICodelistLoader.mGetCodelist
      Return New Codelist(Of TEnum)(Me, iValue)
    End Function
  End Class

End Namespace
