' Holds the per-tag outcome of a movement: the tag number, two animal ids, an optional animal
' status, a list of error strings and a list of AnimalIrregularity records. Register keeps a list
' of these in pMoveTagResponse. The constructor creates both lists empty, and every property
' passes values through without checks.
Namespace NServices.NAimWS.NModels
    Public Class MoveTag

#Region "Attributes"

        Private _pTagNum As String
        Private _pMovementAnimalId As String
        Private _pSoftwareAnimalId As String
        ''' <summary>
        ''' Qualified as NEnums.EAnimalStatus because this file has no Imports, and Nothing means no
        ''' status was set.
        ''' </summary>
        Private _pAnimalStatus As Nullable(Of NEnums.EAnimalStatus)
        ''' <summary>
        ''' Plain strings, one per error, kept in insertion order and allowed to repeat.
        ''' </summary>
        Private _pAmsError As List(Of String)
        Private _pAimIrreg As List(Of NModels.AnimalIrregularity)

#End Region 'Attributes

#Region "Properties"

#Region "Constructor"

        ''' <summary>
        ''' Constructor to initialize attributes
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Both lists start empty, so a tag with no errors or irregularities reports Count 0.
            ' The order of the two assignments does not matter.
            Me.pAimIrreg = New List(Of AnimalIrregularity)
            Me.pAmsError = New List(Of String)
        End Sub

#End Region 'Constructor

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

        Public Property pAnimalStatus() As Nullable(Of NEnums.EAnimalStatus)
            Get
                Return Me._pAnimalStatus
            End Get
            Set(ByVal value As Nullable(Of NEnums.EAnimalStatus))
                Me._pAnimalStatus = value
            End Set
        End Property

        Public Property pAmsError() As List(Of String)
            Get
                Return Me._pAmsError
            End Get
            Set(ByVal value As List(Of String))
                Me._pAmsError = value
            End Set
        End Property

        Public Property pAimIrreg() As List(Of AnimalIrregularity)
            Get
                Return Me._pAimIrreg
            End Get
            Set(ByVal value As List(Of AnimalIrregularity))
                Me._pAimIrreg = value
            End Set
        End Property

#End Region 'Getters/Setters

#End Region 'Properties

    End Class
End Namespace
