' Reflects over a type's public static fields, which for an enum are its members. It lists their
' names or values, looks up a value by name or a name by value, and builds a name-to-value
' dictionary. Each method fetches the fields again.
Imports System.Reflection

Namespace NHelpers

  Public Class [Enum]

    Public Shared Function mGetNames(Of GType)() As String()
      Dim pFields As FieldInfo() = GetType(GType).GetFields(BindingFlags.Public Or BindingFlags.Static)
      Return pFields.Select(Function(q) q.Name).ToArray()
    End Function

    Public Shared Function mGetValues(Of GType)() As Object()
      Dim pFields As FieldInfo() = GetType(GType).GetFields(BindingFlags.Public Or BindingFlags.Static)
      Return pFields.Select(Function(q) q.GetValue(Nothing)).ToArray()
    End Function

    Public Shared Function mGetValue(Of GType)(ByVal iName As String) As GType
      Dim pFields As IEnumerable(Of FieldInfo) = GetType(GType).GetFields(BindingFlags.Public Or BindingFlags.Static).Where(Function(q) q.Name = iName)
      ' An unknown name matches no field, so Nothing is converted to GType, giving its default
      ' value.
      Return CType(pFields.Select(Function(q) q.GetValue(Nothing)).FirstOrDefault(), GType)
    End Function

    Public Shared Function mGetName(Of GType)(ByVal iValue As GType) As String
      ' Values are compared as Object against iValue. If several fields share a value, the first
      ' matched name wins, and no match gives Nothing.
      Dim pFields As IEnumerable(Of FieldInfo) = GetType(GType).GetFields(BindingFlags.Public Or BindingFlags.Static).Where(Function(q) q.GetValue(Nothing) = iValue)
      Return pFields.Select(Function(q) q.Name).FirstOrDefault()
    End Function

    Public Shared Function mGetItems(Of GType)() As IDictionary(Of String, GType)
      Dim pItems As IDictionary(Of String, GType) = New Dictionary(Of String, GType)()
      For Each pField In GetType(GType).GetFields(BindingFlags.Public Or BindingFlags.Static)
        ' Field names are unique within a type, so Add cannot meet a duplicate key here.
        pItems.Add(pField.Name, pField.GetValue(Nothing))
      Next
      Return pItems
    End Function

  End Class

End Namespace
