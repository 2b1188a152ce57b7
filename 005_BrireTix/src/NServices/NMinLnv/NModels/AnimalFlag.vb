' Serializable holder for one flag entry, used as the element type of the flags list in
' AnimalDetails. It stores a flag type text, a disposition both as a codelist and as free text,
' and an optional start and end date, each through a plain get/set over its field.
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
<Serializable()>
Public Class AnimalFlag

    Private _flagType As String
    ''' <summary>
    ''' Code and text are stored separately, and setting one does not update the other.
    ''' </summary>
    Private _dispositionCode As Codelist(Of EMeasureCode)
    Private _disposition As String
    ''' <summary>
    ''' Either date may lack a value, and nothing here requires the start to come before the end.
    ''' </summary>
    Private _dateStart As Date?
    Private _dateEnd As Date?

    Public Property pFlagType As String
        Get
            Return _flagType
        End Get
        Set(value As String)
            _flagType = value
        End Set
    End Property

    Public Property pDispositionCode As Codelist(Of EMeasureCode)
        Get
            Return _dispositionCode
        End Get
        Set(value As Codelist(Of EMeasureCode))
            _dispositionCode = value
        End Set
    End Property

    Public Property pDisposition As String
        Get
            Return _disposition
        End Get
        Set(value As String)
            _disposition = value
        End Set
    End Property

    Public Property pDateStart As Date?
        Get
            Return _dateStart
        End Get
        Set(value As Date?)
            _dateStart = value
        End Set
    End Property

    Public Property pDateEnd As Date?
        Get
            Return _dateEnd
        End Get
        Set(value As Date?)
            _dateEnd = value
        End Set
    End Property


End Class
End Namespace
