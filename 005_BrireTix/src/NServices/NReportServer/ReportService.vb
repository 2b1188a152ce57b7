' Wraps the report server SOAP proxy from the base web service class and keeps its own copy of the
' URL and login, so it can derive the server root URL and hand out credentials. Every server call
' goes through mGetConnection, which gives the proxy credentials only when it has none yet. A
' stored username yields a NetworkCredential, otherwise the process's default credentials are
' used. mGetReports lists visible reports under a path, and mIsAvailable treats any successful
' ListJobs call as reachable.
Namespace NServices.NReportServer

	Public Class ReportService
		Inherits NCommon.WebService(Of BrireTix.ref.com.microsoft.reportserver.ReportingService2010)

		' STATIC

		' DYNAMIC

		Private _url As String
		Private _username As String
		Private _password As String


		' CONSTRUCTORS
		Public Sub New()

		End Sub


		' SETTERS
		Public Overrides Sub mSetUrl(iUrl As String)
			MyBase.mSetUrl(iUrl)

			_url = iUrl
		End Sub
		Public Overrides Sub mSetAuthentication(iUsername As String, iPassword As String)
			_username = iUsername
			_password = iPassword

			MyBase.mSetAuthentication(iUsername, iPassword)
		End Sub


		' FUNCTIONS
		Public Function mGetReports(iItemPath As String, Optional iRecursiveYN As Boolean = False) As List(Of String)
			Dim lResult As IList = New List(Of String)

			Try
				Dim lItems As BrireTix.ref.com.microsoft.reportserver.CatalogItem() = mGetConnection().ListChildren(iItemPath, iRecursiveYN)
				For Each lItem In lItems
					If Not lItem.Hidden Then
						' Type names are compared case-insensitively, so only reports and linked
						' reports are kept; folders, data sources and other catalog items are
						' skipped.
						If String.Equals(lItem.TypeName, "report", StringComparison.InvariantCultureIgnoreCase) OrElse String.Equals(lItem.TypeName, "linkedreport", StringComparison.InvariantCultureIgnoreCase) Then
							lResult.Add(lItem.Name)
						End If
					End If
				Next
			Catch ex As Exception
				' Names added before a failure are still returned, so a caller may get a partial
				' or empty list instead of an exception.
				mLog(ex)
			End Try

			Return lResult
		End Function
		Public Function mGetReportServerUrl() As String
			Dim lUrl = _url
			' Only the last path segment ending in .asmx is removed, so a URL ending in
			' /ReportServer/ReportService2010.asmx comes back ending in /ReportServer/; a Nothing
			' URL is returned as Nothing.
			If Not lUrl Is Nothing AndAlso lUrl.ToLower().EndsWith(".asmx") Then
				lUrl = System.Text.RegularExpressions.Regex.Replace(lUrl, "[^/]+\.asmx$", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
			End If

			Return lUrl
		End Function
		Public Function mGetCredentials() As System.Net.ICredentials
			Dim lCredentials As System.Net.ICredentials = Nothing
			' An empty or missing username falls back to the default credentials even if a
			' password was stored.
			If Not String.IsNullOrEmpty(_username) Then
				lCredentials = New System.Net.NetworkCredential(_username, _password)
			End If

			If lCredentials Is Nothing Then
				lCredentials = System.Net.CredentialCache.DefaultCredentials
			End If

			Return lCredentials
		End Function
		Public Overrides Function mIsAvailable() As Boolean
			Dim lSuccessYN As Boolean = False

			Try
				mGetConnection().ListJobs()

				lSuccessYN = True
			Catch ex As Exception
				' use default lSuccessYN = False
			End Try

			Return lSuccessYN
		End Function

		' OVERRIDES
		Protected Overrides Function mGetConnection() As BrireTix.ref.com.microsoft.reportserver.ReportingService2010
			Dim lReport = MyBase.mGetConnection()

			' Credentials already present on the proxy are left untouched, so these are applied
			' only to a proxy that has none.
			If lReport.Credentials Is Nothing Then
				lReport.Credentials = mGetCredentials()
			End If

			Return lReport
		End Function

	End Class

End Namespace
