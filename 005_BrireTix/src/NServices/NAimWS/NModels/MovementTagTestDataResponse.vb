' Holds one test record attached to a tag: a test type code, a result text and an optional test
' date, each mapped to a named XML element.
Imports System.Xml.Serialization

Namespace NServices.NAimWS.NModels
    Public Class MovementTagTestDataResponse

        Private testTypeCodeField As String

        Private testResultField As String

        Private testDateField As Nullable(Of Date)

        <XmlElement("testTypeCode")>
        Public Property testTypeCode() As String
            Get
                Return Me.testTypeCodeField
            End Get
            Set(value As String)
                Me.testTypeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' XML names are case-sensitive, so the date is read only from an element spelled TestDate
        ''' with a capital T; a testDate element would leave this Nothing.
        ''' </summary>
        <XmlElement("TestDate")>
        Public Property TestDate() As Nullable(Of Date)
            Get
                Return Me.testDateField
            End Get
            Set(value As Nullable(Of Date))
                Me.testDateField = value
            End Set
        End Property

        <XmlElement("testResult")>
        Public Property TestResult() As String
            Get
                Return Me.testResultField
            End Get
            Set(value As String)
                Me.testResultField = value
            End Set
        End Property

    End Class
End Namespace
