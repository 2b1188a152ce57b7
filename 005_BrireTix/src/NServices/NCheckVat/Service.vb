Imports BRIGHT_Framework_Lib_Log.Loggable
Imports BrireTix.NServices.NCheckVat.NModels
Imports BrireTix.NServices.NCheckVat.NServices
Imports BrireTix.NServices.NCommon

Namespace NServices.NCheckVat
    Public Class Service
        Inherits ServiceReference(Of NServices.CheckVatClient)

#Region "Methods"
        ''' <summary>
        ''' Probes the service with a fixed, well-formed test number. Any answer, valid or not, gives
        ''' True; a fault or any other exception gives False.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean
            mIsAvailable = False

            Try
                mGetConnection()

                ' mCheckVat answers a failed call as pValid False, so the probe calls the client
                ' itself: only a normal answer returns here.
                mGetConnection().checkVat("NL", "123456782B01", False, Nothing, Nothing)
                Return True

            Catch ex As Exception
            End Try
        End Function

        ''' <summary>
        ''' Never throws. Errors are logged and the response keeps its request fields, with pValid
        ''' False and pName and pAddress Nothing.
        ''' </summary>
        Public Overridable Function mCheckVat(ByVal iCountryCode As String, ByVal iVatNumber As String) As CheckVatResponse
            ' The request date is local time and is set before the call, so it is there even on
            ' failure.
            Dim lResponse As New CheckVatResponse With {
                .pRequestDate = Date.Now,
                .pCountryCode = iCountryCode,
                .pVatNumber = iVatNumber
            }

            Try
                Dim lRequest As New ref.eu.europa.ec.checkVatRequest With {
                    .countryCode = iCountryCode,
                    .vatNumber = iVatNumber
                }

                Dim lService As NServices.CheckVatClient = mGetConnection()

                ' The properties are passed ByRef, so they are written back only when the call
                ' returns normally.
                lService.checkVat(
                    lRequest.countryCode,
                    lRequest.vatNumber,
                      lResponse.pValid,
                      lResponse.pName,
                      lResponse.pAddress)

            Catch ex As Exception
                mLog(ex)
            End Try

            Return lResponse
        End Function

#Region "Connection"
        Protected Overrides Function mGetConnection() As NServices.CheckVatClient
            Return MyBase.mGetConnection()
        End Function

#End Region

#End Region
    End Class
End Namespace
