Namespace NServices.NHiTier.NModels
    ' ---------------------------------------------------------------
    ' ** CLASS ** cHitComZeil
    ' <DESCRIPTION>
    ' Diese Klasse enthaelt alle Eigenheiten der HIT-Syntax und
    ' beschreibt die auszutauschenden Informationen.
    ' Die Aufgabe von cHitComZeil ist einerseits das 'Parsing' von
    ' Message-Levels und anderseits die Uebertragung der Informationen
    ' in besonderen Feldern (Form-, Menge- und Menuefelder).
    ' </DESCRIPTION>
    ' ---------------------------------------------------------------

#Region "HitComZeil"

    ''' <summary>
    ''' One reply line of the HIT text protocol, split at ":" into four parts: intro, result, object
    ''' and text. Example "%12+3%4:0/0:MELD/F1;F2:a;b" gives Kenner "%", HauptNummer 12, UnterNummer
    ''' 3, AntwortNummer 4, Schwere 0, Code 0, Meldung "MELD", field names F1 and F2, and values a
    ''' and b. A part that fails to parse stops the remaining parts, so their members keep default
    ''' values.
    ''' </summary>
    Public Class HitComZeil

#Region "Members"

        ' *****************************************************************
        ' * Diese Member werden in ParseLine des Objekts gesetzt.
        ' * Sie sind nur dort gueltig und weiterverwendbar.
        ' *****************************************************************
        Public tHauptTeile() As String      ' Teile des Parse-Strings
        Public lThisAntwortKenner As String      '(1) : Kenner der Antwort = '%' oder '='
        Public lThisUnterNummer As Integer = scintLeer          '%(n)+n: Nummer der Unterantwort; -1 = no subanswer
        Public lThisAntwortNummer As Integer = scintLeer        '%n+(n): Nummer der Antwort; -1 = no subanswer
        Public lThisAntwortSchwere As Integer   ':(n)/n: Schwere der Antwort; nur zu Teil 2: 0 = hoechste, 2 = zweithoechste
        Public lThisAntwortCode As Integer      ':n/(n): Nummer des Antwort-Codes;
        Public lThisAntwortText As String      ':n/n:(abcd): Text-String mit Code,Meldungstext,Menge=Anzahlfelder;Felderinhalt;...
        Public lThisAntwordFelder() As String      ' gesplitteter Antworttext
        Public lThisHauptNummer As Integer          '(n)+n%(n): Nummer des Hauptbefehls; -1 = no Main-Command

        ' *****************************************************************
        ' * Weitere eigene Member
        ' *****************************************************************
        Public lThisMeldung As String      ' Meldungs-String der Antwort
        Public lThisFeldname() As String      '    -- " --                mit Formularfeldnamen
        Public lThisFeldnameAnz As Integer          '    -- " --               Anzahl der Formular- und Felder
        Public lFelher As String
        Public lSchwere As Integer '0 = keine ,1 = Warning ,2 = Error
        Public lMaxSchwere As Integer '0 = keine ,1 = Warning ,2 = Error

#End Region

#Region "Variables"

        ''' <summary>
        ''' Only read when this line's object part is empty, to take over the previous line's
        ''' message and field names.
        ''' </summary>
        Private _prevHitComZeil As HitComZeil = Nothing

#End Region

#Region "Constants"

        ' **************************************************
        ' * Symbolische Konstante
        ' **************************************************
        Private Const scintLeer As Integer = -1                'Symbolcode fuer "Keinen Wert"
        Private Const scchrDoppelPunkt As String = ":"       'Doppelpunkt
        Private Const scchrForwardSlash As String = "/"       'Forward Slash
        Private Const scchrBefehlTrenner As String = "+"       'Trenner im Befehl
        Private Const scchrAntwortTrenner As String = "%"       'Trenner in der Antwort
        Private Const scchrCsvTrenner As String = ";"       'Trenner fuer mehrere Werte
        Private Const scchrAntwortContinued As String = "%"       'Weitere Antworten folgen
        Private Const scchrAntwortFinal As String = "="       'Dies ist die letzte Antwort
        Private Const scbyteVerboseAntwObjekt As Integer = 1  'Fuer die verbose Ausgabe
        '                                       'Antwort mit reinem Objektteil erzeugen
        Private Const scbyteVerboseAntwText As Integer = 2      'Fuer die verbose Ausgabe
        '                                       'Antwort mit reinem Textteil erzeugen
        Private Const scbyteVerboseAntwBoth As Integer = 3      'Fuer die verbose Ausgabe
        '                                       'Antwort mit Text- und Objektteil erzeugen
#End Region

#Region "Constructors"

        ' =================================================================
        ' ** CONSTRUCTOR ** New(ByVal resultZeil As String)
        ' <SUB*>
        ' Construktor fuer die Klasse cHitComZeil
        ' </SUB>
        ' <PARAMETER>
        ' resultZeil : String = Anweisungs- oder Befehlzeile nach der
        ' Syntax des HIT-Protokolls.
        ' preHitComZeil: HitComZeil = Previous HitCom Message
        ' </PARAMETER>
        ' =================================================================

#Region "Sub New"

        ''' <summary>
        ''' iPreviousHitcomZeil lets a continuation line with an empty object part reuse the message
        ''' and field names of the line passed in.
        ''' </summary>
        Public Sub New(ByVal resultZeil As String, Optional ByVal iPreviousHitcomZeil As HitComZeil = Nothing)

            ' ********************************************
            ' * Parse den angegebenen Resultstring
            ' ********************************************
            Dim strFM As String
            ' Must be assigned before parsing, because strAntwortParseObject reads it.
            _prevHitComZeil = iPreviousHitcomZeil

            ' Empty on success, otherwise the error text; parse errors are returned as text, not
            ' raised.
            strFM = strAntwortParseString(resultZeil)
            If Len(strFM) = 0 Then
                debugOut("Line-Received State: Line=<" & resultZeil & ">")
            Else
                debugOut("Line-Received State: Line=<" & resultZeil & "> FM=<" & strFM & ">")
            End If
            'umspeichern fuer schnelleren Zugriff
            lSchwere = lThisAntwortSchwere
            ' lMaxSchwere starts at 0 in every new instance, so afterwards it equals lSchwere when
            ' that is positive and stays 0 otherwise.
            If lMaxSchwere < lSchwere Then
                lMaxSchwere = lSchwere
            End If
            ' If parsing stopped before the result part, severity is still 0 and nothing is logged
            ' here.
            If lSchwere >= 2 Then debugOut("Schwere: " & lSchwere & "; Kenner: " & lThisAntwortKenner & ";")
        End Sub

#End Region

#End Region

#Region "Methods"

        Private Sub debugOut(ByVal iStr As Object)
        End Sub

        ' =================================================================
        ' ** FUNCTION ** strAntwortParseString(pstrAntwort As String) As String
        ' <FUNCTION>
        ' Interpretiert das uebergebene Resultstringsegment und fuellt weitere
        ' Felder der Klasse aus.
        ' </FUNCTION>
        ' <PARAMETER>
        ' pstrAntwort : String = Hauptbestandteil des Zeilenstrings
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortParseString"
        ''' <summary>
        ''' Returns "" on success or an error text prefixed with the whole line. strHexQuote writes
        ''' ":" as %3A, so quoted values do not add a part.
        ''' </summary>
        Private Function strAntwortParseString(ByVal pstrAntwort As String) As String
            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim strErr As String = ""

            ' ********************************************
            ' * Parse den angegebenen Resultstring
            ' ********************************************
            ReDim tHauptTeile(0)
            SplitTokensToArray(pstrAntwort, tHauptTeile, scchrDoppelPunkt)
            ' Exactly four parts are required (upper bound 3); otherwise no part is parsed and all
            ' members keep their defaults.
            If UBound(tHauptTeile) <> 3 Then strErr = "Falsches Format"
            ' Each step runs only while no error has been reported, so the first failing part
            ' decides the message. A step that exits normally returns Nothing, which VB compares
            ' equal to "".
            If strErr = "" Then strErr = strAntwortParseEinleitung(tHauptTeile(0))
            If strErr = "" Then strErr = strAntwortParseResult(tHauptTeile(1))
            If strErr = "" Then strErr = strAntwortParseObject(tHauptTeile(2))
            If strErr = "" Then strErr = strAntwortParseText(tHauptTeile(3))
            If strErr <> "" Then
                strErr = "Antwort <" & pstrAntwort & "> : " & strErr
            End If
            strAntwortParseString = strErr
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strAntwortParseEinleitung(pStr As String) As String
        ' <FUNCTION>
        ' Interpretiert die Einleitung des Antwortstringsegments und fuellt weitere
        ' Felder der Klasse aus.
        ' </FUNCTION>
        ' <PARAMETER>
        ' pStr : String = Einleitung des Zeilenstrings
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortParseEinleitung"
        ''' <summary>
        ''' Intro syntax: Kenner "%" or "=", main number, optional "+sub", optional "%answer". "=7"
        ''' gives HauptNummer 7; "%12%4" gives 12 and AntwortNummer 4; "%12+3%4" gives 12,
        ''' UnterNummer 3 and AntwortNummer 4. Non-numeric parts make CInt raise and the handler
        ''' return the error text.
        ''' </summary>
        Private Function strAntwortParseEinleitung(ByVal iString As String) As String
            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim intIdxTrenner As Integer = 0
            Dim intIdxAntwort As Integer = 0

            On Error GoTo strAntwortParseEinleitung_err
            ' Only the first character is examined; an empty intro fails here as well.
            Select Case Mid(iString, 1, 1)
                Case scchrAntwortTrenner, scchrAntwortFinal
                    lThisAntwortKenner = Mid(iString, 1, 1)
                Case Else
                    Err.Description = "Falscher Antwort-Kenner"
                    Err.Raise(10002)
            End Select

            ' InStr is 1-based and returns 0 when absent, so the index is the position minus one
            ' and a negative value means no "+".
            intIdxTrenner = InStr(2, iString, scchrBefehlTrenner) - 1
            If intIdxTrenner < 0 Then
                'get nn( / nn)
                intIdxAntwort = InStr(2, iString, scchrAntwortTrenner) - 1
                If intIdxAntwort < 0 Then
                    lThisHauptNummer = CInt(Mid(iString, 2))
                    Exit Function
                End If
                lThisHauptNummer = CInt(Mid(iString, 2, intIdxAntwort - 1))
                lThisAntwortNummer = CInt(Mid(iString, intIdxAntwort + 2))
            Else
                'get nn% or nn+ 
                lThisHauptNummer = CInt(Mid(iString, 2, intIdxTrenner - 1))
                'get nn%
                intIdxAntwort = InStr(intIdxTrenner + 1, iString, scchrAntwortTrenner) - 1
                If intIdxAntwort < 0 Then
                    ' Mid starts at the "+" here; CInt accepts the sign, so "%12+3" gives
                    ' UnterNummer 3.
                    lThisUnterNummer = CInt(Mid(iString, intIdxTrenner + 1))
                    Exit Function
                End If
                ' For "%12+3%4": intIdxTrenner 3 and intIdxAntwort 5, so Mid(s, 5, 1) yields "3".
                lThisUnterNummer = CInt(Mid(iString, intIdxTrenner + 2, intIdxAntwort - intIdxTrenner - 1))
                lThisAntwortNummer = CInt(Mid(iString, intIdxAntwort + 2))
            End If
            Exit Function
strAntwortParseEinleitung_err:
            ' Reached for a bad Kenner or any CInt failure; Resume clears the error state before
            ' returning.
            strAntwortParseEinleitung = "Keine gültige Einleitung:" & Err.Description
            Resume strAntwortParseEinleitung_exit
strAntwortParseEinleitung_exit:
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strAntwortParseResult(ByVal pStr As String) As String
        ' <FUNCTION>
        ' Interpretiert den Resultteil des Antwortstrings und fuellt weitere
        ' Felder der Klasse aus.
        ' </FUNCTION>
        ' <PARAMETER>
        ' pstr : String = Resultstring mit Code.
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortParseResult"
        ''' <summary>
        ''' Result syntax "severity/code", e.g. "2/105" gives Schwere 2 and Code 105. A missing "/"
        ''' returns an error without raising; non-numeric halves raise into the handler.
        ''' </summary>
        Private Function strAntwortParseResult(ByVal iString As String) As String
            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim intIdxTrenner As Integer = 0

            On Error GoTo strAntwortParseResult_err
            intIdxTrenner = InStr(iString, scchrForwardSlash) - 1
            If intIdxTrenner < 0 Then
                Return "Trenner für Antwortcode fehlt."
            End If
            lThisAntwortSchwere = CInt(Mid(iString, 1, intIdxTrenner))
            lThisAntwortCode = CInt(Mid(iString, intIdxTrenner + 2))
            Exit Function
strAntwortParseResult_err:
            strAntwortParseResult = "Kein gültiger Resultteil:" & Err.Description
            Resume strAntwortParseResult_exit
strAntwortParseResult_exit:
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strAntwortParseObject(ByVal pStr As String) As String
        ' <FUNCTION>
        ' Interpretiert Objekt (=Meldung) Teil des Antwortstrings.
        ' </FUNCTION>
        ' <PARAMETER>
        ' pstr : String = Objekt (=Meldung) String, z.B. /(meldung):(feldname;feldname;feldname)
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortParseObject"
        ''' <summary>
        ''' Object syntax "message" or "message/name;name;...". "MELD/F1;F2" gives Meldung "MELD",
        ''' field names F1 and F2, and count 2. Without "/" or with nothing after it, the field
        ''' names are left as they were.
        ''' </summary>
        Private Function strAntwortParseObject(ByVal iString As String) As String
            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim intIdxTrenner As Integer = 0

            On Error GoTo strAntwortParseObject_err
            intIdxTrenner = InStr(iString, scchrForwardSlash) - 1
            If intIdxTrenner < 0 Then
                lThisMeldung = iString
            Else
                lThisMeldung = Mid(iString, 1, intIdxTrenner)
                If Len(iString) > intIdxTrenner + 1 Then
                    If lThisFeldname Is Nothing Then ReDim lThisFeldname(0)
                    ' Field names are split on ";" but, unlike the values, not hex-unquoted.
                    SplitTokensToArray(Mid(iString, intIdxTrenner + 2), lThisFeldname, scchrCsvTrenner)
                    lThisFeldnameAnz = UBound(lThisFeldname) + 1
                End If
            End If
            ' An empty object part marks a continuation line: message and field names come from
            ' the previous line. The same array instance is shared, not copied.
            If String.IsNullOrEmpty(iString) AndAlso _prevHitComZeil IsNot Nothing Then
                lThisMeldung = _prevHitComZeil.lThisMeldung
                lThisFeldname = _prevHitComZeil.lThisFeldname
                lThisFeldnameAnz = _prevHitComZeil.lThisFeldnameAnz
            End If
            Exit Function
