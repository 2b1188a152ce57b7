' Models an irregularity reported in a service reply: a code, a parameter text, the test criteria
' behind it and a list of status codes. AnimalTestCriteriaResponse describes each criterion as a
' test type and an optional date. Both classes only store values for XML serialization.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class Irregularity

        Private irregCodeField As String

        Private parameterField As String

        Private testCriteriaField As List(Of AnimalTestCriteriaResponse)

        Private statusCodeField As List(Of String)

        Public Sub New()
            MyBase.New()
            ' Both lists start empty, so absent elements leave them empty rather than Nothing.
            Me.statusCodeField = New List(Of String)()
            Me.testCriteriaField = New List(Of AnimalTestCriteriaResponse)()
        End Sub

        Public Property irregCode() As String
            Get
                Return Me.irregCodeField
            End Get
            Set(value As String)
                Me.irregCodeField = value
            End Set
        End Property

        Public Property parameter() As String
            Get
                Return Me.parameterField
            End Get
            Set(value As String)
                Me.parameterField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on a list makes each criterion a repeated testCriteria element directly
        ''' inside the irregularity, with no wrapping element.
        ''' </summary>
        <XmlElement("testCriteria")>
        Public Property testCriteria() As List(Of AnimalTestCriteriaResponse)
            Get
                Return Me.testCriteriaField
            End Get
            Set(value As List(Of AnimalTestCriteriaResponse))
                Me.testCriteriaField = value
            End Set
        End Property

        ''' <summary>
        ''' Without XmlElement, this list serializes as a statusCode wrapper holding one child
        ''' element per string, unlike testCriteria above.
        ''' </summary>
        Public Property statusCode() As List(Of String)
            Get
                Return Me.statusCodeField
            End Get
            Set(value As List(Of String))
                Me.statusCodeField = value
            End Set
        End Property

    End Class


    Public Class AnimalTestCriteriaResponse

        Private testTypeDescField As String

        Private testDateField As Nullable(Of Date)

        <XmlElement("testTypeDesc")>
        Public Property testTypeDesc() As String
            Get
                Return Me.testTypeDescField
            End Get
            Set(value As String)
                Me.testTypeDescField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing when the criterion has no testDate element.
        ''' </summary>
        <XmlElement("testDate")>
        Public Property testDate() As Nullable(Of Date)
            Get
                Return Me.testDateField
            End Get
            Set(value As Nullable(Of Date))
                Me.testDateField = value
            End Set
        End Property

    End Class
End Namespace
