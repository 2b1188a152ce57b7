Namespace NServices.NFidin.NModels

    ''' <summary>
    ''' Serializable product record with identifiers, names, one producer and a list of properties.
    ''' It only holds values; no setter checks or converts its input.
    ''' </summary>
    <Serializable()> _
    Public Class Product
        Private _id As Integer
        Private _eanCode As String
        Private _registrationNumber As String
        Private _name As String
        Private _brandName As String
        Private _producer As ProductProducer
        ''' <summary>
        ''' Starts as Nothing, so a caller must assign a list before adding properties through
        ''' pProperties.
        ''' </summary>
        Private _properties As List(Of ProductProperty)

        ''' <summary>
        ''' 64-bit code kept separately from the Integer pId; the two are not linked anywhere in
        ''' this class.
        ''' </summary>
        Private _internalcode As Int64
        ''' <summary>
        ''' Integer identifier, independent of pInternalCode and pEanCode.
        ''' </summary>
        Public Property pId As Integer
            Get
                Return _id
            End Get
            Set(ByVal value As Integer)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text exactly as given, with no format or length check.
        ''' </summary>
        Public Property pEanCode As String
            Get
                Return _eanCode
            End Get
            Set(ByVal value As String)
                _eanCode = value
            End Set
        End Property

        Public Property pInternalCode As Int64
            Get
                Return _internalcode
            End Get
            Set(ByVal value As Int64)
                _internalcode = value
            End Set
        End Property
        Public Property pRegistrationNumber As String
            Get
                Return _registrationNumber
            End Get
            Set(ByVal value As String)
                _registrationNumber = value
            End Set
        End Property
        Public Property pName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property pBrandName As String
            Get
                Return _brandName
            End Get
            Set(ByVal value As String)
                _brandName = value
            End Set
        End Property
        ''' <summary>
        ''' A single producer object, Nothing until assigned.
        ''' </summary>
        Public Property pProducer As ProductProducer
            Get
                Return _producer
            End Get
            Set(ByVal value As ProductProducer)
                _producer = value
            End Set
        End Property
        ''' <summary>
        ''' Returns the stored list itself rather than a copy, so changes made through it affect
        ''' this product.
        ''' </summary>
        Public Property pProperties As List(Of ProductProperty)
            Get
                Return _properties
            End Get
            Set(ByVal value As List(Of ProductProperty))
                _properties = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Serializable producer details referenced from Product.pProducer. It holds plain fields with
    ''' no validation.
    ''' </summary>
    <Serializable()> _
    Public Class ProductProducer
        Private _id As Integer
        Private _name As String
        Private _address As String
        Private _city As String

        Public Property pId As Integer
            Get
                Return _id
            End Get
            Set(ByVal value As Integer)
                _id = value
            End Set
        End Property
        Public Property pName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property
        Public Property pAddress As String
            Get
                Return _address
            End Get
            Set(ByVal value As String)
                _address = value
            End Set
        End Property
        Public Property pCity As String
            Get
                Return _city
            End Get
            Set(ByVal value As String)
                _city = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Serializable name and value pair attached to a product through pProperties. Both parts are
    ''' free text.
    ''' </summary>
    <Serializable()> _
    Public Class ProductProperty
        Private _id As Integer
        Private _name As String
        Private _value As String
        Private _serialno As Integer

        Public Property pId As Integer
            Get
                Return _id
            End Get
            Set(value As Integer)
                _id = value
            End Set
        End Property

        Public Property pName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property pValue As String
            Get
                Return _value
            End Get
            Set(ByVal value As String)
                _value = value
            End Set
        End Property
        ''' <summary>
        ''' Stored as given; nothing here orders properties by it or keeps it unique.
        ''' </summary>
        Public Property pSerialno As Integer
            Get
                Return _serialno
            End Get
            Set(value As Integer)
                _serialno = value
            End Set
        End Property

    End Class


End Namespace
