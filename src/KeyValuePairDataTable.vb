' DataTable whose constructor adds two columns, an Integer Key and a String Value.
Option Strict Off
Option Explicit On

Friend Class KeyValuePairDataTable
  Inherits DataTable
  Public Sub New()
    Me.Columns.Add("Key", GetType(Integer))
    Me.Columns.Add("Value", GetType(String))
  End Sub
End Class
