' Describes one delivery address for a relation: the relation number, an address description, zip
' code, city and an address type taken from a code list. The class is marked Serializable, so
' serializing an instance also requires the Codelist(Of EAddressType) it holds to be serializable.
' The properties have no checks; each one stores and returns its own field.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
    <Serializable>
    Public Class DeliveryAddress

#Region "   Properties"

        ''' <summary>
        ''' Kept as a string, so leading zeros and any other formatting in the number are preserved
        ''' as given.
        ''' </summary>
        Private _relationNumber As String
        Private _addressDescription As String
        Private _zipcode As String
        Private _city As String
        Private _addressType As Codelist(Of EAddressType)

#End Region

        Public Property pRelationNumber As String
            Get
                Return _relationNumber
            End Get
            Set(value As String)
                _relationNumber = value
            End Set
        End Property

        Public Property pAddressDescription As String
            Get
                Return _addressDescription
            End Get
            Set(value As String)
                _addressDescription = value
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

        Public Property pAddressType As Codelist(Of EAddressType)
            Get
                Return _addressType
            End Get
            Set(value As Codelist(Of EAddressType))
                _addressType = value
            End Set
        End Property

    End Class
End Namespace
