' Looks up the VKI status for one animal tag through the infogeit SOAP service, with the username
' and password put in a SOAP authentication header each time a connection is fetched. mGetVki
' sends a one-element tag array and maps the first result through mProcessResult into a VkiStatus
' with InfoGeit as its source. An empty result gives a FAILED status instead, so callers get an
' object whenever GetVKI returns an array. mIsAvailable probes with a fixed tag and needs an OK
' state.
Imports BrireTix.NServices.NVki.NEnums
Imports BrireTix.ref.nl.skv.infogeit
Imports BrireTix.NServices.NVki.NModels
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NVki
	Public Class InfoGeit
		Inherits SkvInfo(Of infogeitWebservice)


		' STATIC


		' DYNAMIC


		' CONSTRUCTOR
		Public Sub New()
			MyBase.New()

		End Sub


		' SETTERS
		Public Overrides Function mGetVki(iAnimalTagCountry As ECountry, iAnimalTagNumber As String) As VkiStatus
			Dim lInfoGeit = mGetConnection()
			Dim lLanguageArray(0) As Levensnummer
			lLanguageArray(0) = New Levensnummer()
			lLanguageArray(0).Dierlandcode = NHelpers.Enum.mGetName(iAnimalTagCountry)
			lLanguageArray(0).Dierlevensnummer = iAnimalTagNumber

			Dim lVkiArray = lInfoGeit.GetVKI(lLanguageArray)
			Dim lVki As VkiStatus = Nothing

			' The two checks are complementary; a Nothing array from GetVKI makes Count throw,
			' which mIsAvailable turns into False.
			If lVkiArray.Count > 0 Then
				lVki = mProcessResult(lVkiArray(0))
			End If


			If lVkiArray.Count = 0 Then
				lVki = New VkiStatus()
				lVki.pSource = mGetCode(Of EVkiSource)(EVkiSource.InfoGeit)
				' The failed state is built directly with a Nothing code rather than looked up
				' through mGetCode.
				lVki.pState = New Codelist(Of EResponseState)(Nothing, EResponseState.FAILED)
			End If

			Return lVki
		End Function

		' FUNCTIONS
		Public Overrides Function mIsAvailable() As Boolean
			Dim lSuccessYN As Boolean = False

			Try

				' A fixed Dutch tag is used as the probe; any error items in the reply set FAILED
				' and so also count as unavailable.
				Dim lResult = mGetVki(ECountry.NL, "123456782")
				If lResult Is Nothing OrElse lResult.pState.pEnum.Value <> EResponseState.OK Then
					Throw New Exception("Service response invalid")
				End If

				lSuccessYN = True
			Catch ex As Exception
				' use default lSuccessYN = False
			End Try

			Return lSuccessYN
		End Function

		' OVERRIDES	
		Protected Overrides Function mGetConnection() As infogeitWebservice
			Dim lInfoGeit = MyBase.mGetConnection()

			lInfoGeit.AuthHeaderValue = New AuthHeader()
			lInfoGeit.AuthHeaderValue.Username = pUsername
			lInfoGeit.AuthHeaderValue.Password = pPassword

			Return lInfoGeit
		End Function

		Private Function mProcessResult(iVki As VKI) As VkiStatus
			Dim lVki = New VkiStatus()
			lVki.pSource = mGetCode(Of EVkiSource)(EVkiSource.InfoGeit)

			lVki.pErrorItems = New List(Of NModels.ErrorItem)()
			For Each lSourceItem In iVki.ErrorItems
				Dim lErrorItem = New NModels.ErrorItem()
				lErrorItem.pErrorCode = lSourceItem.Errorcode
				lErrorItem.pErrorText = Nothing
				lErrorItem.pItemdata = lSourceItem.Itemdata
				lVki.pErrorItems.Add(lErrorItem)
			Next
			lVki.pHasErrorsYN = iVki.HasErrors
			' Since pErrorText is always Nothing here, each logged entry reads as "code:
			' (itemdata)", joined by commas.
			If lVki.pHasErrorsYN Then
				lVki.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
				BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Warning, String.Join(",", (From error_item In lVki.pErrorItems Select error_item.pErrorCode & ": " & error_item.pErrorText & "(" & error_item.pItemdata & ")").ToArray()))
			End If

			lVki.pIsKnownYN = iVki.Value
			lVki.pStringValue = iVki.StringValue
			lVki.pWaitingTimeYN = iVki.Wachttijd
			lVki.pWaitingTimeString = iVki.WachttijdString
			lVki.pExportWorth = iVki.Exportwaardigheid
			' A missing date or one not after DateTime.MinValue both become MinValue, so
			' pDateSignature always holds a value.
			lVki.pDateSignature = If(iVki.DatumOndertekening.HasValue, If(iVki.DatumOndertekening.Value > DateTime.MinValue, iVki.DatumOndertekening.Value, DateTime.MinValue), DateTime.MinValue)

			' The state is still Nothing only when no errors were reported, which marks the result
			' OK.
			If lVki.pState Is Nothing Then
				lVki.pState = mGetCode(Of EResponseState)(EResponseState.OK)
			End If

			Return lVki
		End Function

	End Class
End Namespace
