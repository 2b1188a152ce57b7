Imports System.Runtime.Serialization
Imports BrireTix.NHelpers


Namespace NServices.NCommon.NModels
  ''' <summary>
  ''' Only the code and the description are written out; the loader is not. A deserialized instance
  ''' therefore has no loader, and its description comes solely from the stored "_d" value.
  ''' </summary>
  <Serializable>
  Public Class Codelist(Of TEnum As Structure)
    Implements NInterfaces.ICodelist(Of TEnum)
    Implements ISerializable


#Region "Declarations"
    <NonSerialized>
    Private _codelistLoader As NInterfaces.ICodelistLoader

    Private _code As String
    ''' <summary>
    ''' This stays Nothing when the code matches no enum member. pHasValue still reports True in
    ''' that case, as long as the code is not empty.
    ''' </summary>
    Private _enum As Nullable(Of TEnum)
    Private _description As String
    Private _object As Object
#End Region


#Region "Constructors"
    ''' <summary>
    ''' With every field left at Nothing, pHasValue returns False and pDescription returns Nothing,
    ''' because there is no loader to ask.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(ByVal iCodelistLoader As NInterfaces.ICodelistLoader, iValue As String)
      mSetCode(iValue)
      _codelistLoader = iCodelistLoader
    End Sub
    ''' <summary>
    ''' When the number has a value, it is first turned into a member name. It is then resolved like
    ''' any string code, as mSetCode(Nullable) shows.
    ''' </summary>
    Public Sub New(ByVal iCodelistLoader As NInterfaces.ICodelistLoader, iValue As Nullable(Of Int32))
      mSetCode(iValue)
      _codelistLoader = iCodelistLoader
    End Sub
    Public Sub New(ByVal iCodelistLoader As NInterfaces.ICodelistLoader, iValue As TEnum)
      mSetEnum(iValue)
      _codelistLoader = iCodelistLoader
    End Sub
#End Region


#Region "Serialize"
    Public Overridable Sub GetObjectData(iInfo As SerializationInfo, iContext As StreamingContext) Implements ISerializable.GetObjectData
      iInfo.AddValue("_c", _code)
      ' Reading pDescription here makes the loader fetch a missing description, so the serialized
      ' data carries it even if it was never read before.
      iInfo.AddValue("_d", pDescription)
    End Sub
    ''' <summary>
    ''' _enum is derived again from the stored code rather than stored itself. The description is
    ''' restored as-is, so a Nothing "_d" stays Nothing.
    ''' </summary>
    Public Sub New(ByVal iInfo As SerializationInfo, ByVal iContext As StreamingContext)
      mSetCode(iInfo.GetString("_c"))
      _description = iInfo.GetString("_d")
    End Sub
#End Region


#Region "Equals / ToString"
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
      Dim equal As Boolean = False

      ' The checks run in order and none returns early. A bare TEnum matches only when _enum was
      ' resolved. Another ICodelist, including another Codelist, matches on its code string alone,
      ' ignoring enum and description.
      If TypeOf obj Is Nullable(Of TEnum) Then equal = obj.Equals(_enum)
      If TypeOf obj Is TEnum Then equal = If(_enum.HasValue, CType(obj, TEnum).Equals(_enum.Value), False)
      If TypeOf obj Is NInterfaces.ICodelist(Of TEnum) Then equal = _code = DirectCast(obj, NInterfaces.ICodelist(Of TEnum)).pCode

      Return equal
    End Function
    ''' <summary>
    ''' This returns the raw code exactly as it was given, which can be Nothing.
    ''' </summary>
    Public Overrides Function ToString() As String
      Return _code
    End Function
