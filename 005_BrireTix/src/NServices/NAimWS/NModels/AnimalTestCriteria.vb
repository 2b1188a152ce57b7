' Holds one test criterion listed under an AnimalIrregularity: a test type description and an
' optional test date, both stored and returned as given.
#Region "Imports"

Imports BrireTix.NServices
Imports BrireTix.NServices.NAimWS
Imports BrireTix.NServices.NAimWS.NModels
Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces

#End Region 'Imports 

Namespace NServices.NAimWS.NModels
    ''' <summary>
    '''  Class representing the TestCriteria object
    ''' </summary>
    ''' <remarks></remarks>
    Public Class AnimalTestCriteria

#Region "Attributes"

        Private _pTestTypeDesc As String
        ''' <summary>
        ''' Nullable, so a criterion with no known test date holds Nothing. Check HasValue before
        ''' reading Value, which throws when empty.
        ''' </summary>
        Private _pTestDate As Nullable(Of Date)

#End Region 'Attributes

#Region "Constructors"

        ''' <summary>
        ''' Default constructor
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()

        End Sub

#End Region 'Constructors

#Region "Properties"

        ''' <summary>
        ''' No trimming or length check is applied, and an empty string and Nothing are both kept as
        ''' assigned.
        ''' </summary>
        Public Property pTestTypeDesc() As String
            Get
                Return Me._pTestTypeDesc
            End Get
            Set(ByVal value As String)
                Me._pTestTypeDesc = value
            End Set
        End Property

        Public Property pTestDate() As Nullable(Of Date)
            Get
                Return Me._pTestDate
            End Get
            Set(ByVal value As Nullable(Of Date))
                Me._pTestDate = value
            End Set
        End Property

#End Region 'Properties

    End Class
End Namespace
