Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.ref.nl.minlnv.merken.v3
Imports BrireTix.ref.nl.minlnv.referentie.v3

Namespace NServices.NMinLnv
Partial Public Class MerkenV3
    Inherits ServiceReference(Of NServices.MerkenV3)

    ''' <summary>
    ''' Copy of the URL passed to mSetUrl, kept so mInit can build the reference service URL from
    ''' it.
    ''' </summary>
    Private _url As String
    ''' <summary>
    ''' Token passed to mSetToken; mInit hands it to the code-list loader and mGetConnection applies
    ''' it to each connection, so it must be set before either runs.
    ''' </summary>
    Private _token As String

    ''' <summary>
    ''' Stored with _ubnNumber by mSetRelation.
    ''' </summary>
    Private _relationNumber As String
    Private _ubnNumber As String

    Private _triesRaadplegen As Integer = 0

    ''' <summary>
    ''' Registers the loader before MyBase.mInit runs, then configures it. mSetUrl must be called
    ''' first: with _url still Nothing, the Replace call throws a NullReferenceException.
    ''' </summary>
    Public Overrides Sub mInit()
        Dim lCodelistLoader As New ReferentieV3

        mSetCodelistLoader(lCodelistLoader)

        MyBase.mInit()

        lCodelistLoader.mSetUrl(_url.Replace("MerkenV3", "ReferentieV3"))
        lCodelistLoader.mSetToken(_token)
        lCodelistLoader.mInit()
    End Sub

    Public Sub mSetToken(iToken As String)
        _token = iToken
    End Sub

    ''' <summary>
    ''' The base class gets the URL as well; this class keeps its own copy in _url for the loader
    ''' URL.
    ''' </summary>
    Public Overrides Sub mSetUrl(iUrl As String)
        MyBase.mSetUrl(iUrl)

        _url = iUrl
    End Sub

    Public Sub mSetRelation(iRelationNumber As String, iUbnNumber As String)
        _relationNumber = iRelationNumber
        _ubnNumber = iUbnNumber
    End Sub

    ''' <summary>
    ''' Sends the raw strings unchanged and returns the service response as is. The requestID is the
    ''' current local time formatted with the current culture.
    ''' </summary>
    Public Function mGetTypes(iOrderType As String, iAnimalType As String) As merktypenResponseType
        Dim lConnection As NServices.MerkenV3 = mGetConnection()
        Dim lRequest As New merktypenRequestType With {
                                                       .requestID = Now.ToString(),
                                                       .selTypeBestelling = iOrderType,
                                                       .selDierSoort = iAnimalType
                                                       }

        Return lConnection.raadplegenMerktypen(lRequest)
    End Function

    ''' <summary>
    ''' A value of -1 means no animal group was given, so selDierSoort is left unset and not sent.
    ''' </summary>
    Public Function mGetTagTypes(iOrderType As ETagOrderType, Optional iAnimalGroup As EAnimalGroup = CType(-1, EAnimalGroup)) As IList(Of TagType)
        Dim lResult As List(Of TagType) = Nothing
        Dim lConnection As NServices.MerkenV3 = mGetConnection()
        Dim lRequest As New merktypenRequestType With {
                                                       .requestID = Now.ToString(),
                                                       .selTypeBestelling = Global.BrireTix.NHelpers.[Enum].mGetName(Of ETagOrderType)(iOrderType)
                                                       }

        If iAnimalGroup <> CType(-1, EAnimalGroup) Then
            ' The animal group is sent as its number, so a member with value 2 becomes "2".
            lRequest.selDierSoort = CInt(iAnimalGroup).ToString()
        End If

        Dim lResponse As merktypenResponseType = lConnection.raadplegenMerktypen(lRequest)

        ' A missing response, a missing list or an empty list all give Nothing, not an empty list,
        ' so callers must check for Nothing.
        If lResponse IsNot Nothing AndAlso lResponse.merkentype IsNot Nothing AndAlso lResponse.merkentype.Count > 0 Then
            lResult = New List(Of TagType)

            For Each lTypeEntry In lResponse.merkentype
                Dim lType As New TagType With {
                                               .pCode = lTypeEntry.code,
                                               .pDescription = lTypeEntry.omschrijvingMerktype,
                                               .pSupplierCode = lTypeEntry.codeLeverancier,
                                               .pSupplierDescription = lTypeEntry.naamLeverancier,
                                               .pCountOfIndividual = CInt(lTypeEntry.aantalLos),
                                               .pCountPerPackage = CInt(lTypeEntry.aantalPerCollo),
                                               .pFactory = mGetCode(Of EManufacturer)(lTypeEntry.codeFabrikant),
                                               .pTagKind = mGetCode(Of ETagType)(lTypeEntry.codeSoortMerk),
                                               .pTagShape = mGetCode(Of ETagShape)(lTypeEntry.codeVormOormerk)
                                              }

                lResult.Add(lType)
            Next
        End If

        Return lResult
    End Function

    ''' <summary>
    ''' Asks for order type "B" and animal type "1". Any exception, including the one thrown here
    ''' for a Nothing response, is caught, so the method gives False instead of throwing.
    ''' </summary>
    Public Overrides Function mIsAvailable() As Boolean
        Dim lResult As Boolean = False

        Try
            Dim lResponse As merktypenResponseType = mGetTypes("B", "1")

            If lResponse Is Nothing Then
                Throw New Exception("Service response invalid")
            End If

            lResult = True
        Catch lException As Exception

        End Try

        Return lResult
    End Function

    ''' <summary>
    ''' Each connection from the base class gets the current _token before it is returned, so a
    ''' token change takes effect on the next call.
    ''' </summary>
    Protected Overrides Function mGetConnection() As NServices.MerkenV3
        Dim lResult As NServices.MerkenV3 = MyBase.mGetConnection()

        lResult.mSetToken(_token)

        Return lResult
    End Function

End Class
End Namespace
