' Defines the request side. A batchJob root carries the file name, generation date and transaction
' count as attributes. Its BatchTrans child holds an animal-details, movement-preclearance or
' movement request alongside a transType attribute. Herd-profile and movement request shapes are
' defined here too. These classes use auto-properties and rely on XmlSerializer defaults, except
' where attributes rename elements or turn members into attributes.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels

#Region "Batch entities"

    Public Class batchJob

        <XmlAttribute>
        Public Property fileName As String
        <XmlAttribute>
        Public Property dateGen As String
        ''' <summary>
        ''' dateGen stays a string, so no date parsing or formatting is applied to it. numTrans is
        ''' an Integer attribute, so a non-numeric value makes deserialization fail.
        ''' </summary>
        <XmlAttribute>
        Public Property numTrans As Integer
        <XmlElement(ElementName:="batchTrans")>
        Public Property BatchTrans As BatchTrans

    End Class

    Public Class BatchTrans

        ''' <summary>
        ''' Request properties left Nothing are omitted from serialized output; those that are set
        ''' appear as the named child elements.
        ''' </summary>
        <XmlElement(ElementName:="animalDetailsRequest")>
        Public Property AnimalDetails As AnimalDetailsRequest
        <XmlElement(ElementName:="movementPreclearanceRequest")>
        Public Property MovementPreclearanceRequest As MovementPreclearanceRequestType
        <XmlElement(ElementName:="movementRequest")>
        Public Property MovementRequest As MovementRequestTransType
        <XmlAttribute>
        Public Property transType As String

    End Class

    Public Class AnimalDetailsRequest

        ''' <summary>
        ''' A plain Integer, so speciesId is always written, as 0 if never set.
        ''' </summary>
        Public Property speciesId As Integer
        Public Property tagNum As String

    End Class
#End Region

    Public Class HerdProfileDetailsRequestType

        Public Property speciesId() As Integer
        Public Property businessId() As String

    End Class

#Region "Movement entities"
    Public Class MovementTag

        Public Property tagNum As String
        Public Property electronicId As String
        Public Property movementAnimalId As String
        Public Property softwareAnimalId As String
        Public Property animalAction As String

    End Class

    Public Class MovementRequestTransType

        <XmlElement(ElementName:="speciesId")>
        Public Property speciesId As Nullable(Of Integer)
        ''' <summary>
        ''' Read-only and XmlIgnore'd, this reports whether speciesId has a value, so serializing a
        ''' Nothing species leaves the element out.
        ''' </summary>
        <XmlIgnore()>
        Public ReadOnly Property speciesIdSpecified() As Boolean
            Get
                Return Me.speciesId.HasValue
            End Get
        End Property
        Public Property movedFromId As String
        Public Property movedToId As String
        Public Property thirdPartyId As String
        ''' <summary>
        ''' moveDate is plain text, so it is sent exactly as the caller formats it.
        ''' </summary>
        Public Property moveDate As String
        Public Property lotNum As String
        Public Property inwardMovementRefId As String
        Public Property onwardMovementRefId As String
        Public Property softwareId As String
        <XmlElement(ElementName:="numTags")>
        Public Property numTags As Nullable(Of Integer)
        <XmlIgnore()>
        Public ReadOnly Property numTagsSpecified() As Boolean
            Get
                Return Me.numTags.HasValue
            End Get
        End Property
        Public Property lotAction As String
        ''' <summary>
        ''' Initialized inline, so tags can be added immediately; each becomes a repeated
        ''' movementTag element.
        ''' </summary>
        <XmlElement("movementTag")>
        Public Property movementTag As New List(Of MovementTag)

    End Class

    Public Class MovementPreclearanceAnimalRequestType

        Public Property tagNum As String

    End Class

    Public Class MovementPreclearanceRequestType

        ''' <summary>
        ''' Non-nullable here, unlike the movement request, so speciesId is always written, as 0 if
        ''' never set.
        ''' </summary>
        Public Property speciesId As Integer
        Public Property businessId As String
        Public Property countryCode As String
        Public Property exportTypeInd As String
        <XmlElement("movementPreclearanceAnimalRequest")>
        Public Property movementPreclearanceAnimalRequest As New List(Of MovementPreclearanceAnimalRequestType)

    End Class
#End Region

End Namespace
