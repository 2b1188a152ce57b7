' Adjusts WCF operations on the client side only. It replaces each operation's message formatter
' with a WcfFormatter that wraps the original, so requests and replies pass through SOAP logging.
' The binding-parameter, dispatch and validation hooks do nothing.
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace NServices.NCommon.NExtensions


  Public Class WcfBehavior
    Implements Global.System.ServiceModel.Description.IOperationBehavior

#Region "enum"

#End Region
#Region "class"

#End Region

#Region "const"

#End Region

#Region "fields"

#End Region

#Region "constructors"

#End Region

#Region "properties"

#End Region

#Region "methods"
    Public Sub AddBindingParameters(iOperationDescription As OperationDescription, iBindingParameters As BindingParameterCollection) Implements IOperationBehavior.AddBindingParameters

    End Sub
    Public Sub ApplyClientBehavior(iOperationDescription As OperationDescription, iClientOperation As ClientOperation) Implements IOperationBehavior.ApplyClientBehavior
      ' The existing formatter becomes the inner one and still does the actual serialization; only
      ' logging is added around it.
      iClientOperation.Formatter = New NExtensions.WcfFormatter(iOperationDescription, iClientOperation.Formatter)
    End Sub
    Public Sub ApplyDispatchBehavior(iOperationDescription As OperationDescription, iDispatchOperation As DispatchOperation) Implements IOperationBehavior.ApplyDispatchBehavior

    End Sub
    Public Sub Validate(iOperationDescription As OperationDescription) Implements IOperationBehavior.Validate

    End Sub
#End Region

  End Class

End Namespace
