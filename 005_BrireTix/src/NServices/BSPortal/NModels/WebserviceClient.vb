Namespace NServices.BSPortal.NModels
    ''' <summary>
    ''' Client record. pClientId is Nothing until assigned, and the code and name take any string
    ''' without checks.
    ''' </summary>
    Public Class WebserviceClient

        ''' <summary>
        ''' Nullable, so HasValue tells an unassigned id apart from an id of zero.
        ''' </summary>
        Private _clientId As Nullable(Of Integer)

        Public Property pClientId() As Nullable(Of Integer)
            Get
                Return Me._clientId
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Setting Nothing makes the id unassigned again; zero and negative values are
                ' stored as given.
                Me._clientId = value
            End Set
        End Property

        Private _clientCode As String

        Public Property pClientCode() As String
            Get
                Return Me._clientCode
            End Get
            Set(ByVal value As String)
                ' The getter returns exactly what was set, so Nothing or an empty code reads back
                ' unchanged.
                Me._clientCode = value
            End Set
        End Property

        Private _clientName As String

        Public Property pClientName() As String
            Get
                Return Me._clientName
            End Get
            Set(ByVal value As String)
                ' Each property stands alone; setting the name leaves the id and code untouched.
                Me._clientName = value
            End Set
        End Property

    End Class
End Namespace
