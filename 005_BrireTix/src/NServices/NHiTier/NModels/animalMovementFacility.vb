Namespace NServices.NHiTier.NModels
    ''' <summary>
    ''' Wraps one nullable number and exposes it as text through ToString.
    ''' </summary>
    Public Class AnimalMovementFacility

#Region "INHERITED"
        ''' <summary>
        ''' Passing Nothing leaves pBnr15 empty; the property stays settable afterwards.
        ''' </summary>
        Public Sub New(iBnr15 As Long?)
            pBnr15 = iBnr15
        End Sub
        Public Overrides Function ToString() As String
            ' Returns Nothing, not "", when no value is set.
            If Not pBnr15.HasValue Then Return Nothing

            ' HasValue was checked above, so a stored 123 yields "123".
            Return pBnr15.GetValueOrDefault.ToString
        End Function

#End Region

#Region "ATTRIBUTES"

        Public Property pBnr15 As Long?
#End Region
    End Class

End Namespace
