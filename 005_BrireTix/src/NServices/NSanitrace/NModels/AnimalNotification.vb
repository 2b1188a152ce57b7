' AnimalNotification holds one animal movement notice from the Sanitrace service and presents it
' through IAnimalNotification. Callers fill the raw properties, and the interface members are
' computed from them each time they are read; nothing is cached. pSyncType selects which facility
' is relevant and which way in time the animal history is searched for the counterpart farm. Tag
' strings from pAnimalDetails are split into a two-character prefix and a number, Sanitrace code
' lists are mapped to the common enums, and trader data is looked up among the movement
' notification's parties by party type.
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NSanitrace.NEnums
Imports BrireTix.NServices.NSanitrace.NRestClients
Imports BrireTix.NServices.NSanitrace.NSoapClients

Namespace NServices.NSanitrace.NModels
    <Serializable>
    Public Class AnimalNotification
        Implements IAnimalNotification

        ''' <summary>
        ''' Drives mGetFacility and mGetFacilityCodeFromHistory: ARRIVAL, IMPORT and BIRTH are
        ''' handled as inbound, and REMOVAL, EXPORT and DEAD as outbound.
        ''' </summary>
        Public Property pSyncType As ESyncType Implements IAnimalNotification.pSyncType
        Public Property pNotificationNumber As Long? Implements IAnimalNotification.pNotificationNumber
        Public Property pNotificationType As Codelist(Of ENotificationType)
        Public Property pNotificationStatus As Codelist(Of ENotificationStatus)
        Public Property pMovementDate As Date
        Public Property pAnimalGroup As Codelist(Of NSanitrace.NEnums.EAnimalGroup)
        Public Property pAnimalSubGroup As Codelist(Of EAnimalSubGroup)
        Public Property pAnimalCondition As Codelist(Of EAnimalCondition)
        Public Property pNumberOfAnimals As Integer?
        Public Property pFacilityCodeSource As String
        Public Property pFacilityCodeDestination As String
        Public Property pSanitaryUnitCode As String
        Public Property pSanitaryUnitCodeDestination As String
        Public Property pReceiveDateTime As DateTime?
        ''' <summary>
        ''' Source of the animal history, the import and export countries, the full tag number and
        ''' the mother's tag. When it is Nothing, most derived members return Nothing or fall back
        ''' to the plain properties.
        ''' </summary>
        Public Property pAnimalDetails As AnimalDetails
        Public Property pFacilitySource As AnimalMovementFacility
        Public Property pFacilityDestination As AnimalMovementFacility
        Public Property pAnimalTag As String
        Public Property pAnimalTagCountry As Codelist(Of ECountryIso)
        ''' <summary>
        ''' Only read as the fallback for the interface tag number when pAnimalDetails has no usable
        ''' tag.
        ''' </summary>
        Public Property pAnimalTagNumber As String
        Public Property pAnimalBirthDate As DateTime? Implements IAnimalNotification.pAnimalBirthDate
        Public Property pAnimalGender As Codelist(Of EGender)
        Public Property pAnimalHaircolor As Codelist(Of EHairColor)
        Public Property pAnimalRace As Codelist(Of EAnimalRace)
        Public Property pAnimalRaceType As Codelist(Of EAnimalRaceType)
        ''' <summary>
        ''' Its pParties list is searched by mGetParty for trader details.
        ''' </summary>
        Public Property pMovementNotification As MovementNotification

        ''' <summary>
        ''' Inbound types return the source facility and outbound types return the destination
        ''' facility. The two type sets do not overlap, so at most one assignment runs; any other
        ''' sync type gives Nothing.
        ''' </summary>
        Private Function mGetFacility() As AnimalMovementFacility

            Dim mFacility As AnimalMovementFacility = Nothing

            If (Me.pSyncType = ESyncType.ARRIVAL OrElse Me.pSyncType = ESyncType.IMPORT OrElse Me.pSyncType = ESyncType.BIRTH) Then
                mFacility = Me.pFacilitySource
            End If

            If (Me.pSyncType = ESyncType.REMOVAL OrElse Me.pSyncType = ESyncType.EXPORT OrElse Me.pSyncType = ESyncType.DEAD) Then
                mFacility = Me.pFacilityDestination
            End If

            Return mFacility

        End Function

        ''' <summary>
        ''' Works out the counterpart farm for this notice from the animal history. Inbound types
        ''' (ARRIVAL, BIRTH) look back before the movement date, IMPORT uses the import country, and
        ''' outbound types look forward. With no details or history, and for any other sync type, it
        ''' returns Nothing.
        ''' </summary>
        Private Function mGetFacilityCodeFromHistory() As String

            Dim mFacilityCode As String = Nothing

            Try
                If (Me.pAnimalDetails IsNot Nothing AndAlso Me.pAnimalDetails.pAnimalHistory IsNot Nothing) Then
                    If (Me.pFacilityCodeDestination IsNot Nothing) Then
                        If (Me.pSyncType = ESyncType.ARRIVAL OrElse Me.pSyncType = ESyncType.BIRTH) Then
                            ' Inbound search looks back in time: it keeps history rows dated on or
                            ' before the movement date whose facility differs from the
                            ' destination, sorts them by passport version and then date, and takes
                            ' the last one. Example: rows A (version 1, January) and B (version 2,
                            ' March), destination C, movement in April; the result is B.
                            mFacilityCode = Me.pAnimalDetails.pAnimalHistory.Where(Function(q) q.pDateFrom <= Me.pMovementDate AndAlso q.pFacilityCode IsNot Nothing AndAlso q.pFacilityCode <> Me.pFacilityCodeDestination).OrderBy(Function(q) q.pPassportVersion).ThenBy(Function(q) q.pDateFrom).Select(Function(q) q.pFacilityCode).LastOrDefault
                        End If
                    End If

                    ' For IMPORT the counterpart is the import country code, not a farm, and the
                    ' history rows are not consulted. It is Nothing when the country list has no
                    ' value.
                    If (Me.pFacilityCodeDestination IsNot Nothing AndAlso Me.pSyncType = ESyncType.IMPORT) Then
                        mFacilityCode = If(Me.pAnimalDetails.pImportCountry.pHasValue, Me.pAnimalDetails.pImportCountry.pCode, Nothing)
                    End If

                    ' AndAlso binds tighter than OrElse, so the non-null source check applies to
                    ' REMOVAL only; EXPORT and DEAD enter this branch whether or not
                    ' pFacilityCodeSource is set.
                    If (Me.pFacilityCodeSource IsNot Nothing AndAlso Me.pSyncType = ESyncType.REMOVAL OrElse (Me.pSyncType = ESyncType.EXPORT OrElse Me.pSyncType = ESyncType.DEAD)) Then
                        ' Outbound search looks forward: it keeps rows dated on or after the
                        ' movement date at a facility other than the source, sorts them by version
                        ' and then date, and takes the first. A row with tracking status XPRT
                        ' yields the export country code instead of its facility code when that
                        ' country is set.
                        mFacilityCode = Me.pAnimalDetails.pAnimalHistory.Where(Function(q) q.pDateFrom >= Me.pMovementDate AndAlso q.pFacilityCode <> Me.pFacilityCodeSource).OrderBy(Function(q) q.pPassportVersion).ThenBy(Function(q) q.pDateFrom).Select(Function(q) If(Me.pAnimalDetails.pExportCountry.pHasValue AndAlso q.pTrackingUnitStatus.pHasValue AndAlso q.pTrackingUnitStatus.pEnum = ETrackingUnitStatus.XPRT, Me.pAnimalDetails.pExportCountry.pCode, q.pFacilityCode)).FirstOrDefault
                    End If
                End If
            Catch ex As Global.System.Exception
                Throw ex
            End Try

            Return mFacilityCode

        End Function

        ''' <summary>
        ''' Returns the first party whose type matches, or Nothing when there is no movement
        ''' notification or no party matches.
        ''' </summary>
        Private Function mGetParty(iNotificationPartyType As ENotificationPartyType) As MovementNotificationParty

            Dim mParty As MovementNotificationParty = Nothing

            If (Me.pMovementNotification IsNot Nothing) Then
                mParty = Me.pMovementNotification.pParties.Where(Function(q) q.pNotificationPartyType.pEnum = iNotificationPartyType).FirstOrDefault
            End If

            Return mParty

        End Function

        Public ReadOnly Property pDateMovement As DateTime Implements IAnimalNotification.pDateMovement
            Get
                Return Me.pMovementDate
            End Get
        End Property

        ''' <summary>
        ''' Prefers the detail tag with its first two characters dropped and spaces removed, for
        ''' example "AB 123 456" becomes "123456". It falls back to pAnimalTagNumber when details
        ''' are missing or the tag is shorter than two characters; a tag of exactly two characters
        ''' gives an empty string.
        ''' </summary>
        Private ReadOnly Property IAnimalNotification_pAnimalTagNumber As String Implements IAnimalNotification.pAnimalTagNumber
            Get
                If (Me.pAnimalDetails Is Nothing OrElse Me.pAnimalDetails.pAnimalTagNumber Is Nothing OrElse Me.pAnimalDetails.pAnimalTagNumber.Length < 2) Then
                    Return Me.pAnimalTagNumber
                End If

                Return Me.pAnimalDetails.pAnimalTagNumber.Substring(2).Replace(" ", "")
            End Get
        End Property

        ''' <summary>
        ''' Recomputed from pSyncType on every read, so changing the sync type changes which
        ''' facility is returned.
        ''' </summary>
        Public ReadOnly Property pFacility() As AnimalMovementFacility
            Get
                Return Me.mGetFacility()
            End Get
        End Property

        ''' <summary>
        ''' Returns the code of the code list, or Nothing when the list holds no value.
        ''' </summary>
        Private ReadOnly Property IAnimalNotification_pAnimalTagCountry As String Implements IAnimalNotification.pAnimalTagCountry
            Get
                Return If(Me.pAnimalTagCountry.pHasValue, Me.pAnimalTagCountry.pCode, Nothing)
            End Get
        End Property

        Public ReadOnly Property pAnimalTagWorkNumber As String Implements IAnimalNotification.pAnimalTagWorkNumber
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pRevokedYN As Boolean Implements IAnimalNotification.pRevokedYN
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Runs the full history query on every read; the result may be a farm code or, for IMPORT
        ''' and export rows, a country code.
        ''' </summary>
        Public ReadOnly Property pRelationNumber() As String Implements IAnimalNotification.pRelationNumber
            Get
                Return Me.mGetFacilityCodeFromHistory
            End Get
        End Property

        ''' <summary>
        ''' Returned for every sync type, including when pRelationNumber is Nothing.
        ''' </summary>
        Public ReadOnly Property pRelationNumberType() As ERelationNumberType? Implements IAnimalNotification.pRelationNumberType
            Get
                Return ERelationNumberType.FACILITYCODE
            End Get
        End Property

        ''' <summary>
        ''' Both MAL and OX map to MALE. Any other EGender value, or an empty list, leaves the
        ''' result Nothing.
        ''' </summary>
        Private ReadOnly Property IAnimalNotification_pAnimalGender As EAnimalGender? Implements IAnimalNotification.pAnimalGender
            Get
                Dim mGender As EAnimalGender? = Nothing

                If (Me.pAnimalGender.pHasValue) Then
                    Select Case Me.pAnimalGender.pEnum.Value
                        Case EGender.MAL
                            mGender = EAnimalGender.MALE
                        Case EGender.FEM
                            mGender = EAnimalGender.FEMALE
                        Case EGender.OX
                            mGender = EAnimalGender.MALE
                        Case EGender.UNK
                            mGender = EAnimalGender.UNKNOWN
                    End Select
                End If

                Return mGender
            End Get
        End Property

        Private ReadOnly Property IAnimalNotification_pAnimalHaircolor As String Implements IAnimalNotification.pAnimalHaircolor
            Get
                Return If(Me.pAnimalHaircolor.pHasValue, Me.pAnimalHaircolor.pCode, Nothing)
            End Get
        End Property

        Public ReadOnly Property pAnimalBreed As String Implements IAnimalNotification.pAnimalBreed
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Takes the first two characters of the mother's tag, for example "AB" from "AB 12 34". It
        ''' is Nothing when details are missing or the tag is empty or shorter than two characters.
        ''' </summary>
        Public ReadOnly Property pMotherTagCountry As String Implements IAnimalNotification.pMotherTagCountry
            Get
                Return If(IsNothing(Me.pAnimalDetails) OrElse String.IsNullOrEmpty(Me.pAnimalDetails.pAnimalMotherTagNumber) OrElse Me.pAnimalDetails.pAnimalMotherTagNumber.Length < 2, Nothing, Me.pAnimalDetails.pAnimalMotherTagNumber.Substring(0, 2))
            End Get
        End Property

        ''' <summary>
        ''' Same guards as pMotherTagCountry; returns the rest of the tag with spaces removed, for
        ''' example "1234" from "AB 12 34".
        ''' </summary>
        Public ReadOnly Property pMotherTagNumber As String Implements IAnimalNotification.pMotherTagNumber
            Get
                Return If(IsNothing(Me.pAnimalDetails) OrElse String.IsNullOrEmpty(Me.pAnimalDetails.pAnimalMotherTagNumber) OrElse Me.pAnimalDetails.pAnimalMotherTagNumber.Length < 2, Nothing, Me.pAnimalDetails.pAnimalMotherTagNumber.Substring(2).Replace(" ", ""))
            End Get
        End Property

        Public ReadOnly Property pMotherTagWorkNumber As String Implements IAnimalNotification.pMotherTagWorkNumber
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Trader name and trader number both come from the first party of type DLR, so the two
        ''' values always describe the same party.
        ''' </summary>
        Public ReadOnly Property pTraderName As String Implements IAnimalNotification.pTraderName
            Get
                Dim mParty As MovementNotificationParty = Me.mGetParty(ENotificationPartyType.DLR)

                Return If(mParty IsNot Nothing, mParty.pName, Nothing)
            End Get
        End Property

        Public ReadOnly Property pTraderNumber As String Implements IAnimalNotification.pTraderNumber
            Get
                Dim mParty As MovementNotificationParty = Me.mGetParty(ENotificationPartyType.DLR)

                Return If(mParty IsNot Nothing, mParty.pPartyCode, Nothing)
            End Get
        End Property

        Public ReadOnly Property pTraderRelationNumberType() As ERelationNumberType? Implements IAnimalNotification.pTraderRelationNumberType
            Get
                Return ERelationNumberType.FACILITYCODE
            End Get
        End Property

        ''' <summary>
        ''' Unlike the gender mapping, an unlisted group value becomes UNKNOWN. The result is
        ''' Nothing only when the code list or its enum value is missing.
        ''' </summary>
        Private ReadOnly Property IAnimalNotification_pAnimalGroup As NCommon.NEnums.EAnimalGroup? Implements IAnimalNotification.pAnimalGroup
            Get
                Dim mGroup As NCommon.NEnums.EAnimalGroup? = Nothing

                If (Me.pAnimalGroup IsNot Nothing) Then
                    If (Me.pAnimalGroup.pEnum.HasValue) Then
                        Select Case Me.pAnimalGroup.pEnum.Value
                            Case NSanitrace.NEnums.EAnimalGroup.BOV
                                mGroup = NCommon.NEnums.EAnimalGroup.CATTLE
                            Case NSanitrace.NEnums.EAnimalGroup.SHP
                                mGroup = NCommon.NEnums.EAnimalGroup.SHEEP
                            Case NSanitrace.NEnums.EAnimalGroup.GOAT
                                mGroup = NCommon.NEnums.EAnimalGroup.GOAT
                            Case Else
                                mGroup = NCommon.NEnums.EAnimalGroup.UNKNOWN
                        End Select
                    End If
                End If

                Return mGroup
            End Get
        End Property

        ''' <summary>
        ''' Matches history rows whose start date falls on the birth day, comparing dates only and
        ''' ignoring time of day; among several matches, the row with the highest pIndex wins. The
        ''' result is Nothing when details, history or birth date are missing.
        ''' </summary>
        Public ReadOnly Property pBirthHistory As AnimalHistory
            Get
                Dim mAnimalHistory As AnimalHistory = Nothing

                If (Me.pAnimalDetails IsNot Nothing AndAlso Me.pAnimalDetails.pAnimalHistory IsNot Nothing) Then
                    If (Me.pAnimalDetails.pAnimalBirthDate.HasValue) Then
                        mAnimalHistory = Me.pAnimalDetails.pAnimalHistory.Where(Function(q) q.pDateFrom IsNot Nothing AndAlso Date.Equals(q.pDateFrom.Value.Date, Me.pAnimalDetails.pAnimalBirthDate.Value.Date)).Select(Function(q) q).OrderBy(Function(q) q.pIndex).LastOrDefault
                    End If
                End If

                Return mAnimalHistory
            End Get
        End Property

        ''' <summary>
        ''' FACILITYCODE is reported only when a birth history row exists, so the type and
        ''' pBirthRelationNumber are present together.
        ''' </summary>
        Public ReadOnly Property pBirthRelationNumberType() As ERelationNumberType? Implements IAnimalNotification.pBirthRelationNumberType
            Get
                Dim mFacility As ERelationNumberType? = Nothing

                If (Me.pBirthHistory IsNot Nothing) Then
                    mFacility = ERelationNumberType.FACILITYCODE
                End If

                Return mFacility
            End Get
        End Property
        ''' <summary>
        ''' pBirthHistory is a computed property, so this getter runs the history query twice per
        ''' read.
        ''' </summary>
        Public ReadOnly Property pBirthRelationNumber() As String Implements IAnimalNotification.pBirthRelationNumber
            Get
                Dim mNumber As String = Nothing

                If (Me.pBirthHistory IsNot Nothing) Then
                    mNumber = Me.pBirthHistory.pFacilityCode
                End If

                Return mNumber
            End Get
        End Property

        ''' <summary>
        ''' These Relation objects are plain storage that callers set; nothing in this class derives
        ''' or reads them.
        ''' </summary>
        Public Property pRelation As Relation Implements IAnimalNotification.pRelation
        Public Property pTrader As Relation Implements IAnimalNotification.pTrader
        Public Property pBirthRelation As Relation Implements IAnimalNotification.pBirthRelation

    End Class

End Namespace
