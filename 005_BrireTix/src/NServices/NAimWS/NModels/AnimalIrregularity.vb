' Describes one irregularity found for an animal: a code from the EIrreglarity codelist, a
' free-text parameter, and a list of AnimalTestCriteria entries. The properties store and return
' values as given, and the constructor only makes sure the criteria list exists.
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
    '''  Class representing the Irregularity object
    ''' </summary>
    ''' <remarks></remarks>
    Public Class AnimalIrregularity

#Region "Attributes"

        Private _pCode As ICodelist(Of EIrreglarity)
        Private _pParameter As String
        ''' <summary>
        ''' Each entry carries a test description and an optional date, and the list may hold any
        ''' number of entries, including none.
        ''' </summary>
        Private _pCriteriaTests As List(Of AnimalTestCriteria)

#End Region 'Attributes

#Region "Constructors"

        ''' <summary>
        ''' Default constructor
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Starts empty, so an irregularity with no criteria still reports Count 0 instead of
            ' Nothing. A caller that assigns a different list replaces this one entirely.
            pCriteriaTests = New List(Of AnimalTestCriteria)
        End Sub

#End Region 'Constructors

#Region "Properties"

        Public Property pCode() As ICodelist(Of EIrreglarity)
            Get
                Return Me._pCode
            End Get
            Set(ByVal value As ICodelist(Of EIrreglarity))
                Me._pCode = value
            End Set
        End Property

        Public Property pParameter() As String
            Get
                Return Me._pParameter
            End Get
            Set(ByVal value As String)
                Me._pParameter = value
            End Set
        End Property
        Public Property pCriteriaTests() As List(Of AnimalTestCriteria)
            Get
                Return Me._pCriteriaTests
            End Get
            Set(ByVal value As List(Of AnimalTestCriteria))
                Me._pCriteriaTests = value
            End Set
        End Property

#End Region 'Properties

    End Class
End Namespace
