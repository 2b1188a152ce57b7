Imports DorriVio.NEnums

Namespace NModels
''' <summary>
''' One entry of a listing, holding name, folder, timestamp, kind and optional size; its full path
''' is always built on demand from folder and name, so the two can be set in any order.
''' </summary>
Public Class ListItem
    Private _name As String
    Private _folder As String
    Private _dateTime As DateTime
    Private _type As EListItemType
    Private _size? As ULong

    ''' <summary>
    ''' Returns pPath, so displaying the item shows folder plus name rather than the type name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return pPath
    End Function

#Region "get/set"
    Public Property pName() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property

    Public Property pFolder() As String
        Get
            Return _folder
        End Get
        Set(ByVal value As String)
            _folder = value

            ' The trailing slash lets pPath join folder and name directly, e.g. "/pub" and "a.txt"
            ' give "/pub/a.txt".
            If Not _folder.EndsWith("/") Then _folder += "/"
        End Set
    End Property

    Public Property pDateTime() As DateTime
        Get
            Return _dateTime
        End Get
        Set(ByVal value As DateTime)
            _dateTime = value
        End Set
    End Property

    Public Property pType() As EListItemType
        Get
            Return _type
        End Get
        Set(ByVal value As EListItemType)
            _type = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing when the listing gave no numeric size, as for folders.
    ''' </summary>
    Public Property pSize() As Nullable(Of ULong)
        Get
            Return _size
        End Get
        Set(ByVal value As Nullable(Of ULong))
            _size = value
        End Set
    End Property

    Public ReadOnly Property pPath() As String
        Get
            ' No separator is added here because pFolder guarantees a trailing "/" once set;
            ' before pFolder is set, VB's & treats the Nothing folder as an empty string, so the
            ' result is just the name.
            Return _folder & _name
        End Get
    End Property
#End Region

End Class

End Namespace
