' Holds the location and content of one object in the store. The container, an optional folder and
' the stored file name together form the object's path. The original file name and the byte
' content travel alongside, for uploads and for naming downloads.
Namespace NServices.NObjectStore.NModels
    Public Class File
        Private _pFileName As String
        Private _pOriginalFileName As String
        Private _pContainer As String
        Private _pFolder As String
        Private _pBytes As Byte()

        Public Property pFileName As String
            Get
                Return _pFileName
            End Get
            Set(value As String)
                _pFileName = value
            End Set
        End Property

        ''' <summary>
        ''' When set, Service.mGetTempUrl appends this URL-escaped as the filename query parameter.
        ''' It is never part of the object's path.
        ''' </summary>
        Public Property pOriginalFileName As String
            Get
                Return _pOriginalFileName
            End Get
            Set(value As String)
                _pOriginalFileName = value
            End Set
        End Property

        Public Property pContainer As String
            Get
                Return _pContainer
            End Get
            Set(value As String)
                _pContainer = value
            End Set
        End Property

        Public Property pFolder As String
            Get
                Return _pFolder
            End Get
            Set(value As String)
                _pFolder = value
            End Set
        End Property

        Public Property pBytes As Byte()
            Get
                Return _pBytes
            End Get
            Set(value As Byte())
                _pBytes = value
            End Set
        End Property

        ''' <summary>
        ''' Builds a new File from this instance's own values. The byte array is assigned by
        ''' reference, so both objects share one array, and a change to its elements shows in both.
        ''' </summary>
        Public Function mClone(iFile As File) As File
            Return New File With {.pFolder = Me.pFolder, .pFileName = Me.pFileName, .pContainer = Me.pContainer, .pOriginalFileName = Me.pOriginalFileName, .pBytes = Me.pBytes}
        End Function
    End Class
End Namespace
