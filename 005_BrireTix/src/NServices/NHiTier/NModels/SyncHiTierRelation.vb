' Serializable ISyncRelation whose start date is an auto-property. pRelationUbn reads and writes
' the private _pBetriebsnummer field, so the relation's UBN is that stored string.
Imports BrireTix.NServices.NCommon.NInterfaces
Namespace NServices.NHiTier.NModels
    <Serializable>
    Public Class SyncHiTierRelation
        Implements ISyncRelation

#Region "Variables"

        Private _pBetriebsnummer As String

#End Region

#Region "Properties"

        Public Property pRelationStartDate As Date Implements ISyncRelation.pRelationStartDate

        Public Property pRelationUbn As String Implements ISyncRelation.pRelationUbn
            Get
                Return _pBetriebsnummer
            End Get
            Set(value As String)
                _pBetriebsnummer = value
            End Set
        End Property
#End Region

    End Class
End Namespace
