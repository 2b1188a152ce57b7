' Models animal movement notifications and turns their stored fields into the values the
' IAnimalNotification and IAnimalNotificationGroup contracts ask for. AnimalNotification keeps raw
' data such as ear tag, farm numbers, report type and an AnimalDetails record, and each interface
' member is computed from these when it is read, so it reflects the current property values. The
' exception is the notification number, which is built once and then cached in a private field.
' AnimalNotificationGroup does the same mapping for a group header, and AnimalNotifications
' carries a list of notifications inside a Response.
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NHiTier.NEnums

Namespace NServices.NHiTier.NModels

#Region "Notification"

    <Serializable()>
    Public Class AnimalNotification
        Implements IAnimalNotification
        ''' <summary>
        ''' Cache for pNotificationNumber; Nothing means "not yet built", so the getter composes the
        ''' number on the next read.
        ''' </summary>
        Private _notifificationNumber As Long? = Nothing

        Public Property pSyncType() As ESyncType

        Public Property pNotificationNumber() As Long?
            Get


                ' The number is built only while the cache is empty, so later changes to tag,
                ' farm, date or report type do not change a number that has already been read;
                ' assigning Nothing through the setter forces a rebuild.
                If Not _notifificationNumber.HasValue Then
                    Dim Result As Long
                    ' A Long? that is Nothing formats as an empty string here, so a missing tag or
                    ' farm number shortens the result instead of failing.
                    Dim Tagnumber As String = String.Format("{0}", pOhrmarke)
                    Dim Betriebsnummer As String = String.Format("{0}", pBetriebsnummer)
                    ' Always six digits, because pDateMovement is a non-nullable Date taken from
                    ' pMovementDate.
                    Dim Movementdate As String = String.Format("{0:yyMMdd}", pDateMovement)

                    ' Stays "0" when pMeldung has no value or a type not listed below; as a
                    ' leading zero it disappears once the string is parsed to a Long.
                    Dim Prefix = "0"
                    'remove leading stuff
                    If Tagnumber.Length > 6 Then
                        ' Keeps only the last six characters, e.g. tag 276001234567 becomes
                        ' "234567"; shorter values are used whole.
                        Tagnumber = Tagnumber.Substring(Tagnumber.Length - 6, 6)
                    End If
                    If Betriebsnummer.Length > 6 Then
                        Betriebsnummer = Betriebsnummer.Substring(Betriebsnummer.Length - 6, 6)
                    End If
                    ' The report type becomes the leading digit, 1 to 5, which keeps numbers for
                    ' different report types of the same animal, farm and day apart.
                    If pMeldung.pHasValue Then
                        Select Case pMeldung.pEnum
                            Case EMeldung.GEBURT
                                Prefix = "1"
                            Case EMeldung.ZUGANG
                                Prefix = "2"
                            Case EMeldung.TOD
                                Prefix = "3"
                            Case EMeldung.ABGANG
                                Prefix = "4"
                            Case EMeldung.AUSFUHR
                                Prefix = "5"
                        End Select
                    End If

                    ' Example: GEBURT, tag 276001234567 and farm 123456789 give "1" + "234567" +
                    ' "456789" + the six date digits, 19 digits in all; a leading digit of at most
                    ' 5 keeps this below Long.MaxValue. If parsing fails, the cache stays empty
                    ' and the build runs again on the next read.
                    If Long.TryParse($"{Prefix}{Tagnumber}{Betriebsnummer}{Movementdate}", Result) Then
                        _notifificationNumber = Result
                    End If
                End If

                ' Can be Nothing only when parsing failed or Nothing was assigned.
                Return _notifificationNumber
            End Get
            Set(ByVal value As Long?)
                _notifificationNumber = value
            End Set

        End Property

        Property pOhrmarke As Long?

        Property pOhrmarkeAlpha As String

        Property pOhrmarkeStaat As Codelist(Of EILand)

        Property pBetriebsnummer As Long?

        Property pMeldung As Codelist(Of EMeldung)

        Property pStatus As Codelist(Of EStatus)

        Property pMovementDate As Date

        Property pAnimalGroup As Codelist(Of NEnums.EAnimalGroup)

        Property pNotificationDate As Date?

        Property pReceiveDateTime As Date?

        Property pStornoDateTime As Date?

        Property pVorbesizerBetrieb As Long?

        Property pNachbesitzerBetrieb As Long?

        Property pMeldeweg As Codelist(Of EMeldeweg)

        Property pMeldebetrieb As Long?

        Property pMeldemitbenutzer As Long?

        Property pTodesart As Codelist(Of ETodArt)

        Property pZielstaat As Codelist(Of EILand)

        Property pAnimalDetails As AnimalDetails

        Private Function mGetTagnumberFromLOM(iLom As Long?) As String
            iLom.ToString()
            Return False
        End Function

        'interface properties

        Private ReadOnly Property pSyncType1 As ESyncType Implements IAnimalNotification.pSyncType
            Get
                Return pSyncType
            End Get
        End Property

        Private ReadOnly Property pNotificationNumber1 As Long? Implements IAnimalNotification.pNotificationNumber
            Get
                Return pNotificationNumber
            End Get
        End Property

        ''' <summary>
        ''' The interface name maps onto pMovementDate, which is also the date part of
        ''' pNotificationNumber.
        ''' </summary>
        Public ReadOnly Property pDateMovement() As Date Implements IAnimalNotification.pDateMovement
            Get
                Return pMovementDate
            End Get
        End Property

        Public ReadOnly Property pAnimalTagNumber() As String Implements IAnimalNotification.pAnimalTagNumber
            Get
                ' Same guard as pAnimalTagCountry, so tag number and tag country are either both
                ' present or both Nothing.
                If pOhrmarkeAlpha Is Nothing OrElse pOhrmarkeAlpha.Length <= 2 Then
                    Return Nothing
                Else
                    ' Drops the two leading characters that pAnimalTagCountry returns and removes
                    ' all spaces, e.g. "DE 01 234" gives "01234".
                    Return pOhrmarkeAlpha.Substring(2).Replace(" ", "")
                End If

            End Get
        End Property

        Public ReadOnly Property pAnimalBirthDate() As Date? Implements IAnimalNotification.pAnimalBirthDate
            Get
                ' Nothing when no details are attached or the birth date is not set.
                Return pAnimalDetails?.pGeburtsdatum
            End Get
        End Property


        Public ReadOnly Property pFacility() As AnimalMovementFacility
            Get
                ' A new facility object is made from the previous owner's farm number on every
                ' read.
                Return New AnimalMovementFacility(pVorbesizerBetrieb)
            End Get
        End Property

        Public ReadOnly Property pAnimalTagCountry() As String Implements IAnimalNotification.pAnimalTagCountry
            Get
                If pOhrmarkeAlpha Is Nothing OrElse pOhrmarkeAlpha.Length <= 2 Then
                    Return Nothing
                Else
                    Return pOhrmarkeAlpha.Substring(0, 2)
                End If
            End Get
        End Property

        Public ReadOnly Property pAnimalTagWorkNumber() As String Implements IAnimalNotification.pAnimalTagWorkNumber
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pRevokedYN() As Boolean Implements IAnimalNotification.pRevokedYN
            Get
                ' A notification counts as revoked exactly when a cancellation time has been
                ' recorded.
                Return pStornoDateTime.HasValue
            End Get
        End Property

        Public ReadOnly Property pRelationNumber() As String Implements IAnimalNotification.pRelationNumber
            Get
                ' Prefers the previous owner's farm and falls back to the next owner's, so the
                ' reported relation depends on which side of the movement is filled.
                If pVorbesizerBetrieb.HasValue Then
                    Return pVorbesizerBetrieb.ToString()
                ElseIf pNachbesitzerBetrieb.HasValue Then
                    Return pNachbesitzerBetrieb.ToString()
                Else
                    Return Nothing
                End If
            End Get
        End Property

        Public ReadOnly Property pRelationNumberType() As ERelationNumberType? Implements IAnimalNotification.pRelationNumberType
            Get
                ' Always a farm number, even when pRelationNumber returns Nothing.
                Return ERelationNumberType.BETRIEBSNUMMER
            End Get
        End Property

        Private ReadOnly Property pAnimalGender() As EAnimalGender? Implements IAnimalNotification.pAnimalGender
            Get
                ' Only male and female are mapped; a missing details record, an empty gender or
                ' any other gender value yields Nothing.
                If pAnimalDetails IsNot Nothing AndAlso pAnimalDetails.pGeschlecht.pHasValue Then
                    If pAnimalDetails.pGeschlecht.pEnum = EGeschlecht.MAENNLICH Then
                        Return EAnimalGender.MALE
                    ElseIf pAnimalDetails.pGeschlecht.pEnum = EGeschlecht.WEIBLICH Then
                        Return EAnimalGender.FEMALE

                    End If
                End If

                Return Nothing
            End Get
        End Property

        Private ReadOnly Property pAnimalHaircolor() As String Implements IAnimalNotification.pAnimalHaircolor
            Get
                Return Nothing
            End Get
        End Property

        Private ReadOnly Property pAnimalBreed() As String Implements IAnimalNotification.pAnimalBreed
            Get
                If pAnimalDetails IsNot Nothing AndAlso pAnimalDetails.pRasse.pHasValue Then
                    ' Returns the breed's code string, not its enum value.
                    Return pAnimalDetails.pRasse.pCode
                End If

                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pMotherTagCountry() As String Implements IAnimalNotification.pMotherTagCountry
            Get
                ' Unlike the animal's own tag, a value of exactly two characters passes this
                ' check, so the country is returned and pMotherTagNumber gives an empty string.
                If pAnimalDetails Is Nothing OrElse String.IsNullOrEmpty(pAnimalDetails.pOhrmarkeMutter) OrElse pAnimalDetails.pOhrmarkeMutter.Length < 2 Then
                    Return Nothing
                Else
                    Return pAnimalDetails.pOhrmarkeMutter.Substring(0, 2)
                End If
            End Get
        End Property

        Public ReadOnly Property pMotherTagNumber() As String Implements IAnimalNotification.pMotherTagNumber
            Get
                If pAnimalDetails Is Nothing OrElse String.IsNullOrEmpty(pAnimalDetails.pOhrmarkeMutter) OrElse pAnimalDetails.pOhrmarkeMutter.Length < 2 Then
                    Return Nothing
                Else
                    ' Same split as the animal tag: the first two characters are skipped and all
                    ' spaces are removed.
                    Return pAnimalDetails.pOhrmarkeMutter.Substring(2).Replace(" ", "")
                End If
            End Get
        End Property

        Public ReadOnly Property pMotherTagWorkNumber() As String Implements IAnimalNotification.pMotherTagWorkNumber
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pTraderName() As String Implements IAnimalNotification.pTraderName
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pTraderNumber() As String Implements IAnimalNotification.pTraderNumber
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pTraderRelationNumberType() As ERelationNumberType? Implements IAnimalNotification.pTraderRelationNumberType
            Get
                Return Nothing
            End Get
        End Property

        Private ReadOnly Property pAnimalGroup1() As NCommon.NEnums.EAnimalGroup? Implements IAnimalNotification.pAnimalGroup
            Get
                ' Always reports cattle; the stored pAnimalGroup property is not consulted.
                Return NCommon.NEnums.EAnimalGroup.CATTLE
            End Get
        End Property

        Public ReadOnly Property pBirthRelationNumberType() As ERelationNumberType? Implements IAnimalNotification.pBirthRelationNumberType
            Get
                Dim oResult As ERelationNumberType? = Nothing
                If pAnimalDetails IsNot Nothing Then
                    ' The type and pBirthRelationNumber both depend on the birth farm being set,
                    ' so they are either both present or both Nothing.
                    If pAnimalDetails.pGeburtsbetrieb.HasValue Then
                        oResult = ERelationNumberType.BETRIEBSNUMMER
                    End If
                End If

                Return oResult
            End Get
        End Property

        Public ReadOnly Property pBirthRelationNumber() As String Implements IAnimalNotification.pBirthRelationNumber
            Get
                Dim oResult As String = Nothing
                If pAnimalDetails IsNot Nothing Then
                    If pAnimalDetails.pGeburtsbetrieb.HasValue Then
                        oResult = pAnimalDetails.pGeburtsbetrieb.Value.ToString
                    End If
                End If

                Return oResult
            End Get
        End Property

        Public Property pRelation() As Relation Implements IAnimalNotification.pRelation

        Public Property pTrader() As Relation Implements IAnimalNotification.pTrader

        Public Property pBirthRelation() As Relation Implements IAnimalNotification.pBirthRelation
    End Class