strAntwortParseObject_err:
            strAntwortParseObject = "Kein gültiger Objektteil:" & Err.Description
            Resume strAntwortParseObject_exit
strAntwortParseObject_exit:
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strAntwortParseText(ByVal pStr As String) As String
        ' <FUNCTION>
        ' Interpretiert den Textteil des Antwortstrings.
        ' </FUNCTION>
        ' <PARAMETER>
        ' pstr : String = Textstring.
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortParseText"
        ''' <summary>
        ''' Splits before unquoting, so an escaped ";" (%3B) stays inside its value. "A%3BB;C" gives
        ''' fields "A;B" and "C", while lThisAntwortText becomes "A;B;C". An empty text part gives
        ''' one empty field.
        ''' </summary>
        Private Function strAntwortParseText(ByVal iString As String) As String

            On Error GoTo strAntwortParseText_err
            Dim fn() = iString.Split(";"c)
            ' Sized to the field count so indexes line up with lThisFeldname for pValue.
            ReDim lThisAntwordFelder(fn.Length - 1)
            Dim idx As Integer = 0
            For Each feld In iString.Split(";"c)
                lThisAntwordFelder(idx) = strHexUnquote(feld)
                idx += 1
            Next
            lThisAntwortText = strHexUnquote(iString)
            Exit Function
strAntwortParseText_err:
            strAntwortParseText = "Kein gültiger Textteil:" & Err.Description
            Resume strAntwortParseText_exit
strAntwortParseText_exit:
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strAntwortToString() As String
        ' <FUNCTION>
        ' Konvertiert die interne Darstellung wieder in einen Zeilenstring
        ' fuer den Versand an eine Anwendung.
        ' </FUNCTION>
        ' <PARAMETER>
        ' <none>
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortToString"
        ''' <summary>
        ''' Value 3 sets both bits, so object and text parts are written.
        ''' </summary>
        Private Function strAntwortToString() As String
            'default is Verbose 3 full text output
            strAntwortToString = strAntwortToStringV(scbyteVerboseAntwBoth)
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strAntwortToStringV(...) As String
        ' <FUNCTION>
        ' Konvertiert die interne Darstellung wieder in einen Zeilenstring
        ' fuer den Versand an eine Anwendung, hier mit verbose Uebergabewert.
        ' </FUNCTION>
        ' <PARAMETER>
        ' iMeldVerbose = Umfang der auszugebenden Zeile, 1 = verbose
        ' </PARAMETER>
        ' =================================================================

