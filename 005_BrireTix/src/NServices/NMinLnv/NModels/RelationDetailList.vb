' A response that is itself a list of RelationDetails. It inherits GeneralResponse for
' pProcessingResult and implements IList(Of RelationDetails) by forwarding each member to a
' private List. Callers can loop over it, index it and add to it directly, and read the processing
' result from the same object. Each list member is a one-line delegation, so bad indexes,
' duplicates and Nothing items behave exactly as they do in List(Of T).
Namespace NServices.NMinLnv.NModels

    <Serializable>
    Public Class RelationDetailList
        Inherits GeneralResponse
        Implements IList(Of RelationDetails)

        ''' <summary>
        ''' Created together with the instance and never reassigned, so the list is empty, not
        ''' Nothing, before anything is added.
        ''' </summary>
        Private _relationDetails As New List(Of RelationDetails)

        Public Function IndexOf(item As RelationDetails) As Integer Implements IList(Of RelationDetails).IndexOf
            Return _relationDetails.IndexOf(item)
        End Function

        ''' <summary>
        ''' An index outside 0 to Count-1 throws ArgumentOutOfRangeException from the inner list.
        ''' </summary>
        Default Public Property Item(index As Integer) As RelationDetails Implements IList(Of RelationDetails).Item
            Get
                Return _relationDetails(index)
            End Get
            Set(value As RelationDetails)
                _relationDetails(index) = value
            End Set
        End Property

        Public Sub Insert(index As Integer, item As RelationDetails) Implements IList(Of RelationDetails).Insert
            _relationDetails.Insert(index, item)
        End Sub

        Public Sub RemoveAt(index As Integer) Implements IList(Of RelationDetails).RemoveAt
            _relationDetails.RemoveAt(index)
        End Sub

        Public ReadOnly Property Count As Integer Implements ICollection(Of RelationDetails).Count
            Get
                Return _relationDetails.Count
            End Get
        End Property

        ''' <summary>
        ''' Always False, which matches Add, Insert, Remove and Clear all changing the inner list.
        ''' </summary>
        Public ReadOnly Property IsReadOnly As Boolean Implements ICollection(Of RelationDetails).IsReadOnly
            Get
                Return False
            End Get
        End Property

        Public Sub Add(item As RelationDetails) Implements ICollection(Of RelationDetails).Add
            _relationDetails.Add(item)
        End Sub

        Public Sub Clear() Implements ICollection(Of RelationDetails).Clear
            _relationDetails.Clear()
        End Sub

        Public Sub CopyTo(array() As RelationDetails, arrayIndex As Integer) Implements ICollection(Of RelationDetails).CopyTo
            _relationDetails.CopyTo(array, arrayIndex)
        End Sub

        Public Function Contains(item As RelationDetails) As Boolean Implements ICollection(Of RelationDetails).Contains
            Return _relationDetails.Contains(item)
        End Function

        Public Function Remove(item As RelationDetails) As Boolean Implements ICollection(Of RelationDetails).Remove
            Return _relationDetails.Remove(item)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of RelationDetails) Implements IEnumerable(Of RelationDetails).GetEnumerator
            Return _relationDetails.GetEnumerator()
        End Function

        ''' <summary>
        ''' The non-generic enumerator is implemented privately and returns the same list
        ''' enumerator, so For Each works through either interface.
        ''' </summary>
        Private Function IEnumerable_GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _relationDetails.GetEnumerator()
        End Function

    End Class

End Namespace
