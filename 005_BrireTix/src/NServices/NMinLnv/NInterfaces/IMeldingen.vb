Namespace NServices.NMinLnv.NInterfaces
    ''' <summary>
    ''' A notifications client (MeldingenWS, MeldingenV3): what both report, query and synchronise,
    ''' and what AnimalSynchronisation asks of them.
    ''' </summary>
    Public Interface IMeldingen
        Inherits IWebServices

        ''' <summary>
        ''' This takes the registry's species number (CATTLE = 1, SHEEP = 3, GOAT = 4), unlike the
        ''' recording calls below, which take the species as a String.
        ''' </summary>
        Sub mSetAnimalGroup(iAnimalGroup As NEnums.EAnimalGroup)
        Function mSynchroniseRelation(iRequestSynchronisation As NModels.SyncMinLnvRequest) As IList(Of NModels.AnimalNotification)

        ''' <summary>
        ''' The recording calls share a request id, date, tag country, tag number, species and
        ''' action, and EAction has only the member V. Each call adds the fields its own
        ''' notification needs: an origin or destination reporting unit, or an origin country and
        ''' birth date for an import.
        ''' </summary>
        Function mExecuteVastleggenAanvoerMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iReportUnitOrigin As Int32?, iAction As NEnums.EAction) As NModels.ProcessingResult
        Function mExecuteVastleggenAfvoerMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iReportUnitDestination As Int32?, iAction As NEnums.EAction) As NModels.ProcessingResult
        Function mExecuteVastleggenExportMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iReportUnitDestination As Int32?, iAction As NEnums.EAction) As NModels.ProcessingResult
        Function mExecuteVastleggenImportMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAnimalOriginCountry As String, iDateBirth As Date, iAction As NEnums.EAction) As NModels.ProcessingResult
        Function mExecuteVastleggenDoodMelding(iRequestID As String, iDate As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAction As NEnums.EAction) As NModels.ProcessingResult
        ''' <summary>
        ''' Here the date may be Nothing, unlike the dates of the other recording calls.
        ''' </summary>
        Function mExecuteVastleggenGeboorteMelding(iRequestID As String, iDate As Date?, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iAction As NEnums.EAction) As NModels.ProcessingResult
        Function mExecuteRaadplegenMeldingenAlg(iRequestID As String, iDateFrom As Date, iDateUntil As Date, iAnimalCountry As String, iAnimalNumber As String, iAnimalGroup As String, iMeldingType As String) As NModels.ProcessingResult
        ''' <summary>
        ''' This takes only the request id and the report number, with no tag or species.
        ''' </summary>
        Function mExecuteIntrekkenMelding(iRequestID As String, iReportNumber As String) As NModels.ProcessingResult

        ''' <summary>
        ''' The non-generic overload returns plain AnimalNotification rows. Its last two dates are
        ''' named as event dates, while the generic overload names them as sync dates.
        ''' </summary>
        Function mRaadplegenMeldingenAlg(iBerichtType As NEnums.EMessageType, iNotificationStatus As NEnums.ENotificationStatus, iStartDate As Date?, iEndDate As Date?, iEventStartDate As Date?, iEventEndDate As Date?) As NModels.AnimalNotifications(Of NModels.AnimalNotification)
        ''' <summary>
        ''' TAnimalNotification needs New so that rows of a derived notification type can be
        ''' created, and iMaxTries defaults to 0.
        ''' </summary>
        Function mRaadplegenMeldingenAlg(Of TAnimalNotification As {NModels.AnimalNotification, New})(iBerichtType As NEnums.EMessageType, iNotificationStatus As NEnums.ENotificationStatus, iStartDate As Date?, iEndDate As Date?, iSyncStartDate As Date?, iSyncEndDate As Date?, Optional iMaxTries As Int32 = 0) As NModels.AnimalNotifications(Of TAnimalNotification)

        ''' <summary>
        ''' Relation lookups go by UBN number given as a String, and mRelationEquals returns only a
        ''' Boolean.
        ''' </summary>
        Function mGetRelationDetails(iUbnNumber As String) As NModels.RelationDetails
        Function mGetAnimalDetails(iAnimalNotification As NModels.AnimalNotification) As NModels.AnimalDetails
        Function mRelationEquals(iUbnNumber As String) As Boolean
    End Interface
End Namespace
