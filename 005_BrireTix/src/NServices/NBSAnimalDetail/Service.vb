' Client for an animal detail web service at a fixed URL, built on a shared ServiceReference base.
' mGetAnimalDetails sends the request through a connection from mGetConnection, which links that
' connection back to this instance. mIsAvailable sends a fixed cattle lookup and reports whether
' the round trip succeeded.
Imports BrireTix.NServices.NBSAnimalDetail.NEnums
Imports BrireTix.NServices.NBSAnimalDetail.NModels
Imports BrireTix.NServices.NCommon.NEnums

Namespace NServices.NBSAnimalDetail

  Public Class Service
    Inherits NCommon.ServiceReference(Of NServices.Service)

    Public Sub New()
      Me.mSetUrl("https://portal.vendor.example/AnimalDetail.bs")
    End Sub

    Public Overridable Function mGetAnimalDetails(ByVal iRequest As AnimalDetailRequest) As AnimalDetailResponse
      Return mGetConnection().mGetAnimalDetails(iRequest)
    End Function

    Public Overrides Function mIsAvailable() As Boolean
      Dim pIsAvailable As Boolean = False
      Try
        Dim pRequest As AnimalDetailRequest = New AnimalDetailRequest()
        pRequest.AnimalGroup = EAnimalGroup.CATTLE
        pRequest.AnimalTagCountry = "NL"
        pRequest.AnimalTagNumber = "123456782"
        Dim pResponse As AnimalDetailResponse = mGetAnimalDetails(pRequest)
        ' A response with no state counts as available. One with a state must report SERVICE or
        ' ERROR.
        If pResponse.pState.pHasValue Then
          If pResponse.pState.pEnum = EResponseState.SERVICE = True _
            OrElse pResponse.pState.pEnum = EResponseState.ERROR = True Then
          Else
            ' This is caught just below, so the method returns False.
            Throw New Exception("Invalid result")
          End If
        End If
        pIsAvailable = True
      Catch pException As Exception

      End Try
      Return pIsAvailable
    End Function

    Protected Overrides Function mGetConnection() As NServices.Service
      Dim pConnection As NServices.Service = MyBase.mGetConnection()
      pConnection.pService = Me
      Return pConnection
    End Function

  End Class

End Namespace
