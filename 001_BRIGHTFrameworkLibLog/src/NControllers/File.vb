Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports BRIGHT_Framework_Lib_Log.NModels

Namespace NControllers
    ''' <summary>
    ''' Controller to load and save Log File
    ''' </summary>
    ''' <remarks></remarks>
    Public Class File
        'List of folders already cleaned
        Private _cleanup As IList(Of String) = New List(Of String)

        Protected Friend Sub New()
        End Sub

        ''' <summary>
        ''' Load a Log File
        ''' </summary>
        ''' <param name="iDate">Date of the needed Log File</param>
        ''' <remarks></remarks>
        Protected Friend Function mGet(ByVal iDate As Date) As NModels.File
            Dim vFileName As String
            Dim vFilePath As String
            Dim vFile As NModels.File = Nothing

            'Obtiene el nombre y la ruta del fichero 
            vFileName = String.Format("{0:yyyyMMdd}", iDate) & ".xml"
            vFilePath = Log.pSettings.mGetFolder().FullName & "\" & vFileName

            'Carga el fichero de log
            If vFile Is Nothing Then vFile = mGet(vFilePath, True)
            If vFile Is Nothing Then
                vFile = New NModels.File
                vFile.pDate = iDate
            End If

            Return vFile
        End Function

        ''' <summary>
        ''' Load a Log File
        ''' </summary>
        ''' <param name="iFilePath">Path of the Log File</param>
        ''' <param name="iInvalidRenameOrRemove">Indicate if the Log File must be renamed or removed if it is not valid</param>
        ''' <remarks></remarks>
        Protected Friend Function mGet(ByVal iFilePath As String, Optional ByVal iInvalidRenameOrRemove As Boolean = False) As NModels.File
            Dim vFile As NModels.File = Nothing
            Dim vException As Exception

            Try
                'Limpieza de ficheros antiguos
                mCleanup()

                'Deserializi el fichero XML cargándolo en el objeto "vFile"
                If System.IO.File.Exists(iFilePath) Then
                    Using vFileStream As New FileStream(iFilePath, FileMode.Open)
                        Dim vXmlSerializer As XmlSerializer
                        Dim vXmlReaderSettings As New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing}

                        vXmlSerializer = New XmlSerializer(GetType(NModels.File))
                        vFile = vXmlSerializer.Deserialize(XmlReader.Create(vFileStream, vXmlReaderSettings))
                    End Using
                End If
            Catch vIOException As IOException
                Throw
            Catch vException
                If iInvalidRenameOrRemove Then
                    'Intenta renombrar el fichero con sufijo "invalid-HHmmss"
                    Try
                        System.IO.File.Move(iFilePath, iFilePath.Substring(0, iFilePath.Length - 4) & "-invalid-" & String.Format("{0:HHmmss}", DateTime.Now) & ".xml")
                    Catch vException
                        'Si no puede renombrarlo, intenta borrarlo
                        Try
                            System.IO.File.Delete(iFilePath)
                        Catch vException
                        End Try
                    End Try
                End If
            End Try

            Return vFile
        End Function

        ''' <summary>
        ''' Save a Log File
        ''' </summary>
        ''' <param name="iFile">Log File to save</param>
        ''' <remarks></remarks>
        Protected Friend Sub mSave(ByVal iFile As NModels.File)
            Dim vFileName As String
            Dim vFilePath As String

            'Obtiene el nombre y la ruta del fichero 
            vFileName = String.Format("{0:yyyyMMdd}", iFile.pDate) & ".xml"
            vFilePath = Log.pSettings.mGetFolder().FullName & "\" & vFileName

            'Serializa el objeto "vFile" en formato XML guardándolo en el fichero
            Using vStreamWriter As New StreamWriter(vFilePath)
                Dim vXmlSerializer As New XmlSerializer(iFile.GetType())

                vXmlSerializer.Serialize(vStreamWriter, iFile)
                vStreamWriter.Flush()
            End Using
        End Sub

        ''' <summary>
        ''' Remove old Log Files
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub mCleanup()
            Dim vFolder As DirectoryInfo
            Dim vBorder As Date
            Dim vDate As Date
            Dim vFile As FileInfo
            Dim vException As Exception

            Try
                'Make sure that the cleanup is not done more than one time by folder
                vFolder = Log.pSettings.mGetFolder()
                If _cleanup.Contains(vFolder.FullName) Then Exit Try
                _cleanup.Add(vFolder.FullName)

                'Obtiene la fecha de corte
                vBorder = Date.Now.AddDays(-Log.pSettings.pHistory).Date

                'Loops XML log files in folder
                For Each vFile In vFolder.GetFiles("*.xml")
                    'Check file name length
                    If vFile.Name.Length < 8 Then Continue For
                    'Check file name is conform
                    If Not IsNumeric(vFile.Name.Substring(0, 8)) Then Continue For

                    'Parse file date
                    vDate = DateTime.ParseExact(vFile.Name.Substring(0, 8), "yyyyMMdd", Nothing)
                    'Check if the log file is older than the border for history
                    If vDate >= vBorder Then Continue For

                    'Delete file
                    Try
                        vFile.Delete()
                    Catch vException
                    End Try
                Next
            Catch vException
            End Try
        End Sub
    End Class
End Namespace
