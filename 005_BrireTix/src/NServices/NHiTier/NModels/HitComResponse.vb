' Turns either a caught exception or a list of parsed HitComZeil rows into one result. The list
' constructor derives an error from the first row and counts the rows with answer code 0.
' pIsSuccessful is true only while no exception is set. The parameterised pHitComZeilen overload
' then yields the matching data rows lazily.
Imports System.Linq

Namespace NServices.NHiTier.NModels
Public Class HitComResponse

#Region "Variabes"

    Private _pException As System.Exception
    Private _pHitComZeilen As IList(Of HitComZeil)
    Private _pNumberOfRows As Integer
#End Region

#Region "Constructors"

    Public Sub New(iException As Exception)
        'Error
        _pException = iException
    End Sub

    Public Sub New(iHitComZeilen As IList(Of HitComZeil))

        _pHitComZeilen = iHitComZeilen

        If pHitComZeilen Is Nothing OrElse pHitComZeilen.Count = 0 Then
            _pException = New Exception("No data")
        End If

        ' Later checks overwrite earlier ones, so the first row's lFelher text is kept only if the
        ' severity check below does not also apply.
        If ((pHitComZeilen IsNot Nothing) AndAlso (pHitComZeilen.Count > 0) AndAlso (Not String.IsNullOrEmpty(pHitComZeilen.First.lFelher))) Then
            _pException = New Exception(pHitComZeilen.First.lFelher)
        End If

        ' A severity above 2 with answer fields wins over lFelher: fields {"A","B"} give the
        ' message "A,B".
        If ((pHitComZeilen IsNot Nothing) AndAlso (pHitComZeilen.Count > 0) AndAlso (pHitComZeilen.First.lThisAntwordFelder IsNot Nothing) AndAlso (pHitComZeilen.First.lThisAntwortSchwere > 2) AndAlso (pHitComZeilen.First.lThisAntwordFelder.Length > 0)) Then
            _pException = New Exception(String.Join(",", pHitComZeilen.First.lThisAntwordFelder))
        End If

        ' The count is taken even when an error is set: codes 0, 0, 5 give 2.
        If pHitComZeilen IsNot Nothing Then _pNumberOfRows = pHitComZeilen.Where(Function(q) q.lThisAntwortCode = 0).Count()

    End Sub

#End Region

#Region "Properties"

    Public ReadOnly Property pException As System.Exception
        Get
            Return Me._pException
        End Get
    End Property

    Public ReadOnly Property pHitComZeilen As IList(Of HitComZeil)
        Get
            Return Me._pHitComZeilen
        End Get
    End Property

    Public ReadOnly Property pNumberOfRows As Integer
        Get
            Return Me._pNumberOfRows
        End Get
    End Property

    Public ReadOnly Property pStatusResult() As String()
        Get
            ' Returns the fields of the first row with answer number 121, or Nothing if there is
            ' none.
            Return pHitComZeilen.Where(Function(q) q.lThisAntwortNummer = 121).Select(Function(q) q.lThisAntwordFelder).FirstOrDefault()
        End Get
    End Property

    Public ReadOnly Property pIsSuccessful As Boolean
        Get
            If pException IsNot Nothing Then Return False Else Return True
        End Get
    End Property

#End Region

#Region "Filtered rows"

    ''' <summary>
    ''' Only when enumerated, yields rows with answer code 0 whose lThisMeldung matches iMeldung,
    ''' ignoring case. When iFilterField is given, that field's value must also equal iFilterValue.
    ''' </summary>
    Public ReadOnly Iterator Property pHitComZeilen(ByVal iMeldung As String, Optional iFilterField As String = Nothing, Optional iFilterValue As String = Nothing) As IEnumerable(Of HitComZeil)
        Get
            For Each hitCom In _pHitComZeilen
                If hitCom.lThisAntwortCode = 0 AndAlso
                    String.Equals(hitCom.lThisMeldung, iMeldung, StringComparison.InvariantCultureIgnoreCase) AndAlso
                    (iFilterField Is Nothing OrElse hitCom.pValue(iFilterField) = iFilterValue) Then
                    Yield hitCom
                End If
            Next
        End Get
    End Property

#End Region

End Class
End Namespace
