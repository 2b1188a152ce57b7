' Result of placing an order: request and order serial numbers, plus arrays of per-parameter
' results and remarks. The overall outcome comes from GeneralResponse as pProcessingResult.
Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class OrderResponse
        Inherits GeneralResponse

#Region "   Properties"

        ''' <summary>
        ''' Both numbers are Long? and stay Nothing unless they are set.
        ''' </summary>
        Private _requestNumber As Long?
        Private _orderSerialNumber As Long?
        ''' <summary>
        ''' These are fixed arrays rather than lists. Both start as Nothing, so callers check for
        ''' Nothing before looping. An assigned array is kept as that same instance.
        ''' </summary>
        Private _orderParameters As OrderResponseParameter()
        Private _orderRemarks As OrderResponseRemark()

#End Region

        Public Property pRequestNumber As Long?
            Get
                Return _requestNumber
            End Get
            Set(value As Long?)
                _requestNumber = value
            End Set
        End Property

        Public Property pOrderSerialNumber As Long?
            Get
                Return _orderSerialNumber
            End Get
            Set(value As Long?)
                _orderSerialNumber = value
            End Set
        End Property

        Public Property pParameters As OrderResponseParameter()
            Get
                Return _orderParameters
            End Get
            Set(value As OrderResponseParameter())
                _orderParameters = value
            End Set
        End Property

        Public Property pRemarks As OrderResponseRemark()
            Get
                Return _orderRemarks
            End Get
            Set(value As OrderResponseRemark())
                _orderRemarks = value
            End Set
        End Property

    End Class

End Namespace
