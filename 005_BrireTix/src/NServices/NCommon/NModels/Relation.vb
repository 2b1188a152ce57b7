Imports BrireTix.NServices.NCommon.NEnums


Namespace NServices.NCommon.NModels
  ''' <summary>
  ''' Identity is the number type plus the number, compared case-insensitively with the invariant
  ''' culture. Name, address and the contact fields play no part in equality or hashing.
  ''' </summary>
  Public Class Relation : Implements IEquatable(Of Relation)

#Region "Operators"
    Public Overloads Shared Operator =(ByVal iRelation1 As Relation, ByVal iRelation2 As Relation) As Boolean
      ' Two Nothing operands are equal; one Nothing operand is never equal to an instance.
      If iRelation1 Is Nothing Then Return iRelation2 Is Nothing
      Return iRelation1.Equals(iRelation2)
    End Operator

    Public Overloads Shared Operator <>(ByVal iRelation1 As Relation, ByVal iRelation2 As Relation) As Boolean
      If iRelation1 Is Nothing Then Return iRelation2 IsNot Nothing
      Return (Not iRelation1.Equals(iRelation2))
    End Operator
#End Region


#Region "Constructor"
    Public Sub New(iType As ERelationNumberType, iNumber As String)
      pType = iType
      pNumber = iNumber
    End Sub
#End Region


#Region "Public"
    Public Overrides Function ToString() As String
      Return pNumber
    End Function

    Public Overrides Function GetHashCode() As Integer
      ' The hash of the number ignores case to match Equals, then is shifted left by 4 plus the
      ' type value. For example, type 2 shifts by 6. VB masks an Integer shift count to its low
      ' five bits, and a Nothing number hashes to 0 for every type.
      Return If(pNumber Is Nothing, 0, StringComparer.InvariantCultureIgnoreCase.GetHashCode(pNumber)) << (4 + pType)
    End Function
#End Region


#Region "Implements IEquatable"
    Public Overrides Function Equals(ByVal iObject As Object) As Boolean
      ' Any object that is not a Relation, Nothing included, is unequal.
      If TypeOf iObject Is Relation Then Return Me.Equals(DirectCast(iObject, Relation))
      Return False
    End Function

    ''' <summary>
    ''' Geef eerst het type mee (ToegestaanGebruik > Weigergeldig > Weigeronjuist) en eventueel het nummer
    ''' </summary>
    ''' <param name="iOther"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function Equals(ByVal iOther As Relation) As Boolean Implements IEquatable(Of Relation).Equals
      ' The types must match exactly first. String.Equals then treats two Nothing numbers as
      ' equal, and "ab1" as equal to "AB1".
      Return (Not iOther Is Nothing) AndAlso pType = iOther.pType AndAlso String.Equals(pNumber, iOther.pNumber, StringComparison.InvariantCultureIgnoreCase)
    End Function
#End Region


#Region "Properties"
    Public Property pType As ERelationNumberType
    Public Property pNumber As String
    Public Property pName As String
    Public Property pAddress As String
    Public Property pCity As String
    Public Property pZipCode As String
    Public Property pCountry As String
    Public Property pMailAddress As String
    Public Property pPhone As String
    Public Property pMobile As String
#End Region
  End Class
End Namespace
