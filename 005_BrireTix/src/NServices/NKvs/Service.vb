' Wraps each remote operation of the service client in a uniform result envelope so callers get a
' Response object instead of an exception. Every public function asks mGetConnection for a client,
' calls the matching operation, stamps an end time, converts the reply's success indicator into a
' response state through mGetState, and keeps the reply as data. Any exception is logged, stamped
' and turned into an Error state with the exception attached. The binding and connection overrides
' set up certificate-based transport security with username message credentials, rebuild the
' endpoint as a custom binding that accepts unsecured responses, and fill in credentials from
' pUsername and pPassword when none are present.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports BrireTix.NServices.NKvs.NModels
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NCommon.NEnums
Imports BRIGHT_Framework_Lib_Log.NLogger

Namespace NServices.NKvs
	Public Class Service
		Inherits NCommon.ServiceReference(Of NServices.ServiceClient)

#Region "Functions"

		''' <summary>
		''' pDateTimeEnd is set only after the remote call returns or fails, so it marks completion
		''' in both paths. pData stays unset on failure. A Nothing reply would make mGetState throw,
		''' which also ends in the Catch as an Error result without data.
		''' </summary>
		Public Function mAanmakenRit(iRequest As [ref].nl.skv.kvs.AanmakenRitRequest) As Response(Of [ref].nl.skv.kvs.AanmakenRitResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.AanmakenRitResponse)
			Try
				' mGetConnection runs on every call, so the binding rewrite and credential check
				' in that method are applied each time an operation is invoked.
				Dim response = mGetConnection.AanmakenRit(iRequest)
				result.pDateTimeEnd = Date.Now
				' The state is computed before pData is assigned, so if the mapping throws, the
				' result carries the exception but no reply.
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				' A local failure gets the same Error state as a server reply flagged F. Callers
				' can tell the two apart only by pException being set.
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		''' <summary>
		''' Same envelope and error handling as mAanmakenRit, applied to this operation's request
		''' and response types.
		''' </summary>
		Public Function mOpvragenActiveRit(iRequest As [ref].nl.skv.kvs.OpvragenActiveRitRequest) As Response(Of [ref].nl.skv.kvs.OpvragenActiveRitResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OpvragenActiveRitResponse)
			Try
				Dim response = mGetConnection.OpvragenActiveRit(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mRegistrerenKalf(iRequest As [ref].nl.skv.kvs.RegistrerenKalfRequest) As Response(Of [ref].nl.skv.kvs.RegistrerenKalfResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.RegistrerenKalfResponse)
			Try
				Dim response = mGetConnection.RegistrerenKalf(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mOphalenRitKlaar(iRequest As [ref].nl.skv.kvs.OphalenRitKlaarRequest) As Response(Of [ref].nl.skv.kvs.OphalenRitKlaarResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OphalenRitKlaarResponse)
			Try
				Dim response = mGetConnection.OphalenRitKlaar(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		''' <summary>
		''' Same pattern as the functions above; only the remote operation and its types differ.
		''' </summary>
		Public Function mVerwijderenKalf(iRequest As [ref].nl.skv.kvs.VerwijderenKalfRequest) As Response(Of [ref].nl.skv.kvs.VerwijderenKalfResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.VerwijderenKalfResponse)
			Try
				Dim response = mGetConnection.VerwijderenKalf(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mVerwijderenRit(iRequest As [ref].nl.skv.kvs.VerwijderenRitRequest) As Response(Of [ref].nl.skv.kvs.VerwijderenRitResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.VerwijderenRitResponse)
			Try
				Dim response = mGetConnection.VerwijderenRit(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mOpvragenBeschikbareRitten(iRequest As [ref].nl.skv.kvs.OpvragenBeschikbareRittenRequest) As Response(Of [ref].nl.skv.kvs.OpvragenBeschikbareRittenResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OpvragenBeschikbareRittenResponse)
			Try
				Dim response = mGetConnection.OpvragenBeschikbareRitten(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mOpvragenRit(iRequest As [ref].nl.skv.kvs.OpvragenRitRequest) As Response(Of [ref].nl.skv.kvs.OpvragenRitResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OpvragenRitResponse)
			Try
				Dim response = mGetConnection.OpvragenRit(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		''' <summary>
		''' Same pattern; a failed call returns Error with the exception and no reply data.
		''' </summary>
		Public Function mOntvangenRit(iRequest As [ref].nl.skv.kvs.OntvangenRitRequest) As Response(Of [ref].nl.skv.kvs.OntvangenRitResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OntvangenRitResponse)
			Try
				Dim response = mGetConnection.OntvangenRit(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mOntvangenRitKlaar(iRequest As [ref].nl.skv.kvs.OntvangenRitKlaarRequest) As Response(Of [ref].nl.skv.kvs.OntvangenRitKlaarResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OntvangenRitKlaarResponse)
			Try
				Dim response = mGetConnection.OntvangenRitKlaar(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		Public Function mOpvragenAfkeurGezondheid(iRequest As [ref].nl.skv.kvs.OpvragenAfkeurGezondheidRequest) As Response(Of [ref].nl.skv.kvs.OpvragenAfkeurGezondheidResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OpvragenAfkeurGezondheidResponse)
			Try
				Dim response = mGetConnection.OpvragenAfkeurGezondheid(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		''' <summary>
		''' Last of the wrapped operations, built on the same try, stamp, map and keep sequence.
		''' </summary>
		Public Function mOpvragenAfkeurGewichtsklasse(iRequest As [ref].nl.skv.kvs.OpvragenAfkeurGewichtsklasseRequest) As Response(Of [ref].nl.skv.kvs.OpvragenAfkeurGewichtsklasseResponse)
			Dim result As New Response(Of [ref].nl.skv.kvs.OpvragenAfkeurGewichtsklasseResponse)
			Try
				Dim response = mGetConnection.OpvragenAfkeurGewichtsklasse(iRequest)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetState(response)
				result.pData = response
			Catch ex As Exception
				mLog(ex)
				result.pDateTimeEnd = Date.Now
				result.pState = mGetCode(Of NCommon.NEnums.EResponseState)(EResponseState.Error)
				result.pException = ex
			End Try
			Return result
		End Function

		''' <summary>
		''' This service offers no availability check: every call throws NotSupportedException
		''' instead of returning a Boolean, so callers of the base check must not use it here.
		''' </summary>
		Public Overrides Function mIsAvailable() As Boolean
			Throw New NotSupportedException()
		End Function

#End Region

#Region "Methods"

		''' <summary>
		''' Takes the base binding and tightens its security. The CType throws InvalidCastException
		''' if the base returns anything other than a BasicHttpBinding.
		''' </summary>
		Protected Overrides Function mGetBinding() As ServiceModel.Channels.Binding
			Dim result = CType(MyBase.mGetBinding(), BasicHttpBinding)
			' TransportWithMessageCredential secures the channel at the HTTPS level while sending
			' the credential inside the SOAP message. The two lines below choose a client
			' certificate for the transport and a username token for the message.
			result.Security.Mode = BasicHttpSecurityMode.TransportWithMessageCredential
			result.Security.Transport.ClientCredentialType = HttpClientCredentialType.Certificate
			result.Security.Message.ClientCredentialType = BasicHttpMessageCredentialType.UserName
			Return result
		End Function

		Protected Overrides Function mGetConnection() As NServices.ServiceClient

			Dim result = MyBase.mGetConnection()

			' CreateBindingElements returns the binding's element stack. The unsecured-response
			' flag exists only on the security element, so it has to be changed there.
			Dim bind = result.Endpoint.Binding.CreateBindingElements
			' Find returns Nothing when the stack has no security element, and this assignment
			' would then throw. Enabling the flag lets the client accept replies that carry no
			' message security.
			bind.Find(Of SecurityBindingElement).EnableUnsecuredResponse = True

			' The modified elements take effect only through a new CustomBinding that replaces the
			' endpoint's original binding.
			result.Endpoint.Binding = New CustomBinding(bind)

			' Credentials are filled in only when no username is set yet. A username already
			' present, even one differing from pUsername, is kept, and the password is then left
			' unchanged as well.
			If result.ClientCredentials.UserName.UserName Is Nothing Then
				result.ClientCredentials.UserName.UserName = pUsername
				result.ClientCredentials.UserName.Password = pPassword
			End If

			Return result

		End Function

		''' <summary>
		''' Maps the reply's indicator to a state code: F gives Error, W gives Warning, G gives
		''' Success, and any other value gives Unknown. For example, a reply with W yields a Warning
		''' result while pData still holds the full reply. A Nothing reply throws here, and the
		''' calling function's Catch handles it.
		''' </summary>
		Private Function mGetState(iResponse As [ref].nl.skv.kvs.BaseResponse) As Codelist(Of EResponseState)
			Dim result As Codelist(Of EResponseState) = Nothing
			Select Case iResponse.SuccesIndicator
				Case [ref].nl.skv.kvs.BaseResponse.SuccesType.F : result = mGetCode(Of EResponseState)(EResponseState.Error)
				Case [ref].nl.skv.kvs.BaseResponse.SuccesType.W : result = mGetCode(Of EResponseState)(EResponseState.Warning)
				Case [ref].nl.skv.kvs.BaseResponse.SuccesType.G : result = mGetCode(Of EResponseState)(EResponseState.Success)
				Case Else : result = mGetCode(Of EResponseState)(EResponseState.Unknown)
			End Select
			Return result
		End Function

#End Region

	End Class

End Namespace
