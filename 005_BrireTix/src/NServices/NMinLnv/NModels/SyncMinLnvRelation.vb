' Carries the relation data for a sync request and implements ISyncRelation, which exposes the
' start date and pRelationUbn through that interface. The relation number, user name and password
' are extra properties outside the interface, and all three are marked Obsolete. SyncMinLnvRequest
' creates one of these as its pRelation.
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels

    Public Class SyncMinLnvRelation : Implements BrireTix.NServices.NCommon.NInterfaces.ISyncRelation

#Region "   Properties"

        ''' <summary>
        ''' A non-nullable Date, so an unset start date reads as Date.MinValue, not Nothing.
        ''' </summary>
        Private _relationStartDate As Date
        Private _relationUbn As String
        Private _relationNumber As String
        Private _username As String
        Private _password As String

#End Region

        ''' <summary>
        ''' This implements the interface member, so code holding an ISyncRelation reads and writes
        ''' this same field.
        ''' </summary>
        Public Property pRelationStartDate As Date Implements BrireTix.NServices.NCommon.NInterfaces.ISyncRelation.pRelationStartDate
            Get
                Return _relationStartDate
            End Get
            Set(value As Date)
                _relationStartDate = value
            End Set
        End Property

        Public Property pRelationUbn As String Implements BrireTix.NServices.NCommon.NInterfaces.ISyncRelation.pRelationUbn
            Get
                Return _relationUbn
            End Get
            Set(value As String)
                _relationUbn = value
            End Set
        End Property

        ''' <summary>
        ''' Marked Obsolete without a message or error flag, so code that uses it still builds and
        ''' only gets a warning.
        ''' </summary>
        <Obsolete()> Public Property pRelationNumber As String
            Get
                Return _relationNumber
            End Get
            Set(value As String)
                _relationNumber = value
            End Set
        End Property

        <Obsolete()> Public Property pUsername As String
            Get
                Return _username
            End Get
            Set(value As String)
                _username = value
            End Set
        End Property

        <Obsolete()> Public Property pPassword As String
            Get
                Return _password
            End Get
            Set(value As String)
                _password = value
            End Set
        End Property

    End Class
End Namespace
