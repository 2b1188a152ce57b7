Imports System.IO
Imports System.Reflection

Namespace NCollectors
Public Class Assembly

    ''' <summary>
    ''' Stays Nothing until a build finishes, so a build that throws is tried again on the next
    ''' call.
    ''' </summary>
    Private Shared _cache As String

    Public Shared Function mGet() As String

        Try
            If _cache Is Nothing Then

                Dim tAssemblyName As AssemblyName = GetType(Assembly).Assembly.GetName()
                Dim tUri As New Uri(tAssemblyName.CodeBase)
                ' The reference folder is the local-path form of the code base URI of the assembly
                ' that contains this class.
                Dim tPath As String = Path.GetDirectoryName(tUri.LocalPath)
                ' List all the assemblies that are in the same folder as this one.
                Dim tAssemblies As New List(Of String)()
                For Each tItem In AppDomain.CurrentDomain.GetAssemblies()
                    ' Dynamic assemblies are skipped because they have no file on disk to compare
                    ' with the folder.
                    If tItem.IsDynamic Then Continue For
                    Dim tName As AssemblyName = tItem.GetName()
                    Dim tCodeBase As New Uri(tName.CodeBase)
                    ' The prefix is compared ignoring case, so files in subfolders of the
                    ' reference folder also match.
                    If (tCodeBase.LocalPath.ToLower().StartsWith(tPath.ToLower())) Then
                        tAssemblies.Add(String.Format("{0} ({1})", tName.Name, tName.Version.ToString()))
                    End If
                Next
                _cache = String.Join(",", tAssemblies.ToArray())
            End If

        Catch tException As Exception

            ' Sorry I caused you this useless exception.

        End Try

        ' If the first build threw before the cache was set, the result is Nothing.
        If _cache IsNot Nothing Then
            Return _cache
        End If

        Return Nothing

    End Function

End Class
End Namespace
