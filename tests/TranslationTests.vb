Imports System.Threading
Imports ValteVio
Imports ValteVio.NEnums
Imports Xunit

Public Class TranslationTests
    <Fact>
    Public Sub LooksUpATextWithAndWithoutALanguage()
        ' Both cultures are saved here and restored in Finally, because mSet changes them on the
        ' current thread and would otherwise leak into later tests.
        Dim vCulture = Thread.CurrentThread.CurrentCulture, vUiCulture = Thread.CurrentThread.CurrentUICulture
        Try
            NControllers.Language.mSet(ELanguage.NL)
            ' ELanguage.NL sets both the culture and the UI culture to nl-NL.
            Assert.Equal("nl-NL", Thread.CurrentThread.CurrentCulture.Name)
            Assert.Equal("nl-NL", Thread.CurrentThread.CurrentUICulture.Name)

            Assert.Equal("Communication ok network", Translation.mGet(ETranslation.COMMUNICATION_OK_NETWORK))
            ' This lookup passes an explicit language instead of using the thread's language.
            Assert.Equal("Weeksheet wizard currentstep", Translation.mGet(ETranslation.WEEKSHEET_WIZARD_CURRENTSTEP, ELanguage.DE))
            Assert.Equal("Communication ok network", Language.COMMUNICATION_OK_NETWORK)
        Finally
            Thread.CurrentThread.CurrentCulture = vCulture
            Thread.CurrentThread.CurrentUICulture = vUiCulture
        End Try
    End Sub
End Class
