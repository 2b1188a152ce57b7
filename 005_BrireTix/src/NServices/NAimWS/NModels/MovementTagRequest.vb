' Describes one tag inside a MovementRequest: a tag number, two animal ids, and an EAction for
' that animal, each stored and returned unchanged.
#Region "Imports"

Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels

#End Region 'Imports

Namespace NServices.NAimWS.NModels
    Public Class MovementTagRequest

#Region "Attributes"

        ''' <summary>
        ''' Free text with no format check, and nothing here relates it to the parent request's lot
        ''' number.
        ''' </summary>
        Private _pTagNum As String
        Private _pMovementAnimalId As String
        Private _pSoftwareAnimalId As String
        ''' <summary>
        ''' Not nullable, unlike MovementRequest.pLotAction. A tag whose action was never set
        ''' therefore holds EAction's zero value, which cannot be told apart from an action
        ''' explicitly set to that value.
        ''' </summary>
        Private _pAnimalAction As EAction

#End Region 'Attributes

#Region "Properties"

#Region "Getters/Setters"

        Public Property pTagNum() As String
            Get
                Return Me._pTagNum
            End Get
            Set(ByVal value As String)
                Me._pTagNum = value
            End Set
        End Property

        Public Property pMovementAnimalId() As String
            Get
                Return Me._pMovementAnimalId
            End Get
            Set(ByVal value As String)
                Me._pMovementAnimalId = value
            End Set
        End Property

        Public Property pSoftwareAnimalId() As String
            Get
                Return Me._pSoftwareAnimalId
            End Get
            Set(ByVal value As String)
                Me._pSoftwareAnimalId = value
            End Set
        End Property

        Public Property pAnimalAction() As EAction
            Get
                Return Me._pAnimalAction
            End Get
            Set(ByVal value As EAction)
                Me._pAnimalAction = value
            End Set
        End Property

#End Region 'Getters/Setters

#End Region 'Properties

    End Class
End Namespace
