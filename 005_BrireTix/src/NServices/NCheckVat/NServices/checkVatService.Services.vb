' Wraps the generated checkVat port client as an IServiceReference, the connection type that the
' VAT Service's mGetConnection hands out.
Imports System.ServiceModel
Imports BrireTix.NServices.NCommon.NInterfaces

Namespace NServices.NCheckVat.NServices
    Public Class CheckVatClient
        Inherits ref.eu.europa.ec.checkVatPortTypeClient
        Implements IServiceReference

#Region "CORE"
        ''' <summary>
        ''' The caller supplies all channel settings.
        ''' </summary>
        Public Sub New(iBinding As System.ServiceModel.Channels.Binding, iRemoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(iBinding, iRemoteAddress)
        End Sub

#End Region

    End Class

End Namespace
