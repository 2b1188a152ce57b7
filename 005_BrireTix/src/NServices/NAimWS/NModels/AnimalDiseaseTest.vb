' Holds one disease test as three independent values: a test type code, a result code and a date.
' Each is read and written straight through its property with no checks, so whatever the caller
' assigns, including Nothing for either code, comes back unchanged.
#Region "Imports"

Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
#End Region 'Imports

Namespace NServices.NAimWS.NModels
    Public Class AnimalDiseaseTest

#Region "Attributes"

        Private _pCode As ICodelist(Of ETestTypeCode)
        Private _pTestResult As ICodelist(Of ETestResult)
        ''' <summary>
        ''' Date is a value type, so a test whose date was never set reports Date.MinValue, not an
        ''' empty value. AnimalTestCriteria.pTestDate differs here because it is nullable.
        ''' </summary>
        Private _pDate As Date

#End Region 'Attributes

#Region "Properties"

        Public Property pCode() As ICodelist(Of ETestTypeCode)
            Get
                Return Me._pCode
            End Get
            Set(ByVal value As ICodelist(Of ETestTypeCode))
                Me._pCode = value
            End Set
        End Property

        Public Property pTestResult() As ICodelist(Of ETestResult)
            Get
                Return Me._pTestResult
            End Get
            Set(ByVal value As ICodelist(Of ETestResult))
                Me._pTestResult = value
            End Set
        End Property

        Public Property pDate() As Date
            Get
                Return Me._pDate
            End Get
            Set(ByVal value As Date)
                Me._pDate = value
            End Set
        End Property


#End Region 'Properties

    End Class
End Namespace