#Region "Function strAntwortToStringV"
        ''' <summary>
        ''' iMeldVerbose is a bit set: 1 adds the object part, 2 the text part, 3 both. The
        ''' separating ":" characters are written in every case.
        ''' </summary>
        Private Function strAntwortToStringV(ByVal iMeldVerbose As Integer) As String
            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim counter As Integer
            Dim strAntworttext As String
            Dim withObjektteil As Boolean
            Dim withTextteil As Boolean
            withObjektteil = ((iMeldVerbose And scbyteVerboseAntwObjekt) <> 0)
            withTextteil = ((iMeldVerbose And scbyteVerboseAntwText) <> 0)
            ' The string starts as Nothing, which concatenation treats as "".
            strAntworttext = strAntworttext & lThisAntwortKenner & lThisHauptNummer
            If lThisUnterNummer <> scintLeer Then
                strAntworttext = strAntworttext & scchrBefehlTrenner & lThisUnterNummer
            End If
            If lThisAntwortNummer <> scintLeer Then
                strAntworttext = strAntworttext & scchrAntwortTrenner & lThisAntwortNummer
            End If

            strAntworttext = strAntworttext & scchrDoppelPunkt
            strAntworttext = strAntworttext & CStr(lThisAntwortSchwere)
            strAntworttext = strAntworttext & scchrForwardSlash & lThisAntwortCode
            strAntworttext = strAntworttext & scchrDoppelPunkt

            If withObjektteil Then
                ' VB treats "" as equal to Nothing, so an empty message is skipped as well.
                If lThisMeldung <> Nothing Then
                    strAntworttext = strAntworttext & lThisMeldung
                End If

                If lThisFeldnameAnz > 0 Then
                    strAntworttext = strAntworttext & scchrForwardSlash
                    For counter = LBound(lThisFeldname) To UBound(lThisFeldname)
                        strAntworttext = strAntworttext & lThisFeldname(counter)
                        If counter < UBound(lThisFeldname) Then strAntworttext = strAntworttext & scchrCsvTrenner
                    Next counter
                End If
            End If

            ' Written even without text so the line still has the four parts the parser requires.
            strAntworttext = strAntworttext & scchrDoppelPunkt
            If withTextteil Then
                ' Quoting turns ":" and "%" in the text into escapes so they cannot split the line
                ' or start an escape when read back.
                strAntworttext = strAntworttext & strHexQuote(lThisAntwortText)
            End If
            strAntwortToStringV = strAntworttext
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strHexUnquote(iIn As String) As String
        ' <FUNCTION>
        ' Notwendigkeit in HIT:
        ' %xx%xx%xxxx%xx -> Alle %xx/%xx wandeln!
        ' </FUNCTION>
        ' <PARAMETER>
        ' iIn : String = Zeilenstring.
        ' </PARAMETER>
        ' =================================================================