#End Region


    ''' <summary>
    ''' Zet de waarden van de property vanaf het opgegeven Enum
    ''' </summary>
    ''' <param name="iEnum"></param>
    ''' <remarks></remarks>
    Private Sub mSetEnum(ByVal iEnum As TEnum)
      _enum = iEnum
      ' The code becomes the member's name, so ToString and equality work on that name.
      _code = NHelpers.Enum.mGetName(Of TEnum)(iEnum)
    End Sub
    ''' <summary>
    ''' A numeric code is matched against each item's integer value. For example, "3" finds the
    ''' member whose value is 3, and CInt rounds "2.5" to 2. Any other code is matched against the
    ''' item keys after normalizing: "1-A B" becomes "C_1_A_B". When nothing matches, FirstOrDefault
    ''' yields a pair with a Nothing key, and _enum keeps its previous value.
    ''' </summary>
    Private Sub mSetCode(ByVal iCode As String)
      ' _code keeps the input exactly as given; only the local copy used as the lookup key is
      ' rewritten below.
      _code = iCode

      '==== Code is een nummer ====
      If IsNumeric(iCode) Then

        'Haal kvp op, gebaseerd op de waarde
        Dim kvp = (From item In NHelpers.Enum.mGetItems(Of TEnum)()
                    Where CInt(CObj(item.Value)) = CInt(iCode)
                    Select item).FirstOrDefault

        'Enum opzoeken op de waarde
        If kvp.Key IsNot Nothing Then _enum = kvp.Value
      End If

      '==== Zoeken oo basis van de enum ====
      If Not IsNumeric(iCode) Then

        'Bepaal de enumwaarde. Plaats een C_ voor de code indien de eerste tekenreeks een cijfer is (Als enumwaarde)
        If Not String.IsNullOrEmpty(iCode) AndAlso IsNumeric(iCode.First) Then iCode = "C_" & iCode
        ' These Nothing guards are needed because a Nothing code reaches this branch, since
        ' IsNumeric(Nothing) is False.
        If iCode IsNot Nothing Then iCode = iCode.Replace("-", "_")
        If iCode IsNot Nothing Then iCode = iCode.Replace(" ", "_")

        'Haal kvp op, gebaseerd op de Key waarde
        Dim kvp = (From item In NHelpers.Enum.mGetItems(Of TEnum)()
                    Where item.Key = iCode
                    Select item).FirstOrDefault

        'Enum opzoeken op de waarde
        If kvp.Key IsNot Nothing Then _enum = kvp.Value
      End If
    End Sub
    Private Sub mSetCode(ByVal iValue As Nullable(Of Int32))
      ' A Nothing value leaves _code untouched, which is Nothing for a freshly constructed
      ' instance.
      If iValue IsNot Nothing Then _code = NHelpers.Enum.mGetName(Of TEnum)(CType(CObj(iValue.Value), TEnum))
      ' Routing the name through the string overload sets _enum through the same key lookup that
      ' string codes use.
      mSetCode(_code)
    End Sub


#Region "Properties"
    Public Overridable ReadOnly Property pCode As String Implements NInterfaces.ICodelist(Of TEnum).pCode
      Get
        Return _code
      End Get
    End Property

    Public Overridable ReadOnly Property pEnum As Nullable(Of TEnum) Implements NInterfaces.ICodelist(Of TEnum).pEnum
      Get
        Return _enum
      End Get
    End Property

    Public Overridable ReadOnly Property pDescription As String Implements NInterfaces.ICodelist(Of TEnum).pDescription
      Get
        If _description Is Nothing Then
          ' The result is cached only when it is not Nothing. A loader that returns Nothing is
          ' asked again on every read.
          If _codelistLoader IsNot Nothing Then _description = _codelistLoader.mGetDescription(Of TEnum)(Me)
        End If

        Return _description
      End Get
    End Property

    Public Overridable ReadOnly Property pHasValue As Boolean Implements NInterfaces.ICodelist(Of TEnum).pHasValue
      Get
        ' This is False only when both the enum and the code are unset.
        If _enum Is Nothing AndAlso String.IsNullOrEmpty(_code) Then Return False
        Return True
      End Get
    End Property

    Public Overridable ReadOnly Property pCodelistLoader As NInterfaces.ICodelistLoader Implements NInterfaces.ICodelist(Of TEnum).pCodelistLoader
      Get
        Return _codelistLoader
      End Get
    End Property
#End Region
  End Class

End Namespace
