' Records one movement of an animal between two parties: an id and a Codelist(Of ERole) role for
' each side, plus the movement date. All five properties are pass-through accessors with no checks
' on the values, so the from and to sides are not compared or validated against each other.
#Region "Imports"

Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NModels

#End Region 'Imports

Namespace NServices.NAimWS.NModels
    Public Class AnimalMovement

#Region "Attributes"

        Private _pMovedFromId As String
        ''' <summary>
        ''' Roles are held as the concrete Codelist class, a reference type. If one instance is
        ''' assigned to both sides, changing it changes both.
        ''' </summary>
        Private _pMovedFromRole As Codelist(Of ERole)
        Private _pMovedToId As String
        Private _pMovedToRole As Codelist(Of ERole)
        ''' <summary>
        ''' Non-nullable, so an unset movement date reads as Date.MinValue.
        ''' </summary>
        Private _pMovementDate As Date

#End Region 'Attributes

#Region "Properties"

        Public Property pMovedFromId() As String
            Get
                Return Me._pMovedFromId
            End Get
            Set(ByVal value As String)
                Me._pMovedFromId = value
            End Set
        End Property

        Public Property pMovedFromRole() As Codelist(Of ERole)
            Get
                Return Me._pMovedFromRole
            End Get
            Set(ByVal value As Codelist(Of ERole))
                Me._pMovedFromRole = value
            End Set
        End Property

        Public Property pMovedToId() As String
            Get
                Return Me._pMovedToId
            End Get
            Set(ByVal value As String)
                Me._pMovedToId = value
            End Set
        End Property

        Public Property pMovedToRole() As Codelist(Of ERole)
            Get
                Return Me._pMovedToRole
            End Get
            Set(ByVal value As Codelist(Of ERole))
                Me._pMovedToRole = value
            End Set
        End Property

        Public Property pMovementDate() As Date
            Get
                Return Me._pMovementDate
            End Get
            Set(ByVal value As Date)
                Me._pMovementDate = value
            End Set
        End Property

#End Region 'Properties

    End Class
End Namespace
