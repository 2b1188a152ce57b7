' Wraps the mutations web service and, in mInit, also sets up a ReferentieV3 instance as this
' module's code-list loader, aimed at a URL derived from this one and given the same token. Call
' mSetUrl and mSetToken before mInit. After that, each connection returned by mGetConnection
' receives the current token, and mGetOrders uses such a connection to query orders by their
' creation period.
Imports BrireTix.ref.nl.minlnv.mutaties.v3

Namespace NServices.NMinLnv

    Public Class MutatiesV3
        Inherits NCommon.ServiceReference(Of NServices.MutatiesV3)

#Region "   Properties"

        Private _url As String
        Private _token As String
        Private _relationNumber As String
        Private _ubnNumber As String

#End Region

        Public Overrides Sub mInit()
            Dim lReferentieServicev3 As New ReferentieV3

            'Set codelist retriever, so this module can retrieve codelists.
            Me.mSetCodelistLoader(lReferentieServicev3)

            ' Runs only after the loader has been registered, so the loader is already set during
            ' base initialisation.
            MyBase.mInit()

            ' The reference URL is derived from this one: "…/MutatiesV3" becomes
            ' "…/ReferentieV3". A URL without that text is used unchanged.
            lReferentieServicev3.mSetUrl(Me._url.Replace("MutatiesV3", "ReferentieV3"))
            ' The token is copied here only once. A later mSetToken call reaches new mutation
            ' connections but not the reference instance.
            lReferentieServicev3.mSetToken(Me._token)
            lReferentieServicev3.mInit()
        End Sub

        Public Sub mSetToken(iToken As String)
            Me._token = iToken
        End Sub

        Public Overrides Sub mSetUrl(iUrl As String)
            MyBase.mSetUrl(iUrl)
            Me._url = iUrl
        End Sub

        Public Sub mSetRelation(iRelationNumber As String, iUbnNumber As String)
            Me._relationNumber = iRelationNumber
            Me._ubnNumber = iUbnNumber
        End Sub

#Region "   Methods"

        Public Function mGetOrders(iDateFrom As Date, iDateUntil As Date) As raadplegenMutatieOrdersResponseType
            Dim lMutatieService As NServices.MutatiesV3 = Me.mGetConnection()
            Dim lInput As New raadplegenMutatieOrdersRequestType
            ' The request id is the current local time in the current culture's default format, so
            ' two calls within the same second get the same id.
            lInput.requestId = DateTime.Now.ToString
            lInput.selAanmaakPeriode = New periodeType
            ' The format puts the day first, then the month, a four-digit year and 24-hour time.
            ' The ':' takes the current culture's time separator.
            lInput.selAanmaakPeriode.datumTijdBegin = String.Format("{0:dd-MM-yyyy HH:mm:ss}", iDateFrom)
            lInput.selAanmaakPeriode.datumTijdEinde = String.Format("{0:dd-MM-yyyy HH:mm:ss}", iDateUntil)

            Return lMutatieService.raadplegenMutatieOrders(lInput)
        End Function

        Public Overrides Function mIsAvailable() As Boolean
            Throw New NotSupportedException()
        End Function

#End Region

        Protected Overrides Function mGetConnection() As NServices.MutatiesV3
            Dim lInterface As NServices.MutatiesV3 = MyBase.mGetConnection()
            ' The token is applied on every fetch, so a changed token takes effect on the next
            ' call.
            lInterface.mSetToken(Me._token)
            Return lInterface
        End Function


    End Class

End Namespace
