' Queries the InfoRund web service for the status record of one animal tag and maps the reply onto
' a VkiStatus. mGetVki builds an authenticated client through mGetConnection, sends the tag and
' hands the first returned record to mProcessResult. mProcessResult copies the errors, flags and
' signature date and sets the response state. mIsAvailable reuses mGetVki with a fixed tag, so
' availability means a full round trip that ended in state OK.
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums

Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NVki.NEnums
Imports BrireTix.NServices.NVki.NModels
Imports BrireTix.NHelpers.Enum

Namespace NServices.NVki
    Public Class InfoRund
        Inherits SkvInfo(Of ref.nl.skv.inforund.InforundWebservice)

#Region "Public "

        ''' <summary>
        ''' Returns a FAILED status tagged with the InfoRund source when the service answers with an
        ''' empty array; otherwise only the first record is mapped and any further records are
        ''' ignored.
        ''' </summary>
        Public Overrides Function mGetVki(ByVal iAnimalTagCountry As ECountry, ByVal iAnimalTagNumber As String) As VkiStatus
            Dim lVkiStatus As VkiStatus = Nothing

            Dim lService As ref.nl.skv.inforund.InforundWebservice = Me.mGetConnection
            ' VB declares the upper bound here, so the array has two elements; only index 0 is
            ' filled and index 1 is sent as Nothing.
            Dim lNumbers(1) As ref.nl.skv.inforund.Levensnummer
            lNumbers(0) = New ref.nl.skv.inforund.Levensnummer
            ' The country is sent as the enum member's name, as produced by mGetName.
            lNumbers(0).Dierlandcode = mGetName(Of ECountry)(iAnimalTagCountry)
            lNumbers(0).Dierlevensnummer = iAnimalTagNumber
            Dim lResponse As ref.nl.skv.inforund.VKI() = lService.GetVKI(lNumbers)

            ' Enumerable.Count throws if the service returns Nothing, so that case ends as an
            ' exception rather than a FAILED status.
            If Linq.Enumerable.Count(Of ref.nl.skv.inforund.VKI)(lResponse) > 0 Then
                lVkiStatus = mProcessResult(lResponse(0))
            End If

            If Linq.Enumerable.Count(Of ref.nl.skv.inforund.VKI)(lResponse) = 0 Then
                ' Set default response state
                lVkiStatus = New VkiStatus()
                lVkiStatus.pSource = mGetCode(Of EVkiSource)(EVkiSource.InfoRund)
                lVkiStatus.pState = New NCommon.NModels.Codelist(Of EResponseState)(Nothing, EResponseState.FAILED)
            End If

            Return lVkiStatus
        End Function

        ''' <summary>
        '''     Check if service is available
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean
            Dim lIsAvailable As Boolean = False

            Try
                ' Any exception is swallowed by the empty Catch and leaves the result False,
                ' whether it comes from the call itself, a Nothing response or a non-OK state.
                Dim lResponse As VkiStatus = mGetVki(ECountry.NL, "123456782")
                If lResponse Is Nothing OrElse lResponse.pState.pEnum <> EResponseState.OK Then
                    Throw New Exception("Service response invalid")
                End If

                lIsAvailable = True
            Catch ex As Exception

            End Try

            Return lIsAvailable
        End Function

#End Region

#Region "Protected"

        Protected Overrides Function mGetConnection() As ref.nl.skv.inforund.InforundWebservice
            ' Each call takes the base client and attaches a fresh AuthHeader built from the
            ' current pUsername and pPassword, so changed credentials apply from the next call on.
            Dim lClient As ref.nl.skv.inforund.InforundWebservice = MyBase.mGetConnection()
            lClient.AuthHeaderValue = New ref.nl.skv.inforund.AuthHeader
            lClient.AuthHeaderValue.Username = Me.pUsername
            lClient.AuthHeaderValue.Password = Me.pPassword
            Return lClient
        End Function

#End Region

#Region "Private"

        Private Function mProcessResult(ByVal iVki As ref.nl.skv.inforund.VKI) As VkiStatus
            Dim lVkiStatus As New VkiStatus()
            lVkiStatus.pSource = mGetCode(Of EVkiSource)(EVkiSource.InfoRund)

            'errors
            lVkiStatus.pErrorItems = New List(Of ErrorItem)
            ' Every error item is copied even when HasErrors is False; the state decision below
            ' looks only at the HasErrors flag.
            For Each lError As ref.nl.skv.inforund.ErrorItem In iVki.ErrorItems()
                Dim lErrorItem As New NModels.ErrorItem
                lErrorItem.pErrorCode = lError.Errorcode
                lErrorItem.pErrorText = lError.ErrorText
                lErrorItem.pItemdata = lError.Itemdata
                lVkiStatus.pErrorItems.Add(lErrorItem)
            Next
            lVkiStatus.pHasErrorsYN = iVki.HasErrors
            If lVkiStatus.pHasErrorsYN Then
                lVkiStatus.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                ' Errors are logged as one comma-joined line in the form code: text(itemdata); for
                ' code E1, text Bad and item 42 the entry reads E1: Bad(42).
                Log.mWrite(EState.ERROR, String.Join(",", lVkiStatus.pErrorItems.Select(Function(q) q.pErrorCode & ": " & q.pErrorText & "(" & q.pItemdata & ")").ToArray))
            End If


            lVkiStatus.pIsKnownYN = iVki.IsBekend
            lVkiStatus.pWaitingTimeYN = iVki.Wachttijd
            ' Left as Nothing so that VkiStatus.pWaitingTimeString falls back to JA or NEE from
            ' pWaitingTimeYN; pStringValue is never set here and likewise falls back to JA or NEE
            ' from pIsKnownYN.
            lVkiStatus.pWaitingTimeString = Nothing
            ' A missing date, or one equal to DateTime.MinValue, becomes Nothing; only later dates
            ' are kept.
            lVkiStatus.pDateSignature = If(iVki.DatumOndertekening.HasValue, If(DateTime.Compare(iVki.DatumOndertekening.Value, DateTime.MinValue) > 0, iVki.DatumOndertekening, Nothing), Nothing)

            'default is OK !
            If lVkiStatus.pState Is Nothing Then
                lVkiStatus.pState = mGetCode(Of EResponseState)(EResponseState.OK)
            End If

            Return lVkiStatus
        End Function

#End Region

    End Class
End Namespace
