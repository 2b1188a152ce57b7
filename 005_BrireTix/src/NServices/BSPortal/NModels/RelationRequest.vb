' Groups the parameters of a relation request: an optional start date, a relation number with its
' number type, a record count and record number, and an import destination code. Every field
' starts as Nothing, and each property stores whatever it is given unchecked.
Namespace NServices.BSPortal.NModels
    Public Class RelationRequest

        ''' <summary>
        ''' Nullable so the date can be left out; Nothing stays distinct from DateTime.MinValue.
        ''' </summary>
        Private _dateFrom As Nullable(Of DateTime)

        Public Property pDateFrom() As Nullable(Of DateTime)
            Get
                Return Me._dateFrom
            End Get
            Set(ByVal value As Nullable(Of DateTime))
                Me._dateFrom = value
            End Set
        End Property

        ''' <summary>
        ''' Free-text number type paired with pRelationNumber; nothing here checks that the two
        ''' belong together.
        ''' </summary>
        Private _relationNumberType As String

        Public Property pRelationNumberType() As String
            Get
                Return Me._relationNumberType
            End Get
            Set(ByVal value As String)
                Me._relationNumberType = value
            End Set
        End Property

        Private _relationNumber As String

        Public Property pRelationNumber() As String
            Get
                Return Me._relationNumber
            End Get
            Set(ByVal value As String)
                Me._relationNumber = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable so a missing count is Nothing rather than zero.
        ''' </summary>
        Private _recordCount As Nullable(Of Integer)

        Public Property pRecordCount() As Nullable(Of Integer)
            Get
                Return Me._recordCount
            End Get
            Set(ByVal value As Nullable(Of Integer))
                Me._recordCount = value
            End Set
        End Property

        ''' <summary>
        ''' A String unlike pRecordCount, so the record number is passed as text rather than a
        ''' numeric value.
        ''' </summary>
        Private _recordNumber As String

        Public Property pRecordNumber() As String
            Get
                Return Me._recordNumber
            End Get
            Set(ByVal value As String)
                Me._recordNumber = value
            End Set
        End Property

        Private _importDestinationCode As String

        Public Property pImportDestinationCode() As String
            Get
                Return Me._importDestinationCode
            End Get
            Set(ByVal value As String)
                Me._importDestinationCode = value
            End Set
        End Property

    End Class
End Namespace
