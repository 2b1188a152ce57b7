Imports System.IO
Imports System.Reflection

Namespace NModels
    ''' <summary>
    ''' Class that represents the settings of the Log
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Settings
        'Folder to store log files. Default will be Log subfolder in current folder
        Private _folder As String = Nothing
        'Number of days to keep log files
        Private _history As Integer = 30

        '''<summary>
        ''' Gets the log folder
        '''</summary>
        ''' <returns>The DirectoryInfo of the log folder</returns>
        ''' <remarks></remarks>
        Protected Friend Function mGetFolder() As DirectoryInfo
            Dim vFolder As String
            Dim vResult As DirectoryInfo = Nothing

            vFolder = Me._folder
            If vFolder Is Nothing Then vFolder = System.IO.Path.GetDirectoryName(New Uri(Assembly.GetExecutingAssembly().GetName().CodeBase).LocalPath) & "\Log"

            If vFolder.StartsWith("file:\") Then
                vFolder = vFolder.Substring(6)
            End If

            vResult = New DirectoryInfo(vFolder)
            If Not vResult.Exists Then vResult.Create()

            Return vResult
        End Function

        ''' <summary>
        ''' Folder to store log files
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pFolder As String
            Get
                Return Me._folder
            End Get
            Set(ByVal iValue As String)
                Me._folder = iValue
            End Set
        End Property

        ''' <summary>
        ''' Number of days to keep log files
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pHistory As Integer
            Get
                Return Me._history
            End Get
            Set(ByVal iValue As Integer)
                Me._history = iValue
            End Set
        End Property
    End Class
End Namespace
