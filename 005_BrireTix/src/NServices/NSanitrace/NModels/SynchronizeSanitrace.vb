' Provides the Sanitrace types for a synchronisation request: a relation that implements
' ISyncRelation, and a request that closes the generic SyncRequest over that relation,
' EAnimalGroup, AnimalNotification and AnimalNotificationGroup. The request's constructor gives it
' a fresh relation, whose pRelationUbn stores its value in the facility code field.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NSanitrace.NEnums

Namespace NServices.NSanitrace.NModels
    <Serializable>
    Public Class SyncSanitraceRelation
        Implements ISyncRelation
#Region "Fields"
        Private _relationStartDate As Date
        Private _facilityCode As String
#End Region
#Region "Properties"
        Public Property pRelationStartDate As Date Implements ISyncRelation.pRelationStartDate
            Get

            End Get
            Set(value As Date)

            End Set
        End Property

        ''' <summary>
        ''' The interface's pRelationUbn is backed by _facilityCode, so reading it returns whatever
        ''' facility code was set.
        ''' </summary>
        Public Property pRelationUbn As String Implements ISyncRelation.pRelationUbn
            Get
                Return _facilityCode
            End Get
            Set(value As String)
                _facilityCode = value
            End Set
        End Property
#End Region
#Region "Constructor"
#End Region
    End Class
    <Serializable>
    Public Class SyncSanitraceRequest
        Inherits SyncRequest(Of SyncSanitraceRelation, EAnimalGroup, AnimalNotification, AnimalNotificationGroup)
#Region "Fields"
#End Region
#Region "Properties"
#End Region
#Region "Constructor"
        Public Sub New()
            ' pRelation is inherited from SyncRequest; assigning a new SyncSanitraceRelation here
            ' means the request holds a relation object from construction on.
            pRelation = New SyncSanitraceRelation
        End Sub
#End Region
    End Class
End Namespace