#Region "Function strHexUnquote"
        ''' <summary>
        ''' Decodes "%xx" escapes: "A%3BB" gives "A;B". The exact value "%--" returns Nothing, which
        ''' pValue passes on, so the typed getters return Nothing for it. A "%" without two valid
        ''' hex digits after it becomes "?" and still consumes two characters, e.g. "5%" gives "5?".
        ''' </summary>
        Private Function strHexUnquote(ByVal iIn As String) As String

            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim locLen As Integer       'Hilfsvariable Laenge des Eingangsstrings
            Dim locChr As String       'Char-Variable
            Dim locI As Integer          'Hilfsvariable Schleifenindex
            Dim locStr As String       'Hilfsvariable Ausgabestring

            If iIn = "%--" Then
                strHexUnquote = Nothing
            Else
                locStr = ""
                Dim lastpoz As Integer = 1
                locI = InStr(iIn, "%")
                ' InStr returns 0 once no "%" is left, which ends the loop.
                Do While locI >= lastpoz
                    locChr = chrHexToChar(Mid(iIn, (locI + 1), 2))
                    locStr = locStr & Mid(iIn, lastpoz, locI - lastpoz) & locChr
                    ' Skips the "%" and its two hex digits.
                    lastpoz = locI + 3
                    locI = InStr(lastpoz, iIn, "%")
                Loop
                'The last chunk from last 3 to end until the end
                locStr = locStr + Mid(iIn, lastpoz)
                strHexUnquote = locStr
            End If
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** strHexQuote(iIn As String) As String
        ' <FUNCTION>
        ' Notwendigkeit in HIT:
        ' all ':' in any Dateinames must be replaced by %3Ah
        ' </FUNCTION>
        ' <PARAMETER>
        ' iIn : String = Text.
        ' </PARAMETER>
        ' =================================================================

#Region "Function strHexQuote"
        ''' <summary>
        ''' Escapes "%" first so the "%" of the later %3B and %3A is not escaped again; the other
        ''' order would turn ";" into "%253B". The result decodes back with strHexUnquote.
        ''' </summary>
        Private Function strHexQuote(ByVal iIn As Object) As String
            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim strRes As String

            On Error Resume Next
            'All % -> %25
            strRes = CType(strTrans(CStr(iIn), "%", "%25"), String)
            'All ; -> %3B
            strRes = CType(strTrans(strRes, ";", "%3B"), String)
            'All : -> %3A
            strRes = CType(strTrans(strRes, ":", "%3A"), String)
            strHexQuote = strRes
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** intHexToInt(iIn As String) As Integer
        ' <FUNCTION>
        ' ?? Charakter :
        ' Hexadezimale Eingabe (auch klein) -> Dezimalzahl.
        ' -2 = Nichts, 0..15 = 0.9, 10..15 = A..F/a..f
        ' </FUNCTION>
        ' <PARAMETER>
        ' iIn : String = Eingabezeichen.
        ' </PARAMETER>
        ' =================================================================

#Region "Function intHexToInt"
        ''' <summary>
        ''' Only the first character is read. Returns 0..15 for a hex digit in either case, -1 for
        ''' any other character and -2 for an empty string; "b" and "B" both give 11.
        ''' </summary>
        Private Function intHexToInt(ByVal iIn As String) As Integer

            If iIn > "" Then
                Select Case Asc(iIn)
                    Case Asc("0") To Asc("9")
                        intHexToInt = (Asc(iIn) - Asc("0"))
                    Case Asc("a") To Asc("f")
                        intHexToInt = (Asc(iIn) - Asc("a") + 10)
                    Case Asc("A") To Asc("F")
                        intHexToInt = (Asc(iIn) - Asc("A") + 10)
                    Case Else
                        intHexToInt = -1
                End Select
            Else
                intHexToInt = -2
            End If
        End Function
#End Region

        ' =================================================================
        ' ** FUNCTION ** chrHexToChar(iIn As String) As String
        ' <FUNCTION>
        ' Hexadezimale Eingabe (auch klein) -> Dezimalzahl. 1 Byte/2 Hex zur 
        ' Echtzeitverarbeitung in DLL (Laenge wichtig).
        ' </FUNCTION>
        ' <PARAMETER>
        ' iIn : String = Hexadezimalzahl.
        ' </PARAMETER>
        ' =================================================================

#Region "Function chrHexToChar"
        ''' <summary>
        ''' Always returns exactly one character. "3B" gives 3*16+11 = 59, i.e. ";". If either digit
        ''' is missing or not hex, the result is "?". Values 128..255 go through Chr, which maps
        ''' them through the current ANSI code page.
        ''' </summary>
        Private Function chrHexToChar(ByVal iIn As String) As String

            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim r1 As Integer       'Teilergebniss der Hexadezimalzahl 1
            Dim r2 As Integer       'Teilergebniss der Hexadezimalzahl 2

            r1 = intHexToInt(Mid(iIn, 1, 1))
            r2 = intHexToInt(Mid(iIn, 2, 1))

            If (r1 >= 0 And r1 <= 15) And (r2 >= 0 And r2 <= 15) Then
                chrHexToChar = Chr((r1 * 16 + r2))
            Else : chrHexToChar = "?"
            End If
        End Function
