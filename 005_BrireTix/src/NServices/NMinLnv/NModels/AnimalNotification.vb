' Models one animal notification from the NMinLnv service and adapts it to the shared
' IAnimalNotification contract. The settable properties hold the received data as plain values,
' Codelist wrappers and nested AnimalDetails and Relation objects. The read-only properties in the
' region derive the interface's flat values from them on every read, turning codelists into code
' strings or common enums. They return Nothing when a source object is absent. Birth location
' values come from pBirthWhereAbout, which searches the animal's whereabouts list, so they do not
' depend on pBirthRelation.
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
    <Serializable()> Public Class AnimalNotification
        Implements IAnimalNotification

        Public Property pSyncType As ESyncType Implements IAnimalNotification.pSyncType
        Public Property pMessageType As Codelist(Of EMessageType)
        Public Property pNotificationStatus As Codelist(Of ENotificationStatus)
        Public Property pNotificationDate As Date
        Public Property pNotificationNumber As Long? Implements IAnimalNotification.pNotificationNumber
        ''' <summary>
        ''' Holds the module-local group enum, which pAnimalGroup1 translates into the common enum
        ''' for the interface.
        ''' </summary>
        Public Property pAnimalGroup As Codelist(Of NEnums.EAnimalGroup)
        Public Property pUbnSecondParty As String
        Public Property pNameSecondParty As String
        Public Property pTransportLicencePlate As String
        Public Property pTransportNumber As String
        Public Property pAnimalTagCountry As Codelist(Of ECountry)
        Public Property pAnimalTagNumber As String Implements IAnimalNotification.pAnimalTagNumber
        Public Property pRestoreIndicator As Codelist(Of EYesNo)
        Public Property pMissingBirthNotification As Codelist(Of EYesNo)
        Public Property pRecoverabilities As Codelist(Of ERecoverabilities)
        Public Property pRetractable As Codelist(Of EYesNo)

        ''' <summary>
        ''' Most derived animal and mother values below read from this object, so leaving it Nothing
        ''' makes them all read as Nothing.
        ''' </summary>
        Public Property pAnimalDetails As AnimalDetails
        Public Property pRelation As Relation Implements IAnimalNotification.pRelation
        Public Property pTrader As Relation Implements IAnimalNotification.pTrader
        Public Property pBirthRelation As Relation Implements IAnimalNotification.pBirthRelation

