Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NHiTier.NEnums

Namespace NServices.NHiTier.NModels
    ''' <summary>
    ''' Every field is nullable or a reference type, so a value the service leaves out stays Nothing
    ''' instead of becoming 0 or Date.MinValue.
    ''' </summary>
    Public Class AnimalDetails

#Region "INHERITED"
        ''' <summary>
        ''' The identifier is numeric (Long?) here, while pOhrmarkeTier and pOhrmarkeMutter hold
        ''' theirs as text.
        ''' </summary>
        Public Property pOhrmarke As Long?

        Public Property pOhrmarkeTier As String

        ''' <summary>
        ''' Typed by EILand, the same code list used by pUrsprungsstaat and pGeburtsstaat, so all
        ''' three properties take values from one country enumeration.
        ''' </summary>
        Public Property pOhrmarkeStaat As Codelist(Of EILand)

        Public Property pTierAnfang As Codelist(Of ETierAnfang)

        Public Property pAnfangsDatum As Date?

        Public Property pGeburtsdatum As Date?

        Public Property pRasse As Codelist(Of ERasse)

        Public Property pGeschlecht As Codelist(Of EGeschlecht)

        Public Property pOhrmarkeMutter As String

        Public Property pEndeBetrieb As Long?

        Public Property pGeburtsbetrieb As Long?

        Public Property pUrsprungsstaat As Codelist(Of EILand)

        ''' <summary>
        ''' Uses EBLand, a separate enumeration from the EILand code list of the state properties.
        ''' </summary>
        Public Property pBundeslandGeburt As Codelist(Of EBLand)

        Public Property pGeburtsstaat As Codelist(Of EILand)

#End Region

#Region "ATTRIBUTES"
        Public Property pEreignisdatum As Date?

        ''' <summary>
        ''' Text, unlike pEreignisdatum, which is a Date.
        ''' </summary>
        Public Property pEreignisdatumAlter As String

        Public Property pAltersklasse As Codelist(Of EAltersKlasse)

        ''' <summary>
        ''' Shares the EBseUntersuchung code list with pBseUnterschuchungMonitoring; the two
        ''' properties are set independently of each other.
        ''' </summary>
        Public Property pBseUnterschuchungNormalSchlachtung As Codelist(Of EBseUntersuchung)

        Public Property pBseUnterschuchungMonitoring As Codelist(Of EBseUntersuchung)

        Public Property pKalbungsstatus As Codelist(Of EKalbungsstatus)

        ''' <summary>
        ''' Independent of pLetztkalbedatum; the class enforces no relation between the two dates or
        ''' with pAnzahlKalbungen.
        ''' </summary>
        Public Property pErstkalbedatum As Date?

        Public Property pLetztkalbedatum As Date?

        ''' <summary>
        ''' Nothing means the count was not supplied, which differs from an explicit 0.
        ''' </summary>
        Public Property pAnzahlKälber As Integer?

        Public Property pAnzahlKalbungen As Integer?
#End Region
    End Class
End Namespace