#End Region

    ''' <summary>
    ''' A header for a batch of notifications whose interface members forward to plainly settable
    ''' public properties.
    ''' </summary>
    <Serializable()>
    Public Class AnimalNotificationGroup
        Implements IAnimalNotificationGroup

        Public Property pSyncType() As ESyncType
        Public Property pNotificationDate() As Date
        Public Property pSource() As String
        Public Property pRevoked() As Boolean
        Public Property pSourceRelation() As Relation


        'interface properties
        Private ReadOnly Property pSyncType1() As ESyncType Implements IAnimalNotificationGroup.pSyncType
            Get
                Return pSyncType
            End Get
        End Property


        ''' <summary>
        ''' The interface's movement date is answered with the group's notification date.
        ''' </summary>
        Public ReadOnly Property pDateMovement() As Date Implements IAnimalNotificationGroup.pDateMovement
            Get
                Return pNotificationDate
            End Get
        End Property

        Private ReadOnly Property pSource1() As String Implements IAnimalNotificationGroup.pSource
            Get
                Return pSource
            End Get
        End Property

        Public ReadOnly Property pRevokedYN() As Boolean Implements IAnimalNotificationGroup.pRevokedYN
            Get
                Return pRevoked
            End Get
        End Property

    End Class


    ''' <summary>
    ''' The type parameter limits the list to AnimalNotification or its subclasses, so a response
    ''' can hold a specialised notification type without casts.
    ''' </summary>
    <Serializable()>
    Public Class AnimalNotifications(Of TAnimalNotification As AnimalNotification)
        Inherits NCommon.Response

        Property pNotifications As IList(Of TAnimalNotification)

    End Class

End Namespace
