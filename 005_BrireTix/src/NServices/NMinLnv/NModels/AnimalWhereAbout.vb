' Holds one stay of an animal at a reporting unit: its position in the animal's history, the unit
' number, business type, contact details, and arrival and removal dates. mGetDays measures the
' stay's length from those dates. AnimalNotification.pBirthWhereAbout chooses among such entries
' using pIndex and the arrival date.
Namespace NServices.NMinLnv.NModels
    <Serializable()> Public Class AnimalWhereAbout
        ''' <summary>
        ''' Serves as the ordering key: when several entries arrive on the birth day,
        ''' AnimalNotification takes the one with the highest index.
        ''' </summary>
        Private _index As Integer
        Private _reportingUnit As String
        Private _businessEstablishmentType As NCommon.NModels.Codelist(Of NEnums.ECompanyType)
        Private _arrivalDateReportingUnit As Date?
        ''' <summary>
        ''' Nothing means the animal has not left the unit; mGetDays then counts up to the current
        ''' time.
        ''' </summary>
        Private _removalDateReportingUnit As Date?
        Private _addressDescriptionReportingUnit As String
        Private _zipCodeDescriptionReportingUnit As String
        Private _cityReportingUnit As String
        Private _phoneReportingUnit As String

        Public Property pIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                _index = value
            End Set
        End Property

        Public Property pReportingUnit As String
            Get
                Return _reportingUnit
            End Get
            Set(value As String)
                _reportingUnit = value
            End Set
        End Property

        Public Property pBusinessEstablishmentType As NCommon.NModels.Codelist(Of NEnums.ECompanyType)
            Get
                Return _businessEstablishmentType
            End Get
            Set(value As NCommon.NModels.Codelist(Of NEnums.ECompanyType))
                _businessEstablishmentType = value
            End Set
        End Property

        Public Property pArrivalDateReportingUnit As Date?
            Get
                Return _arrivalDateReportingUnit
            End Get
            Set(value As Date?)
                _arrivalDateReportingUnit = value
            End Set
        End Property

        Public Property pRemovalDateReportingUnit As Date?
            Get
                Return _removalDateReportingUnit
            End Get
            Set(value As Date?)
                _removalDateReportingUnit = value
            End Set
        End Property

        Public Property pAddressDescriptionReportingUnit As String
            Get
                Return _addressDescriptionReportingUnit
            End Get
            Set(value As String)
                _addressDescriptionReportingUnit = value
            End Set
        End Property

        Public Property pZipCodeDescriptionReportingUnit As String
            Get
                Return _zipCodeDescriptionReportingUnit
            End Get
            Set(value As String)
                _zipCodeDescriptionReportingUnit = value
            End Set
        End Property

        Public Property pCityReportingUnit As String
            Get
                Return _cityReportingUnit
            End Get
            Set(value As String)
                _cityReportingUnit = value
            End Set
        End Property

        Public Property pPhoneReportingUnit As String
            Get
                Return _phoneReportingUnit
            End Get
            Set(value As String)
                _phoneReportingUnit = value
            End Set
        End Property

        ''' <summary>
        ''' Counts whole calendar days from arrival to removal, or to now while no removal date is
        ''' set. Both ends are cut to their date, so times of day never add a partial day. Arrival
        ''' at 18:00 and removal at 08:00 seven days later gives 7, and removal on the same day
        ''' gives 0.
        ''' </summary>
        Public Function mGetDays() As Integer
            Dim value As Integer? = Nothing
            With Me
                Dim _start = ._arrivalDateReportingUnit
                Dim _end = If(Not ._removalDateReportingUnit Is Nothing, ._removalDateReportingUnit.Value, Date.Now)

                If _start IsNot Nothing Then
                    ' TotalDays between two midnights is a whole number, so CInt converts it
                    ' exactly; a removal date before the arrival date gives a negative count.
                    value = CInt((_end.Date - _start.Value.Date).TotalDays)
                End If
            End With
            ' With no arrival date, value stays Nothing and .Value throws
            ' InvalidOperationException, so callers need the arrival date to be set.
            Return value.Value
        End Function
    End Class
End Namespace
