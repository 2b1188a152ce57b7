Imports System.IO
Imports System.Reflection
Imports System.Xml.Serialization
Imports BRIGHT_Framework_Lib_Log.NEnums

Namespace NModels
    ''' <summary>
    ''' Represents a Log Item
    ''' </summary>
    ''' <remarks></remarks>
    <XmlInclude(GetType(NItems.Web))>
    Public Class Item
        'GUID of the Log Item
        Private _guid As String = Guid.NewGuid().ToString()
        'Date and Time of the Log Item
        Private _dateTime As DateTime = DateTime.Now
        'Application of the Log Item
        Private _application As String
        'State of the Log Item
        Private _state As EState
        'Message of the Log Item
        Private _message As String
        'Stack trace of the Log Item
        Private _stack As String

        Public Sub New()
            mInitApplication()
        End Sub

        ''' <summary>
        ''' Init application information
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub mInitApplication()
            Dim vFileExe As FileInfo
            Dim vFolderExe As DirectoryInfo
            Dim vCodeBase As Uri
            Dim vFile As FileInfo
            Dim vAssembly As Assembly
            Dim vException As Exception

            Try
                Me._application = ""
                vCodeBase = New Uri(Assembly.GetExecutingAssembly().GetName().CodeBase)
                vFileExe = New FileInfo(vCodeBase.LocalPath)
                vFolderExe = vFileExe.Directory

                For Each vFile In vFolderExe.GetFiles("*.*")
                    Try
                        If vFile.Extension.ToLower() <> ".dll" AndAlso vFile.Extension.ToLower() <> ".exe" Then Continue For

                        vAssembly = System.Reflection.Assembly.LoadFrom(vFile.FullName)
                        Me._application &= vFile.Name & " (" & vAssembly.GetName().Version.ToString() & ")" & vbNewLine
                    Catch vException
                        Me._application &= vFile.Name & " (FAILED)" & vbNewLine
                    End Try
                Next
            Catch vException
            End Try
        End Sub

        ''' <summary>
        ''' GUID of the Log Item
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pGUID As String
            Get
                Return Me._guid
            End Get
            Set(ByVal iValue As String)
                Me._guid = iValue
            End Set
        End Property

        ''' <summary>
        ''' Date and Time of the Log Item
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pDateTime As DateTime
            Get
                Return Me._dateTime
            End Get
            Set(ByVal iValue As DateTime)
                Me._dateTime = iValue
            End Set
        End Property

        ''' <summary>
        ''' Application of the Log Item
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pApplication As String
            Get
                Return Me._application
            End Get
            Set(ByVal iValue As String)
                Me._application = iValue
            End Set
        End Property

        ''' <summary>
        ''' State of the Log Item
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pState As EState
            Get
                Return Me._state
            End Get
            Set(ByVal iValue As EState)
                Me._state = iValue
            End Set
        End Property

        ''' <summary>
        ''' Message of the Log Item
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pMessage As String
            Get
                Return Me._message
            End Get
            Set(ByVal iValue As String)
                Me._message = iValue
            End Set
        End Property

        ''' <summary>
        ''' Stack trace of the Log Item
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pStack As String
            Get
                Return Me._stack
            End Get
            Set(ByVal iValue As String)
                Me._stack = iValue
            End Set
        End Property
    End Class
End Namespace