#End Region

        ' =================================================================
        ' ** SUB ** SplitTokensToArray(iSrc As String, iValues() As String,
        '                              iDelimiter As String)
        ' <SUB*>
        '  Zerlegt den Eingabestring iSrc an Delimitern
        '  iDelimiter und speichert die einzelnen Elementwerte
        '  in das Array iValues ab. Die Anzahl der gefundenen Werte kann
        '  durch UBound(Arrayname) ermittelt oder in ex iAnz eingelesen
        '  werden. Achtung: ReDim des Arrays erfolgt selbst, es ist also
        '  nicht notwendig vorher ReDim Arry(10) o.ae. auszufuehren.
        '  In iValues(0) < iValues(iAnz-1) befinden sich die gefundenen
        '  Elementwerte!
        ' </SUB>
        ' <PARAMETER>
        ' iSrc : String = Eingabestring.
        ' iValues() : String = Zeichenarray.
        ' iDelimiter : String = Trennung.
        ' </PARAMETER>
        '
        ' =================================================================

#Region "Sub SplitTokensToArray"
        ''' <summary>
        ''' Splits iSrc at a one-character delimiter and resizes iValues to exactly the token count.
        ''' "a;;b" gives "a", "", "b"; "a;b;" gives "a", "b", ""; "" gives one empty token. An
        ''' existing array is reused, and its old contents are overwritten or cut off.
        ''' </summary>
        Sub SplitTokensToArray(iSrc As String, ByRef iValues() As String,
                               ByVal iDelimiter As String)

            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim z As Integer          'Schleifenzaehler
            Dim x As Integer          'aktuelle Stelle in iSrc
            Dim pos As Integer          'Position von CurDelimiter
            Dim srcLen As Integer          'Laenge von iSrc
            x = 1
            srcLen = Len(iSrc)

            ' ********************************************
            ' * Helper Array fuer die Parameter erzeugen
            ' ********************************************
            On Error Resume Next
            Err.Clear()
            ' UBound raises on an unallocated array; the error is swallowed and a fresh array of
            ' 11 slots is made.
            z = UBound(iValues)        'reDim aktiv oder nicht !!
            If Err.Number <> 0 Then        'Fehlercode O ist in VB nicht vorhanden!
                ReDim iValues(10)
            End If
            Err.Clear()
            On Error GoTo 0

            ' ********************************************
            ' * spalte Meldung auf in einzelne Felder
            ' ********************************************
            z = 0
            Do
                If z > UBound(iValues) Then
                    ' Grows in steps of 10 slots; the ReDim after the loop trims the array to the
                    ' used size.
                    ReDim Preserve iValues(UBound(iValues) + 10)
                End If
                pos = InStr(x, iSrc, iDelimiter)
                If pos > 0 Then
                    iValues(z) = Mid(iSrc, x, pos - x)
                    ' Advances one character past the delimiter, which is why the delimiter must
                    ' be a single character.
                    x = pos + 1
                    ' A delimiter as the last character ends the loop here; the block after the
                    ' loop then appends the trailing empty token.
                    If pos = srcLen Then Exit Do
                Else
                    iValues(z) = Mid(iSrc, x)
                    Exit Do
                End If
                z = z + 1
            Loop Until (z > 32676)

            If pos > 0 And pos = srcLen Then
                ' Leeres Attribut am Ende
                z = z + 1
                ReDim Preserve iValues(z)
                iValues(z) = ""

            Else : ReDim Preserve iValues(z)
            End If
        End Sub
#End Region

        ' =================================================================
        ' ** FUNCTION ** strTrans(iIn As String, iSrc As String,
        '                         iTarget As String) As Variant
        ' <FUNCTION>
        ' Zeichenkette ex iIn. Alle Vorkommen von iSrc ex iTarget.
        ' </FUNCTION>
        ' <PARAMETERS>
        ' iIn : String = Eingabestring.
        ' iSrc : String = Zu ersetzender String.
        ' iTarget : String = Zielstring.
        ' </PARAMETER>
        ' =================================================================

#Region "Function strTrans"
        ''' <summary>
        ''' Replaces every occurrence of iSrc, left to right and without overlap. The search always
        ''' continues in the original iIn, so inserted text is never matched again: "a%b" with "%"
        ''' to "%25" gives "a%25b". An empty iSrc returns iIn unchanged.
        ''' </summary>
        Public Function strTrans(ByVal iIn As String, ByVal iSrc As String,
                            ByVal iTarget As String) As Object

            ' ********************************************
            ' * Deklaration der lokalen Variablen
            ' ********************************************
            Dim defLen As Integer       'Laenge des Defaults
            Dim locPos As Integer       'Vorkommensposition des zu
            'ersetzenden Strings
            Dim locX As Integer       'Hilfsindex zur Startposition in
            'locIn, nach dessen Wert meistens
            'Teilstrings abgelegt werden.
            Dim locStr As String    'Hilfsstring
            Dim locTargetLen As Integer       'Laenge des Zielstrings
            Dim locTrim As Integer       'Wenn Target-Leerstring, dann trimmen

            strTrans = iIn
            Dim mystring As String
            mystring = ""
            defLen = Len(iSrc)
            If defLen > 0 Then
                locTargetLen = Len(iTarget)
                locTrim = 0
                locX = 1
                locPos = InStr(iIn, iSrc)
                ' InStr returns 0 when nothing more is found, which is below locX and ends the
                ' loop.
                Do While locPos >= locX
                    mystring = mystring & Mid(iIn, locX, locPos - locX) & iTarget
                    locX = locPos + defLen
                    locPos = InStr(locX, iIn, iSrc)
                Loop
                strTrans = mystring & Mid(iIn, locX)
            End If
        End Function
