' Defines response types. Register extends Response with header fields, movement reference ids and
' a list of MoveTag results, and exposes pIsSuccess from the inherited pState. The remaining
' classes form a tree for System.Xml.Serialization: batchJobResponse holds batch errors and one
' BatchTransactionResponseType. That type holds at most one each of three detail responses.
#Region "Imports"

Imports System.Xml.Serialization
Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon

#End Region 'Imports

Namespace NServices.NAimWS.NModels

    Public Class Register
        Inherits Response

        ''' <summary>
        ''' Creates the MoveTag list empty so results can be added at once, while the string
        ''' properties start as Nothing.
        ''' </summary>
        Public Sub New()
            pMoveTagResponse = New List(Of MoveTag)
        End Sub

        Public Property pHeaderStatus As String

        Public Property pErrorCode As String


        Public Property pInwardMovementRefId As String
        Public Property pOnwardMovementRefId As String
        Public Property pMoveTagResponse As List(Of MoveTag)
        Public Property pSoftwareId As String
        Public ReadOnly Property pIsSuccess() As Boolean
            Get
                ' OrElse short-circuits, so pState.pEnum is read only when pState exists and
                ' compared only when it is set. A missing piece, or any state other than OK, gives
                ' False.
                If Me.pState Is Nothing OrElse
                  Me.pState.pEnum Is Nothing OrElse
                  Me.pState.pEnum <> NCommon.NEnums.EResponseState.OK Then
                    Return False
                End If
                Return True
            End Get
        End Property
    End Class

    Public Class batchJobResponse
        ''' <summary>
        ''' XmlElement on a list writes each string as its own batchError element with no wrapper.
        ''' The initializer means the list starts empty rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("batchError")>
        Public Property batchError() As List(Of String) = New List(Of String)()

        <System.Xml.Serialization.XmlElementAttribute("batchTransResponse")>
        Public Property batchTransResponse() As BatchTransactionResponseType
        ''' <summary>
        ''' These four properties are written as XML attributes of the batchJobResponse element, not
        ''' as child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property fileName() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property dateGen() As Date

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property numTrans() As Integer

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property senderId() As String
    End Class
    Public Class BatchTransactionResponseType
        Public Property status() As String

        Public Property amsError() As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property transType() As String

        <System.Xml.Serialization.XmlElementAttribute("animalDetailsResponse")>
        Public Property AnimalDetailsResponse() As AnimalDetailsResponseTransType
        <System.Xml.Serialization.XmlElementAttribute("movementPreclearanceResponse")>
        Public Property MovementPreclearanceResponse() As MovementPreclearanceResponseType

        <System.Xml.Serialization.XmlElementAttribute("movementResponse")>
        Public Property MovementResponse() As MovementResponseTransType
    End Class
    Public Class AnimalDetailsResponseTransType
        Public Property status() As String

        ''' <summary>
        ''' Both children are created up front, so they are non-null on a new instance.
        ''' </summary>
        Public Property lotDetailsResponse() As LotDetailsTransType = New LotDetailsTransType()

        Public Property moveTagResponse() As MovementTagResponseType = New MovementTagResponseType()
        Public Property amsError() As String
    End Class

    Public Class LotDetailsTransType
        Public Property lotNum() As String
        Public Property inwardMovementRefId() As String
    End Class

    Public Class HerdProfileAnimalType
        Public Property tagNum() As String

        Public Property dob() As Nullable(Of Date)

        Public Property sex() As String

        Public Property breed() As String

        Public Property dateMovedIn() As Nullable(Of Date)

        Public Property tbTestDate() As Nullable(Of Date)
    End Class
End Namespace
