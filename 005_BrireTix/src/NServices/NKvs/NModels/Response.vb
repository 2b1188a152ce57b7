Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NCommon.NEnums

Namespace NServices.NKvs.NModels
    ''' <summary>
    ''' Result of one KVS call: when it ended, its state, and the reply or the exception.
    ''' </summary>
    <Serializable()>
    Public Class Response(Of T)
        Inherits NCommon.Response

        Public Property pDateTimeEnd As Date
        Public Property pData As T
    End Class

    ''' <summary>
    ''' Result of a v2 call; pConflict lists the service's messages (code: text).
    ''' </summary>
    <Serializable()>
    Public Class ResponseV2(Of T As ref.nl.skv.kvs.v2.BaseResponse)
        Inherits Response(Of T)

        Public ReadOnly Property pConflict As String
            Get
                If pData Is Nothing OrElse pData.Meldingen Is Nothing Then Return Nothing
                Return String.Join(", ", pData.Meldingen.Select(Function(m) m.FoutCodek__BackingField & ": " & m.FoutMeldingk__BackingField))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result of a v3 call; pConflict lists the service's messages (code: text), pErrorCode is set
    ''' when signing in failed.
    ''' </summary>
    <Serializable()>
    Public Class ResponseV3(Of T As ref.nl.skv.kvs.v3.BaseResponse)
        Inherits Response(Of T)

        Public Property pErrorCode As String

        Public ReadOnly Property pConflict As String
            Get
                If pData Is Nothing OrElse pData.Meldingen Is Nothing Then Return Nothing
                Return String.Join(", ", pData.Meldingen.Select(Function(m) m.FoutCode & ": " & m.FoutMelding))
            End Get
        End Property
    End Class
End Namespace