#End Region

        ' *****************************************************************
        ' * Getter fuer Feldwerte
        ' *****************************************************************

#Region "pValue"

        ''' <summary>
        ''' Gets the value of the requested field or null.
        ''' </summary>
        ''' <param name="iField">Case sensitive name of the field. E.g. "AWZ1"</param>
        ''' <returns>The field value as string.</returns>
        Default Public ReadOnly Property pValue(ByVal iField As String) As String

            Get

                Dim value As String = Nothing

                ' Names and values are matched by position. The lookup is case-sensitive and the
                ' first matching name wins. A name whose position lies past the last value makes
                ' the array access throw. Continuation lines use the field names of the previous
                ' line.
                If lThisFeldname Is Nothing Then Return Nothing
                Dim idx = Array.IndexOf(lThisFeldname, iField)

                If idx >= 0 Then
                    value = lThisAntwordFelder(idx)
                End If

                Return value
            End Get
        End Property

        ''' <summary>
        ''' Gets the integer value of the requested field or null if not set or not convertable to a integer.
        ''' </summary>
        ''' <param name="iField">Case sensitive name of the field. E.g. "AWZ1"</param>
        ''' <returns>The field value as nullable integer.</returns>
        Public ReadOnly Property pValueInteger(ByVal iField As String) As Integer?
            Get
                ' TryParse fails on Nothing, so a missing field, a "%--" value and non-numeric
                ' text all give Nothing.
                Dim value As Integer = Nothing
                If Integer.TryParse(pValue(iField), value) Then
                    Return value
                End If
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Gets the long value of the requested field or null if not set or not convertable to a long.
        ''' </summary>
        ''' <param name="iField">Case sensitive name of the field. E.g. "AWZ1"</param>
        ''' <returns>The field value as nullable long.</returns>
        Public ReadOnly Property pValueLong(ByVal iField As String) As Long?
            Get
                Dim value As Long = Nothing
                If Long.TryParse(pValue(iField), value) Then
                    Return value
                End If
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Gets the date value of the requested field or null if not set or not convertable to a date.
        ''' </summary>
        ''' <param name="iField">Case sensitive name of the field. E.g. "AWZ1"</param>
        ''' <returns>The field value as nullable date.</returns>
        Public ReadOnly Property pValueDate(ByVal iField As String) As Date?
            Get
                Dim value As Date
                ' In a format string, "/" stands for the culture's date separator, which is "."
                ' for de-DE, so "24.12.2019" parses. Years 2100 and later are returned as Nothing,
                ' like unparseable input.
                If Date.TryParseExact(pValue(iField), "d/M/yyyy", System.Globalization.CultureInfo.GetCultureInfo("de-DE"), Globalization.DateTimeStyles.None, value) _
                AndAlso value.Year < 2100 Then
                    Return value
                End If
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Gets the datetime value of the requested field or null if not set or not convertable to a datetime.
        ''' </summary>
        ''' <param name="iField">Case sensitive name of the field. E.g. "AWZ1"</param>
        ''' <returns>The field value as nullable datetime.</returns>
        Public ReadOnly Property pValueDateTime(ByVal iField As String) As Date?
            Get
                Dim value As Date
                ' "\/" is a literal slash between date and time, while the unescaped "/" is again
                ' the de-DE ".": "24.12.2019/13.05.00.000000" parses. Exactly six fraction digits
                ' are expected.
                If Date.TryParseExact(pValue(iField), "d/M/yyyy\/HH.mm.ss.ffffff", System.Globalization.CultureInfo.GetCultureInfo("de-DE"), Globalization.DateTimeStyles.None, value) _
                AndAlso value.Year < 2100 Then
                    Return value
                End If
                Return Nothing
            End Get
        End Property

#End Region

#End Region

    End Class 'HitComZeil

#End Region 'cHitComZeil

End Namespace
