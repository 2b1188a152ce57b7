' Starts every stand-in and prints each one's URL: `mono StandIns.exe [port]`.
Module Program
    Sub Main(iArgs As String())
        Dim vHost = Host.mStart(If(iArgs.Length > 0, CInt(iArgs(0)), 0))
        For Each vHandler In vHost.pHandlers
            Console.WriteLine("{0,-30} {1}{2}", vHandler.GetType().Name, vHost.pBaseUrl, vHandler.pPath)
        Next
        Console.WriteLine("Press Enter to stop.")
        Console.ReadLine()
        vHost.mStop()
    End Sub
End Module
