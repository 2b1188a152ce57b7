' Carries one VKI lookup result: its error list and flags, known and waiting-time values, export
' code, signature date and source. Several getters derive display text rather than return the
' stored field. When their strings are empty, the known and waiting-time strings fall back to JA
' or NEE from the matching flag. The export code is translated to Ja, Nee or Nvt.
Imports BrireTix.NServices.NVki.NEnums

Namespace NServices.NVki.NModels
    <Serializable()> Public Class VkiStatus
        Inherits NCommon.Response

        Private _errorItems As List(Of ErrorItem)
        Private _hasErrorsYN As Boolean
        ''' <summary>
        ''' Stored as text although pIsKnownYN reads and writes it as a Boolean, so pValue exposes
        ''' the stored string.
        ''' </summary>
        Private _isKnownYN As String
        Private _stringValue As String
        Private _waitingTime As String
        Private _waitingTimeYN As Boolean
        Private _waitingTimeString As String
        Private _exportWorth As String
        Private _dateSignature As Date?
        Private _pSource As NCommon.NModels.Codelist(Of EVkiSource)
        Private _pVersion As String

#Region "Private"

        ''' <summary>
        ''' Maps 1 to Ja, 2 to Nee and 3 to Nvt; any other code, including Nothing, gives an empty
        ''' string.
        ''' </summary>
        Private Function mGetExportWorth() As String
            Dim lExportWorth As String = ""

            Select Case _exportWorth
                Case "1"
                    lExportWorth = "Ja"
                Case "2"
                    lExportWorth = "Nee"
                Case "3"
                    lExportWorth = "Nvt"
                Case Else
                    'nop
            End Select

            Return lExportWorth
        End Function

#End Region

#Region "Properties"

        Public Property pErrorItems() As List(Of ErrorItem)
            Get
                Return _errorItems
            End Get
            Set(value As List(Of ErrorItem))
                _errorItems = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the Boolean flag converted to the string True or False.
        ''' </summary>
        Public ReadOnly Property pHasErrors() As String
            Get
                Return _hasErrorsYN
            End Get
        End Property

        Public Property pHasErrorsYN() As Boolean
            Get
                Return _hasErrorsYN
            End Get
            Set(value As Boolean)
                _hasErrorsYN = value
            End Set
        End Property

        ''' <summary>
        ''' After pIsKnownYN has been set, this returns the string True or False written by its
        ''' setter.
        ''' </summary>
        Public ReadOnly Property pValue() As String
            Get
                Return _isKnownYN
            End Get
        End Property

        ''' <summary>
        ''' Nothing, an empty string or any text Boolean.TryParse rejects reads as False; True or
        ''' False in any letter case parse normally.
        ''' </summary>
        Public Property pIsKnownYN() As Boolean
            Get
                Dim lIsKnownYN As Boolean
                Dim lConverted As Boolean = False

                If (String.IsNullOrEmpty(_isKnownYN)) Then
                    lIsKnownYN = False
                Else
                    If Boolean.TryParse(_isKnownYN, lConverted) Then
                        lIsKnownYN = lConverted
                    Else
                        lIsKnownYN = False
                    End If
                End If

                'Return the default if not found
                Return lIsKnownYN
            End Get
            Set(value As Boolean)
                ' The Boolean is stored as its string form, True or False, which the getter above
                ' parses back.
                _isKnownYN = value
            End Set
        End Property

        Public Property pStringValue() As String
            Get
                If (Not String.IsNullOrEmpty(_stringValue)) Then
                    Return _stringValue
                Else
                    ' With no explicit string, the value is derived from pIsKnownYN, so an unset
                    ' or unparsable known value reads NEE.
                    Return If(pIsKnownYN, "JA", "NEE")
                End If
            End Get
            Set(value As String)
                _stringValue = value
            End Set
        End Property

        Public ReadOnly Property pWaitingTime() As String
            Get
                Return _waitingTime
            End Get
        End Property

        Public Property pWaitingTimeYN() As Boolean
            Get
                Return _waitingTimeYN
            End Get
            Set(value As Boolean)
                _waitingTimeYN = value
            End Set
        End Property

        Public Property pWaitingTimeString() As String
            Get
                If (Not String.IsNullOrEmpty(_waitingTimeString)) Then
                    Return _waitingTimeString
                Else
                    ' With no explicit waiting-time string, the flag decides: True gives JA and
                    ' False gives NEE.
                    Return If(pWaitingTimeYN, "JA", "NEE")
                End If
            End Get
            Set(value As String)
                _waitingTimeString = value
            End Set
        End Property

        Public Property pExportWorth() As String
            Get
                ' The getter returns the translated label, not the code that was set; setting 2
                ' reads back as Nee.
                Return mGetExportWorth()
            End Get
            Set(value As String)
                _exportWorth = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable, so a signature date the service omitted stays Nothing.
        ''' </summary>
        Public Property pDateSignature() As Date?
            Get
                Return _dateSignature
            End Get
            Set(value As Date?)
                _dateSignature = value
            End Set
        End Property

        Public Property pSource() As NCommon.NModels.Codelist(Of EVkiSource)
            Get
                Return _pSource
            End Get
            Set(value As NCommon.NModels.Codelist(Of EVkiSource))
                _pSource = value
            End Set
        End Property

        Public Property pVersion() As String
            Get
                Return _pVersion
            End Get
            Set(value As String)
                _pVersion = value
            End Set
        End Property

#End Region

    End Class
End Namespace
