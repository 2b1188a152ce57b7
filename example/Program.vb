Imports System.IO
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BrireTix.NServices
Imports DorriVio
Imports ValteVio
Imports ValteVio.NEnums

' The libraries' example: writes a log entry and reads the day's file back, looks up a text,
' lists a folder on an FTP server and, when given, checks a VAT number with the checkVat service.
' Arguments: FTP URL, user, password[, checkVat URL, VAT number with its country code (BE0123456749)].
Module Program
    Function Main(iArgs As String()) As Integer
        If iArgs.Length < 3 OrElse iArgs.Length = 4 Then
            Console.WriteLine("usage: mono Example.exe ftp://HOST:PORT/ USER PASSWORD [CHECKVAT_URL VAT_NUMBER]")
            Return 1
        End If

        ' The log's default folder is Log beside the library.
        Dim vLogFile = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Log).Assembly.CodeBase).LocalPath), "Log", Date.Now.ToString("yyyyMMdd") & ".xml")
        Log.mWrite(EState.INFO, "Example started")
        Dim vItems = Log.mRead(vLogFile).pItems
        Console.WriteLine("Log: wrote an entry; {0} holds {1} entries, the last: {2} {3}", vLogFile, vItems.Count, vItems.Last().pState, vItems.Last().pMessage)

        Console.WriteLine("Text: COMMUNICATION_OK_NETWORK in English is ""{0}""", Translation.mGet(ETranslation.COMMUNICATION_OK_NETWORK, ELanguage.EN))

        Dim vFtp As New Ftp(iArgs(0), iArgs(1), iArgs(2))
        Dim vFiles = vFtp.mGetFiles("/", True)
        Console.WriteLine("FTP: {0} lists {1} entries (with subfolders)", iArgs(0), vFiles.Count)
        For Each vFile In vFiles
            Console.WriteLine("  {0:yyyy-MM-dd HH:mm}  {1,-6} {2,10}  {3}", vFile.pDateTime, vFile.pType, vFile.pSize, vFile.pPath)
        Next

        If iArgs.Length >= 5 Then
            ' Set up as a program does it; the first two letters of the number are its country code.
            Dim vCheckVat As New NCheckVat.Service()
            vCheckVat.mSetUrl(iArgs(3))
            vCheckVat.mInit()
            Dim vVat = vCheckVat.mCheckVat(iArgs(4).Substring(0, 2), iArgs(4).Substring(2))
            Console.WriteLine("CheckVat: {0}{1} is {2}valid; name: {3}; address: {4}", vVat.pCountryCode, vVat.pVatNumber, If(vVat.pValid, "", "not "), vVat.pName, If(vVat.pAddress, "").Replace(vbLf, ", "))
        End If
        Return 0
    End Function
End Module
