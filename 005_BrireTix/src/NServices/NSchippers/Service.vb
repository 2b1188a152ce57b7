' Thin facade over the ServiceReference base: each call fetches the inner client through
' mGetConnection and delegates to it. mIsAvailable sends an unfiltered data request and reports
' False on any exception or Nothing result.
Namespace NServices.NSchippers

	Public Class Service
		Inherits NCommon.ServiceReference(Of NServices.Service)

		' STATIC

		' DYNAMIC

		' CONSTRUCTORS 

		' SETTERS

		' FUNCTIONS
		Public Function mGetOverview(iRequest As NModels.OverviewRequest) As NModels.OverviewResponse
			Return mGetConnection().mGetOverview(iRequest)
		End Function
		Public Function mGetData(iRequest As NModels.DataRequest) As NModels.DataResponse
			Return mGetConnection().mGetData(iRequest)
		End Function
		Public Overrides Function mIsAvailable() As Boolean
			Dim lSuccessYN As Boolean = False

			Try
				Dim lAnimal = mGetData(New NSchippers.NModels.DataRequest())

				If lAnimal Is Nothing Then
					Throw New Exception("No data returned")
				End If

				lSuccessYN = True
			Catch ex As Exception
				' use default lSuccessYN = False
			End Try

			Return lSuccessYN
		End Function

		' OVERRIDES
		Protected Overrides Function mGetConnection() As NServices.Service
			Dim lService = MyBase.mGetConnection()
			' Handing the inner client this instance lets its download step read pUsername and
			' pPassword for Basic authentication.
			lService.pService = Me

			Return lService
		End Function

	End Class

End Namespace
