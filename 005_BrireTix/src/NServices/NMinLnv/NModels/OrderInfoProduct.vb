' Holds one order for an information product: its request number and dates, the delivery address,
' up to three mail addresses, a description, and code-list values for product, medium, shipping
' method, frequency and order state. It has no base class, so unlike OrderResponse it carries no
' ProcessingResult. It is serializable, and every property just reads or writes its own field with
' no validation, defaults or links between fields.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class OrderInfoProduct

#Region "   Properties"

        ''' <summary>
        ''' Long? lets the request number be Nothing when none is given. OrderResponse types its
        ''' pRequestNumber the same way.
        ''' </summary>
        Private _requestNumber As Long?
        Private _infoProduct As Codelist(Of EInfoProduct)
        ''' <summary>
        ''' Three nullable dates: the request date and the from/until period. None of them is
        ''' checked against the others, so a period whose until date falls before its from date is
        ''' stored as given.
        ''' </summary>
        Private _requestDate As Date?
        Private _fromDate As Date?
        Private _untilDate As Date?
        ''' <summary>
        ''' Address, zip code and city are free strings with no format checks.
        ''' </summary>
        Private _address As String
        Private _zipcode As String
        Private _city As String
        ''' <summary>
        ''' Three separate mail address slots rather than a list. Unused slots stay Nothing, and
        ''' nothing sorts or deduplicates them.
        ''' </summary>
        Private _mailAddress As String
        Private _mailAddress2 As String
        Private _mailAddress3 As String
        Private _productDescription As String
        ''' <summary>
        ''' Medium, shipping method and frequency use the same code-list types as the matching
        ''' properties on InformationProduct, so values can be assigned across directly.
        ''' </summary>
        Private _medium As Codelist(Of EMedium)
        Private _shippingMethod As Codelist(Of EShippingMethod)
        Private _frequency As Codelist(Of EFrequenty)
        Private _stateOrder As Codelist(Of EStateOrder)

#End Region

        ''' <summary>
        ''' HasValue tells whether a request number was supplied. Reading .Value while it is Nothing
        ''' throws InvalidOperationException.
        ''' </summary>
        Public Property pRequestNumber As Long?
            Get
                Return _requestNumber
            End Get
            Set(value As Long?)
                _requestNumber = value
            End Set
        End Property

        ''' <summary>
        ''' Same code-list type as pBrightCode on InformationProduct.
        ''' </summary>
        Public Property pInfoProduct As Codelist(Of EInfoProduct)
            Get
                Return _infoProduct
            End Get
            Set(value As Codelist(Of EInfoProduct))
                _infoProduct = value
            End Set
        End Property

        Public Property pRequestDate As Date?
            Get
                Return _requestDate
            End Get
            Set(value As Date?)
                _requestDate = value
            End Set
        End Property

        Public Property pFromDate As Date?
            Get
                Return _fromDate
            End Get
            Set(value As Date?)
                _fromDate = value
            End Set
        End Property

        Public Property pUntilDate As Date?
            Get
                Return _untilDate
            End Get
            Set(value As Date?)
                _untilDate = value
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

        Public Property pMailAddress As String
            Get
                Return _mailAddress
            End Get
            Set(value As String)
                _mailAddress = value
            End Set
        End Property

        Public Property pMailAddress2 As String
            Get
                Return _mailAddress2
            End Get
            Set(value As String)
                _mailAddress2 = value
            End Set
        End Property

        Public Property pMailAddress3 As String
            Get
                Return _mailAddress3
            End Get
            Set(value As String)
                _mailAddress3 = value
            End Set
        End Property

        Public Property pProductDescription As String
            Get
                Return _productDescription
            End Get
            Set(value As String)
                _productDescription = value
            End Set
        End Property

        Public Property pMedium As Codelist(Of EMedium)
            Get
                Return _medium
            End Get
            Set(value As Codelist(Of EMedium))
                _medium = value
            End Set
        End Property

        Public Property pShippingMethod As Codelist(Of EShippingMethod)
            Get
                Return _shippingMethod
            End Get
            Set(value As Codelist(Of EShippingMethod))
                _shippingMethod = value
            End Set
        End Property

        ''' <summary>
        ''' Exposed as pFrequency, while InformationProduct names the same kind of value
        ''' pProposedFrequenty.
        ''' </summary>
        Public Property pFrequency As Codelist(Of EFrequenty)
            Get
                Return _frequency
            End Get
            Set(value As Codelist(Of EFrequenty))
                _frequency = value
            End Set
        End Property

        Public Property pStateOrder As Codelist(Of EStateOrder)
            Get
                Return _stateOrder
            End Get
            Set(value As Codelist(Of EStateOrder))
                _stateOrder = value
            End Set
        End Property

    End Class

End Namespace
