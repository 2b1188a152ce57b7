' Process-wide SOAP logging settings kept in shared fields; setting the folder creates it on disk
' first, and only then stores the path.
Namespace NServices
	Public Class Settings

		' STATIC
		Private Shared _soapLogEnabled As Boolean
		Private Shared _soapLogFolder As String


		' DYNAMIC


		' CONSTRUCTORS
		Public Sub New()

		End Sub


		' SETTERS
		Private Shared Sub mSetSoapLogFolder(iFolder As String)
			' CreateDirectory also creates missing parent folders; if it throws, the stored folder
			' keeps its previous value.
			If Not IO.Directory.Exists(iFolder) Then
				IO.Directory.CreateDirectory(iFolder)
			End If

			_soapLogFolder = iFolder
		End Sub


		' PROPERTIES
		Public Shared Property pSoapLogEnabled As Boolean
			Get
				Return _soapLogEnabled
			End Get
			Set(value As Boolean)
				_soapLogEnabled = value
			End Set
		End Property
		Public Shared Property pSoapLogFolder As String
			Get
				Return _soapLogFolder
			End Get
			Set(value As String)
				mSetSoapLogFolder(value)
			End Set
		End Property


		' FUNCTIONS 

	End Class
End Namespace
