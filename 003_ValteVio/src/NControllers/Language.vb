' Maps a few ELanguage values to fixed regional cultures. It either applies one to the calling
' thread or just returns it. mSet sends every language without its own case to en-GB, including
' DEFAULT and EN. mGetGlobalization instead returns the thread's UI culture for DEFAULT and
' Nothing for unlisted languages. Culture settings are per thread, so mSet affects only the
' caller's thread.
Imports System.Globalization
Imports System.Threading
Imports ValteVio.NEnums

Namespace NControllers
Public Class Language
    ''' <summary>
    ''' Set Current Globalization to the Iso 639 Language (ELanguage)
    ''' </summary>
    ''' <param name="iLangauge">The Language to set</param>
    ''' <remarks></remarks>
    Public Shared Sub mSet(ByVal iLangauge As ELanguage)
        Dim mCultureInfo As CultureInfo = Nothing
        Select Case iLangauge
            Case ELanguage.NL
                mCultureInfo = CultureInfo.GetCultureInfo("nl-NL")
            Case ELanguage.DE
                mCultureInfo = CultureInfo.GetCultureInfo("de-DE")
            Case ELanguage.FR
                mCultureInfo = CultureInfo.GetCultureInfo("fr-FR")
            ' Catches DEFAULT, EN and every other member, so mSet(ELanguage.ES) also yields en-GB.
            Case Else
                mCultureInfo = CultureInfo.GetCultureInfo("en-GB")
        End Select

        ' Setting both cultures makes date and number formatting and resource lookups follow the
        ' same language.
        Thread.CurrentThread.CurrentCulture = mCultureInfo
        Thread.CurrentThread.CurrentUICulture = mCultureInfo
    End Sub

    ''' <summary>
    ''' Retrieve current CultureInformation based on the Iso 639 Language (ELanguage)
    ''' </summary>
    ''' <param name="iLanguage">The ELanguage to retrieve the CultureInformation of</param>
    ''' <returns>The CultureInformation</returns>
    ''' <remarks></remarks>
    Public Shared Function mGetGlobalization(Optional ByVal iLanguage As ELanguage = ELanguage.DEFAULT) As CultureInfo
        Dim mCurrentCultureInfo As CultureInfo = Nothing

        Select Case iLanguage
            Case ELanguage.DEFAULT
                ' DEFAULT returns the UI culture, the one resource lookups use, not
                ' CurrentCulture.
                mCurrentCultureInfo = Thread.CurrentThread.CurrentUICulture
            Case ELanguage.NL
                mCurrentCultureInfo = CultureInfo.GetCultureInfo("nl-NL")
            Case ELanguage.EN
                mCurrentCultureInfo = CultureInfo.GetCultureInfo("en-GB")
            Case ELanguage.DE
                mCurrentCultureInfo = CultureInfo.GetCultureInfo("de-DE")
            Case ELanguage.FR
                mCurrentCultureInfo = CultureInfo.GetCultureInfo("fr-FR")
        End Select

        ' For an unlisted language such as ES, no case assigns a value, so Nothing is returned.
        Return mCurrentCultureInfo
    End Function

End Class
End Namespace
