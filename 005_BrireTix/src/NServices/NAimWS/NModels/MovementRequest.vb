' Carries the input for one movement request: species, from, to and third-party ids, a move date,
' lot values, inward and onward reference ids, a software id, a tag count, a lot action, and a
' list of MovementTagRequest entries. Every property is a direct pass-through, and none is
' computed from another. pNumTags is therefore not kept in step with pMovementTag.Count, and each
' is set on its own. Value-type fields are nullable, so each can be left unset independently of
' the others.
#Region "Imports"

Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels

#End Region 'Imports

Namespace NServices.NAimWS.NModels
    Public Class MovementRequest

#Region "Attributes"

        ''' <summary>
        ''' Nullable here, unlike AnimalExportEligible.pSpeciesId, so an unset species is Nothing
        ''' rather than 0.
        ''' </summary>
        Private _pSpeciesId As Nullable(Of Integer)
        Private _pMovedFromId As String
        Private _pMovedToId As String
        Private _pThirdPartyId As String
        ''' <summary>
        ''' Nullable, so a missing date is Nothing rather than the Date.MinValue that
        ''' AnimalMovement.pMovementDate reports.
        ''' </summary>
        Private _pMoveDate As Nullable(Of Date)
        Private _pLotNum As String
        Private _pInwardMovementRefId As String
        Private _pOnwardMovementRefId As String
        Private _pSoftwareId As String
        ''' <summary>
        ''' Independent of the list below. For example, adding three MovementTagRequest items leaves
        ''' pNumTags as Nothing until 3 is assigned to it.
        ''' </summary>
        Private _pNumTags As Nullable(Of Integer)
        ''' <summary>
        ''' An optional action for the whole lot. Each tag in pMovementTag also carries its own
        ''' non-nullable EAction, which holds EAction's zero value when unset.
        ''' </summary>
        Private _pLotAction As Nullable(Of EAction)
        Private _pMovementTag As List(Of MovementTagRequest)

#End Region 'Attributes

#Region "Properties"

#Region "Constructor"

        ''' <summary>
        ''' Constructor to initialize attributes
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Only the tag list is created here, so a new request has zero tags and every other
            ' field unset.
            Me.pMovementTag = New List(Of MovementTagRequest)
        End Sub

#End Region 'Constructor

#Region "Getters/Setters"

        Public Property pSpeciesId() As Nullable(Of Integer)
            Get
                Return Me._pSpeciesId
            End Get
            Set(ByVal value As Nullable(Of Integer))
                Me._pSpeciesId = value
            End Set
        End Property

        Public Property pMovedFromId() As String
            Get
                Return Me._pMovedFromId
            End Get
            Set(ByVal value As String)
                Me._pMovedFromId = value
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

        Public Property pThirdPartyId() As String
            Get
                Return Me._pThirdPartyId
            End Get
            Set(ByVal value As String)
                Me._pThirdPartyId = value
            End Set
        End Property

        Public Property pMoveDate() As Nullable(Of Date)
            Get
                Return Me._pMoveDate
            End Get
            Set(ByVal value As Nullable(Of Date))
                Me._pMoveDate = value
            End Set
        End Property

        Public Property pLotNum() As String
            Get
                Return Me._pLotNum
            End Get
            Set(ByVal value As String)
                Me._pLotNum = value
            End Set
        End Property

        Public Property pInwardMovementRefId() As String
            Get
                Return Me._pInwardMovementRefId
            End Get
            Set(ByVal value As String)
                Me._pInwardMovementRefId = value
            End Set
        End Property

        Public Property pOnwardMovementRefId() As String
            Get
                Return Me._pOnwardMovementRefId
            End Get
            Set(ByVal value As String)
                Me._pOnwardMovementRefId = value
            End Set
        End Property

        Public Property pSoftwareId() As String
            Get
                Return Me._pSoftwareId
            End Get
            Set(ByVal value As String)
                Me._pSoftwareId = value
            End Set
        End Property

        Public Property pNumTags() As Nullable(Of Integer)
            Get
                Return Me._pNumTags
            End Get
            Set(ByVal value As Nullable(Of Integer))
                Me._pNumTags = value
            End Set
        End Property

        Public Property pLotAction() As Nullable(Of EAction)
            Get
                Return Me._pLotAction
            End Get
            Set(ByVal value As Nullable(Of EAction))
                Me._pLotAction = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the live list, so tags added through it are the ones the request holds, with no
        ''' copying.
        ''' </summary>
        Public Property pMovementTag() As List(Of MovementTagRequest)
            Get
                Return Me._pMovementTag
            End Get
            Set(ByVal value As List(Of MovementTagRequest))
                Me._pMovementTag = value
            End Set
        End Property

#End Region 'Getters/Setters

#End Region 'Properties

    End Class
End Namespace
