' Stand-in for the maker's Lorrinix.Common EnumHelper: turns an enum type into a list of
' (Integer value, text) pairs for value lists; the text is the member's Description attribute
' when it has one, otherwise the member name.
Imports System.ComponentModel
Imports System.Reflection

Namespace Global.Lorrinix

    Public NotInheritable Class EnumHelper

        Private Sub New()
        End Sub

        Public Shared Function ToListInt32(enumType As Type) As List(Of KeyValuePair(Of Integer, String))
            Dim list As New List(Of KeyValuePair(Of Integer, String))
            For Each fi As FieldInfo In enumType.GetFields(BindingFlags.Public Or BindingFlags.Static)
                Dim da As DescriptionAttribute = CType(Attribute.GetCustomAttribute(fi, GetType(DescriptionAttribute)), DescriptionAttribute)
                list.Add(New KeyValuePair(Of Integer, String)(Convert.ToInt32(fi.GetValue(Nothing)), If(da Is Nothing, fi.Name, da.Description)))
            Next
            Return list
        End Function

    End Class

End Namespace
