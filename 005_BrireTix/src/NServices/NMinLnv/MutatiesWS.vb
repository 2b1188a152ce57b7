' Asks the remote service for the orders created between two timestamps, using the connection that
' the base class supplies through mGetConnection.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NMinLnv
Imports BrireTix.NServices.NMinLnv.NServices
Namespace NServices.NMinLnv

    Public Class MutatiesWS
        Inherits WebService(Of NServices.MutatiesWS)

        Public Function mGetOrders(iDateFrom As DateTime, iDateUntil As DateTime) As BrireTix.ref.nl.minlnv.mutatiesws.raadplegenMutatieOrdersResponseType

            Dim Connection As NServices.MutatiesWS = Me.mGetConnection
            Dim Request As New ref.nl.minlnv.mutatiesws.raadplegenMutatieOrdersRequestType

            ' The request id is the current time, formatted with the current culture's default
            ' date and time format.
            Request.requestId = Date.Now.ToString

            Request.selAanmaakPeriode = New ref.nl.minlnv.mutatiesws.periodeType
            ' Both bounds are sent as day-first text on a 24-hour clock with seconds, for example
            ' 05-03-yyyy 14:07:00.
            Request.selAanmaakPeriode.datumTijdBegin = String.Format("{0:dd-MM-yyyy HH:mm:ss}", iDateFrom)
            Request.selAanmaakPeriode.datumTijdEinde = String.Format("{0:dd-MM-yyyy HH:mm:ss}", iDateUntil)

            Return Connection.raadplegenMutatieOrders(Request)

        End Function


        Public Overrides Function mIsAvailable() As Boolean
            ' Callers that check availability on this class always get NotSupportedException.
            Throw New NotSupportedException
        End Function

    End Class

End Namespace