#Region "IAnimalNotification"
        ''' <summary>
        ''' The notification date doubles as the movement date for the interface; Date and DateTime
        ''' are the same type here.
        ''' </summary>
        Public ReadOnly Property pDateMovement As DateTime Implements IAnimalNotification.pDateMovement
            Get
                Return pNotificationDate
            End Get
        End Property

        ''' <summary>
        ''' True only for the statuses HE and IT, and a status codelist without an enum value gives
        ''' False. pNotificationStatus itself is read without a Nothing check, so it must be
        ''' assigned before this property is read.
        ''' </summary>
        Public ReadOnly Property pRevokedYN As Boolean Implements IAnimalNotification.pRevokedYN
            Get
                If pNotificationStatus.pEnum.HasValue Then
                    Return (pNotificationStatus.pEnum.Value = ENotificationStatus.HE OrElse
                     pNotificationStatus.pEnum.Value = ENotificationStatus.IT)
                Else
                    Return False
                End If
            End Get
        End Property

        ''' <summary>
        ''' Gives the relation's ToString text, or Nothing when no relation is set.
        ''' </summary>
        Public ReadOnly Property pRelationNumber As String Implements IAnimalNotification.pRelationNumber
            Get
                Return If(pRelation Is Nothing, Nothing, pRelation.ToString)
            End Get
        End Property

        ''' <summary>
        ''' Always reports the UBN number type, whether or not pRelation is set.
        ''' </summary>
        Public ReadOnly Property pRelationNumberType As ERelationNumberType? Implements IAnimalNotification.pRelationNumberType
            Get
                Return ERelationNumberType.UBNNUMBER
            End Get
        End Property

        ''' <summary>
        ''' This property is private, so interface users get the country as its code string while
        ''' class users see the Codelist. Unlike the hair colour and mother country getters, it does
        ''' not check pHasValue.
        ''' </summary>
        Private ReadOnly Property pAnimalTagCountry1 As String Implements IAnimalNotification.pAnimalTagCountry
            Get
                Return If(pAnimalTagCountry Is Nothing, Nothing, pAnimalTagCountry.pCode)
            End Get
        End Property

        ''' <summary>
        ''' This and the similar mother getters pass values straight through from AnimalDetails and
        ''' give Nothing when the details are absent.
        ''' </summary>
        Public ReadOnly Property pAnimalTagWorkNumber As String Implements IAnimalNotification.pAnimalTagWorkNumber
            Get
                Return If(pAnimalDetails Is Nothing, Nothing, pAnimalDetails.pAnimalTagWorkNumber)
            End Get
        End Property

        Public ReadOnly Property pAnimalBirthDate As Date? Implements IAnimalNotification.pAnimalBirthDate
            Get
                Return If(pAnimalDetails Is Nothing, Nothing, pAnimalDetails.pAnimalBirthDate)
            End Get
        End Property

        ''' <summary>
        ''' Translates the module's EGender into the common EAnimalGender: M becomes MALE, V becomes
        ''' FEMALE and O becomes UNKNOWN. Missing details, a missing codelist, an empty enum or any
        ''' other EGender value all fall through to Nothing.
        ''' </summary>
        Public ReadOnly Property pAnimalGender As EAnimalGender? Implements IAnimalNotification.pAnimalGender
            Get
                If pAnimalDetails IsNot Nothing AndAlso
                    pAnimalDetails.pAnimalGender IsNot Nothing AndAlso
                   pAnimalDetails.pAnimalGender.pEnum.HasValue Then

                    Select Case pAnimalDetails.pAnimalGender.pEnum.Value
                        Case EGender.M : Return EAnimalGender.MALE
                        Case EGender.V : Return EAnimalGender.FEMALE
                        Case EGender.O : Return EAnimalGender.UNKNOWN
                    End Select
                End If
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pAnimalHaircolor As String Implements IAnimalNotification.pAnimalHaircolor
            Get
                ' The code is returned only when the codelist reports pHasValue, so an empty
                ' codelist reads as Nothing rather than as its code.
                If pAnimalDetails Is Nothing OrElse
                    pAnimalDetails.pAnimalHairColor Is Nothing OrElse
                   Not pAnimalDetails.pAnimalHairColor.pHasValue Then
                    Return Nothing
                End If
                Return pAnimalDetails.pAnimalHairColor.pCode
            End Get
        End Property

        Public ReadOnly Property pAnimalBreed As String Implements IAnimalNotification.pAnimalBreed
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Applies the same pHasValue guard as the hair colour, so an empty mother country codelist
        ''' gives Nothing.
        ''' </summary>
        Private ReadOnly Property pMotherTagCountry As String Implements IAnimalNotification.pMotherTagCountry
            Get
                If pAnimalDetails Is Nothing OrElse
                    pAnimalDetails.pMotherTagCountry Is Nothing OrElse
                   Not pAnimalDetails.pMotherTagCountry.pHasValue Then
                    Return Nothing
                End If
                Return pAnimalDetails.pMotherTagCountry.pCode
            End Get
        End Property

        Public ReadOnly Property pMotherTagNumber As String Implements IAnimalNotification.pMotherTagNumber
            Get
                Return If(Me.pAnimalDetails Is Nothing, Nothing, Me.pAnimalDetails.pMotherTagNumber)
            End Get
        End Property

        Public ReadOnly Property pMotherTagWorkNumber As String Implements IAnimalNotification.pMotherTagWorkNumber
            Get
                Return If(Me.pAnimalDetails Is Nothing, Nothing, Me.pAnimalDetails.pMotherTagWorkNumber)
            End Get
        End Property

        Public ReadOnly Property pTraderName As String Implements IAnimalNotification.pTraderName
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pTraderNumber As String Implements IAnimalNotification.pTraderNumber
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property pTraderRelationNumberType As ERelationNumberType? Implements IAnimalNotification.pTraderRelationNumberType
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Maps the local EAnimalGroup onto the common enum by name. Nothing means no group was
        ''' given, while any value other than CATTLE, SHEEP or GOAT becomes UNKNOWN.
        ''' </summary>
        Private ReadOnly Property pAnimalGroup1 As NCommon.NEnums.EAnimalGroup? Implements IAnimalNotification.pAnimalGroup
            Get
                Dim _result As NCommon.NEnums.EAnimalGroup? = Nothing
                If pAnimalGroup IsNot Nothing AndAlso
                   pAnimalGroup.pEnum.HasValue Then
                    Select Case pAnimalGroup.pEnum.Value
                        Case NEnums.EAnimalGroup.CATTLE : _result = NCommon.NEnums.EAnimalGroup.CATTLE
                        Case NEnums.EAnimalGroup.SHEEP : _result = NCommon.NEnums.EAnimalGroup.SHEEP
                        Case NEnums.EAnimalGroup.GOAT : _result = NCommon.NEnums.EAnimalGroup.GOAT
                        Case Else : _result = NCommon.NEnums.EAnimalGroup.UNKNOWN
                    End Select
                End If
                Return _result
            End Get
        End Property

        ''' <summary>
        ''' Picks the whereabout that starts on the birth day: entries whose arrival matches
        ''' pAnimalBirthDate by calendar day, ignoring times, are ordered by pIndex and the last one
        ''' is taken. For example, entries with index 1 and 3 that both arrive on the birth day give
        ''' index 3, and because OrderBy is stable, the later list entry wins on equal indexes. No
        ''' birth date, no list or no match gives Nothing. The query reruns on each read.
        ''' </summary>
        Public ReadOnly Property pBirthWhereAbout As AnimalWhereAbout
            Get
                Dim _result As AnimalWhereAbout = Nothing
                If pAnimalDetails IsNot Nothing AndAlso
               pAnimalDetails.pAnimalWhereAbouts IsNot Nothing Then
                    If pAnimalDetails.pAnimalBirthDate.HasValue Then
                        _result = (From q In pAnimalDetails.pAnimalWhereAbouts
                                   Where q.pArrivalDateReportingUnit.HasValue AndAlso
                                      DateTime.Equals(q.pArrivalDateReportingUnit.Value.Date, pAnimalDetails.pAnimalBirthDate.Value.Date)
                                   Select q).OrderBy(Function(q) q.pIndex).LastOrDefault
                    End If

                End If
                Return _result
            End Get
        End Property

        ''' <summary>
        ''' Depends only on whether pBirthWhereAbout finds an entry, and each access reruns that
        ''' search.
        ''' </summary>
        Public ReadOnly Property pBirthRelationNumberType As ERelationNumberType? Implements IAnimalNotification.pBirthRelationNumberType
            Get
                If pBirthWhereAbout IsNot Nothing Then
                    Return ERelationNumberType.UBNNUMBER
                End If
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Gives the reporting unit of the birth whereabout; this getter reads pBirthWhereAbout
        ''' twice, so the search runs twice.
        ''' </summary>
        Public ReadOnly Property pBirthRelationNumber As String Implements IAnimalNotification.pBirthRelationNumber
            Get
                If pBirthWhereAbout IsNot Nothing Then
                    Return pBirthWhereAbout.pReportingUnit
                End If
                Return Nothing
            End Get
        End Property
#End Region


    End Class
End Namespace
