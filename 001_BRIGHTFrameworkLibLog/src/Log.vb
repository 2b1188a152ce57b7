Imports BRIGHT_Framework_Lib_Log.NControllers
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BRIGHT_Framework_Lib_Log.NModels

''' <summary>
''' Static class to keep log
''' </summary>
''' <remarks></remarks>
Public Class Log
    Private Shared _lock As Object = New Object
    Private Shared _settings As NModels.Settings = New NModels.Settings
    Private Shared _fileController As NControllers.File = New NControllers.File
    Private Shared _itemController As NControllers.Item = New NControllers.Item

    ''' <summary>
    ''' Write a message in the Log
    ''' </summary>
    ''' <param name="iState">State of the Log Item</param>
    ''' <param name="iMessage">Message of the Log Item</param>
    ''' <returns>The Log Item written</returns>
    ''' <remarks></remarks>
    Public Shared Function mWrite(ByVal iState As EState, ByVal iMessage As String) As NModels.Item
        Dim vItem As NModels.Item = Nothing
        Dim vException As Exception

        SyncLock _lock
            Try
                vItem = _itemController.mCreate(iState, iMessage)
                mAdd(vItem)
            Catch vException
            End Try
        End SyncLock

        Return vItem
    End Function

    ''' <summary>
    ''' Write an exception in the Log
    ''' </summary>
    ''' <param name="iState">State of the Log Item</param>
    ''' <param name="iException">Exception of the Log Item</param>
    ''' <returns>The Log Item written</returns>
    ''' <remarks></remarks>
    Public Shared Function mWrite(ByVal iState As EState, ByVal iException As Exception) As Object
        Dim vItem As NModels.Item = Nothing
        Dim vException As Exception

        SyncLock _lock
            Try
                vItem = _itemController.mCreate(iState, iException)
                mAdd(vItem)
            Catch vException
            End Try
        End SyncLock

        Return vItem
    End Function

    ''' <summary>
    ''' Read a Log File
    ''' </summary>
    ''' <param name="iPath">Path of the Log File</param>
    ''' <returns>The Log File</returns>
    ''' <remarks></remarks>
    Public Shared Function mRead(ByVal iPath As String) As NModels.File
        Dim vFile As NModels.File = Nothing
        Dim vException As Exception

        SyncLock _lock
            Try
                vFile = _fileController.mGet(iPath, False)
            Catch vException
            End Try
        End SyncLock

        Return vFile
    End Function

    ''' <summary>
    ''' Add a Log Item to the Log File of its date
    ''' </summary>
    ''' <param name="iItem">Log Item to add</param>
    ''' <remarks></remarks>
    Private Shared Sub mAdd(ByVal iItem As NModels.Item)
        Dim vFile As NModels.File

        SyncLock _fileController
            vFile = _fileController.mGet(iItem.pDateTime)
            vFile.pItems.Add(iItem)
            _fileController.mSave(vFile)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Settings of the Log
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property pSettings As NModels.Settings
        Get
            Return _settings
        End Get
    End Property
End Class
