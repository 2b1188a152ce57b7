Namespace NServices.NBSLicense

    ''' <summary>
    ''' Wraps the license web service. Failures are logged and returned as Nothing or False, never
    ''' thrown to the caller.
    ''' </summary>
    Public Class Service
        Inherits BrireTix.NServices.NCommon.WebService(Of NServices.Service)

        ''' <summary>
        ''' Looks up a license by activation code and returns the converted Product, or Nothing when
        ''' the service reports no product. The Throw statements below only route failures into the
        ''' Catch block, which logs them and leaves vProduct as Nothing.
        ''' </summary>
        Public Overridable Function mGetLicense(ByVal iApplicationNumber As Integer, ByVal iActivationCode As String) As BrireTix.NServices.NBSLicense.NModels.Product

            Dim vProduct As BrireTix.NServices.NBSLicense.NModels.Product = Nothing

            Try

                ' A non-zero State with code ExLicenseNotAvailable or ExProductNotFound is not an
                ' error. mConvertToProduct then returns Nothing because State is not 0, so the
                ' caller gets Nothing and nothing is logged.
                Dim vResponse As BrireTix.ref.nl.dalnora.license.SGetLicense = mGetConnection.GetLicenseByActivationCode(iApplicationNumber, iActivationCode)
                If vResponse Is Nothing Then
                    ' A missing response is handled like a failed call: it is logged, and the
                    ' method returns Nothing.
                    Throw New Exception("No response received.")
                ElseIf vResponse.State <> 0 _
                AndAlso vResponse.Code <> "ExLicenseNotAvailable" _
                AndAlso vResponse.Code <> "ExProductNotFound" Then
                    ' For example, State 2 with code "X" and message "Y" logs "Response returned
                    ' state '2' with code 'X' and message 'Y'.".
                    Throw New Exception("Response returned state '" & vResponse.State.ToString & "' with code '" & vResponse.Code & "' and message '" & vResponse.Message & "'.")
                Else
                    ' Reached for State 0 and for the two tolerated codes. mConvertToProduct tells
                    ' these apart by checking State again.
                    vProduct = mConvertToProduct(vResponse)
                End If

            Catch ex As Exception
                ' Nothing arguments are logged as "NULL".
                mLog(ex, String.Format("ApplicationNumber: {0}", iApplicationNumber), String.Format("ActivationCode: {0}", If(iActivationCode, "NULL")))
            End Try

            ' Returns Nothing both when no license was found and after a logged failure, so the
            ' return value alone cannot tell these cases apart.
            Return vProduct

        End Function

        ''' <summary>
        ''' Looks up a license by dealer, license holder, optional relation and system key. The
        ''' response is handled exactly as in the activation-code overload.
        ''' </summary>
        Public Overridable Function mGetLicense(ByVal iApplicationNumber As Integer, ByVal iDealerNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iSystemKey As String) As BrireTix.NServices.NBSLicense.NModels.Product

            Dim vProduct As BrireTix.NServices.NBSLicense.NModels.Product = Nothing

            Try

                ' The service takes the license holder before the dealer number, which is the
                ' reverse of this method's parameter order.
                Dim vResponse As BrireTix.ref.nl.dalnora.license.SGetLicense = mGetConnection.GetLicenseByLicenseHolderV3(iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iSystemKey)
                ' The response checks match the other overload, so the two lookups treat missing
                ' responses and codes the same way.
                If vResponse Is Nothing Then
                    Throw New Exception("No response received.")
                ElseIf vResponse.State <> 0 _
                AndAlso vResponse.Code <> "ExLicenseNotAvailable" _
                AndAlso vResponse.Code <> "ExProductNotFound" Then
                    Throw New Exception("Response returned state '" & vResponse.State.ToString & "' with code '" & vResponse.Code & "' and message '" & vResponse.Message & "'.")
                Else
                    vProduct = mConvertToProduct(vResponse)
                End If

            Catch ex As Exception
                ' Every argument goes to mLog as its own "Name: value" string. A missing relation
                ' number or a Nothing system key is written as "NULL".
                mLog(ex,
                        String.Format("ApplicationNumber: {0}", iApplicationNumber),
                        String.Format("DealerNumber: {0}", iDealerNumber),
                        String.Format("LicenseHolder: {0}", iLicenseHolder),
                        String.Format("RelationNumber: {0}", If(iRelationNumber.HasValue, iRelationNumber.Value.ToString, "NULL")),
                        String.Format("SystemKey: {0}", If(iSystemKey, "NULL")))
            End Try

            ' Nothing here has the same two meanings as in the other overload.
            Return vProduct

        End Function

        ''' <summary>
        ''' Returns True only when State is 0. Unlike mGetLicense, every non-zero code counts as a
        ''' failure here.
        ''' </summary>
        Public Overridable Function mSetLicenseActivated(ByVal iApplicationNumber As Integer, ByVal iDealerNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iSystemKey As String) As Boolean

            ' Only the success branch sets this value, so any exception leaves the result False.
            Dim vResult As Boolean = False

            Try
                ' As in the lookup, the license holder is passed before the dealer number.
                Dim vResponse As BrireTix.ref.nl.dalnora.license.SResponseMessage = mGetConnection.SetLicenseActivatedV3(iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iSystemKey)

                If vResponse Is Nothing Then
                    Throw New Exception("No response received.")
                ElseIf vResponse.State <> 0 Then
                    ' Here ExLicenseNotAvailable and ExProductNotFound are treated as errors and
                    ' thrown, unlike in mGetLicense.
                    Throw New Exception("Response returned state '" & vResponse.State.ToString & "' with code '" & vResponse.Code & "' and message '" & vResponse.Message & "'.")
                Else
                    vResult = True
                End If

            Catch ex As Exception
                ' The log text is the exception followed by the arguments. Example:
                ' "...[ApplicationNumber:5-DealerNumber:7-LicenseHolder:9-RelationNumber:NULL-SystemKey:NULL]".
                Dim vMessage As String = ex.ToString
                ' This message is built by hand and written straight to the framework log instead
                ' of going through mLog.
                vMessage &= "["
                vMessage &= "ApplicationNumber:" & iApplicationNumber
                vMessage &= "-DealerNumber:" & iDealerNumber
                vMessage &= "-LicenseHolder:" & iLicenseHolder
                ' A relation number without a value is written as NULL. Otherwise its ToString
                ' text is used.
                vMessage &= "-RelationNumber:" & If(iRelationNumber.HasValue, iRelationNumber.Value.ToString, "NULL")
                vMessage &= "-SystemKey:" & If(iSystemKey IsNot Nothing, iSystemKey, "NULL")
                vMessage &= "]"

                ' The entry is written with state Failed. The exception is not rethrown, so the
                ' caller sees only the False result.
                BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Failed, vMessage)
            End Try

            Return vResult

        End Function

        ''' <summary>
        ''' Sends an info version for the license identified by dealer, holder and relation. Like
        ''' mSetLicenseActivated, it returns True only when State is 0, and False after logging any
        ''' failure.
        ''' </summary>
        Public Overridable Function mSetInfo(ByVal iApplicationNumber As Integer, ByVal iDealerNumber As Integer, ByVal iLicenseHolder As Integer, ByVal iRelationNumber As System.Nullable(Of Integer), ByVal iInfoVersion As String) As Boolean

            Dim vResult As Boolean = False

            Try
                ' The holder and dealer arguments are again swapped to match the service's
                ' parameter order.
                Dim vResponse As BrireTix.ref.nl.dalnora.license.SResponseMessage = mGetConnection.SetInfoV3(iApplicationNumber, iLicenseHolder, iDealerNumber, iRelationNumber, iInfoVersion)

                If vResponse Is Nothing Then
                    Throw New Exception("No response received.")
                ElseIf vResponse.State <> 0 Then
                    Throw New Exception("Response returned state '" & vResponse.State.ToString & "' with code '" & vResponse.Code & "' and message '" & vResponse.Message & "'.")
                Else
                    vResult = True
                End If

            Catch ex As Exception
                ' The log text uses the same format as in mSetLicenseActivated, with InfoVersion
                ' last, for example
                ' "[ApplicationNumber:5-DealerNumber:7-LicenseHolder:9-RelationNumber:12-InfoVersion:NULL]".
                Dim vMessage As String = ex.ToString
                vMessage &= "["
                vMessage &= "ApplicationNumber:" & iApplicationNumber
                vMessage &= "-DealerNumber:" & iDealerNumber
                vMessage &= "-LicenseHolder:" & iLicenseHolder
                vMessage &= "-RelationNumber:" & If(iRelationNumber.HasValue, iRelationNumber.Value.ToString, "NULL")
                vMessage &= "-InfoVersion:" & If(iInfoVersion IsNot Nothing, iInfoVersion, "NULL")
                vMessage &= "]"

                BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.Failed, vMessage)
            End Try

            Return vResult

        End Function

        Public Overrides Function mIsAvailable() As Boolean
            ' This override never returns a value, so any code that calls mIsAvailable on this
            ' service gets a NotSupportedException.
            Throw New NotSupportedException
        End Function

        ''' <summary>
        ''' Returns Nothing unless State is 0. Modules are copied in response order, so with
        ''' duplicate numbers the first one wins in Product.mGetModule. An empty module list gives a
        ''' Product whose properties are all Nothing.
        ''' </summary>
        Private Function mConvertToProduct(ByVal iResponse As BrireTix.ref.nl.dalnora.license.SGetLicense) As BrireTix.NServices.NBSLicense.NModels.Product

            Dim vProduct As BrireTix.NServices.NBSLicense.NModels.Product = Nothing

            ' For a tolerated code such as ExProductNotFound, State is not 0, so this check makes
            ' the lookup methods return Nothing.
            If iResponse IsNot Nothing AndAlso iResponse.State = 0 Then

                vProduct = New BrireTix.NServices.NBSLicense.NModels.Product

                ' If Modules is Nothing, the For Each throws. The calling mGetLicense then catches
                ' and logs the exception and returns Nothing.
                For Each vModule As BrireTix.ref.nl.dalnora.license.SProductModule In iResponse.Modules

                    ' Each service module becomes a new ProductModule, one for one, with no
                    ' filtering on the Enabled flag or on the date range.
                    Dim vProductModule As New BrireTix.NServices.NBSLicense.NModels.ProductModule
                    vProductModule.pNumber = vModule.Number
                    vProductModule.pName = vModule.Name
                    vProductModule.pValue = vModule.Value
                    vProductModule.pEnabled = vModule.Enabled
                    ' The DateTimeFrom and DateTimeUntil values are copied exactly as the service
                    ' returned them.
                    vProductModule.pDateTimeFrom = vModule.DateTimeFrom
                    vProductModule.pDateTimeUntil = vModule.DateTimeUntil
                    vProduct.pModules.Add(vProductModule)

                Next
            End If

            ' Returns Nothing when the response is missing or has a non-zero State. Otherwise it
            ' returns a Product that holds every returned module.
            Return vProduct

        End Function

    End Class

End Namespace
