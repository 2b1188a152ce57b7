Imports System.Resources
Imports System.Globalization
Imports ValteVio.NControllers
Imports ValteVio.NEnums

Public Class Translation

''' <summary>
''' With ThreadStatic, the initializer runs only on the first thread that touches the class, so
''' other threads start with Nothing.
''' </summary>
<ThreadStatic()> Private Shared _manager As ResourceManager = _
        New ResourceManager(GetType(Language))

    ''' <summary>
    ''' Get the Translated String of the desired string, with the current Globalization or the Globalization based on the
    ''' chosen iLanguage
    ''' </summary>
    ''' <param name="iTranslation">The Translation to Retrieve</param>
    ''' <param name="iLanguage">The Language to Retrieve(Optional)</param>
    ''' <returns>The Translated String of the Language</returns>
    ''' <remarks></remarks>
    Public Shared Function mGet(ByVal iTranslation As ETranslation, Optional ByVal iLanguage As ELanguage = ELanguage.DEFAULT) As String
        Dim mMessageString As String = Nothing

        If _manager Is Nothing Then
            _manager = New ResourceManager(GetType(Language))
        End If

        'Check if default, if yes no threading culture setup, else setup culture
        If iLanguage = ELanguage.DEFAULT Then
            ' The key is the ETranslation member name, looked up in CurrentUICulture. A missing
            ' key yields Nothing.
            mMessageString = _manager.GetString(iTranslation.ToString)
        End If

        If iLanguage <> ELanguage.DEFAULT Then
            Dim mCulture As CultureInfo = NControllers.Language.mGetGlobalization(iLanguage)
            ' A Nothing culture from an unmapped language also resolves against CurrentUICulture.
            mMessageString = _manager.GetString(iTranslation.ToString, mCulture)
        End If

        Return mMessageString
    End Function
End Class
