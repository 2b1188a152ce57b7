' Describes one facility as a Response-derived record: a coded facility type, a code, a name,
' postal address parts, a coded country and a phone number. Every property reads and writes its
' own backing field with no checks, so empty or Nothing values pass through unchanged. There is no
' constructor, so every field starts as Nothing.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NSanitrace.NEnums

Namespace NServices.NSanitrace.NModels
    ''' <summary>
    ''' Serializable, so runtime serialization writes and reads the private fields below.
    ''' </summary>
    <Serializable>
    Public Class FacilityDetails
        Inherits Response
#Region "Fields"
        ''' <summary>
        ''' Codelist wraps the EFacilityType enum; the value is Nothing until it is set.
        ''' </summary>
        Private _facilityType As Codelist(Of EFacilityType)
        Private _facilityCode As String
        Private _name As String
        Private _address As String
        Private _zipcode As String
        Private _city As String
        ''' <summary>
        ''' The country is held as a Codelist over ECountryIso, unlike the address, zip code and
        ''' city, which are free strings.
        ''' </summary>
        Private _country As Codelist(Of ECountryIso)
        Private _phone As String
#End Region
#Region "Properties"
        Public Property pFacilityType As Codelist(Of EFacilityType)
            Get
                Return _facilityType
            End Get
            Set(value As Codelist(Of EFacilityType))
                _facilityType = value
            End Set
        End Property

        Public Property pFacilityCode As String
            Get
                Return _facilityCode
            End Get
            Set(value As String)
                _facilityCode = value
            End Set
        End Property

        Public Property pName As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property

        Public Property pAddress As String
            Get
                Return _address
            End Get
            Set(value As String)
                _address = value
            End Set
        End Property

        Public Property pZipcode As String
            Get
                Return _zipcode
            End Get
            Set(value As String)
                _zipcode = value
            End Set
        End Property

        Public Property pCity As String
            Get
                Return _city
            End Get
            Set(value As String)
                _city = value
            End Set
        End Property

        Public Property pCountry As Codelist(Of ECountryIso)
            Get
                Return _country
            End Get
            Set(value As Codelist(Of ECountryIso))
                _country = value
            End Set
        End Property

        ''' <summary>
        ''' The phone number is kept as a plain string, so no format is enforced.
        ''' </summary>
        Public Property pPhone As String
            Get
                Return _phone
            End Get
            Set(value As String)
                _phone = value
            End Set
        End Property

#End Region
#Region "Constructor"
#End Region
    End Class
End Namespace
