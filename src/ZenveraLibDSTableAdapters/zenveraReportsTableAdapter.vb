Option Strict Off
Option Explicit On

Namespace ZenveraLibDSTableAdapters
    
    ' Queries whose WHERE text the program builds at run time (the designer cannot hold them).
    Partial Public Class zenveraReportsTableAdapter
        
        ''' <summary>Column list and source of the adapter's base query, shared by the raw-WHERE fills.</summary>
        Private Const SelectColumns As String = "rptReportRID, rptReportDisplayName, rptCategoryName, rptTooltip, rptListOrder, rptReportNumber,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       rptReport, rptDisplayIcon"
        
        Private Const SelectFrom As String = " FROM zenveraReports"
        
        ''' <summary>Fills dataTable with the rows of the base query that whereClause selects; whereClause is
        ''' SQL text built by the program and is used as given.</summary>
        Public Overloads Function FillByWhere(ByVal dataTable As ZenveraLibDS.zenveraReportsDataTable, ByVal whereClause As String) As Integer
            Return Me.FillBySql(dataTable, "SELECT " & SelectColumns & SelectFrom & " WHERE " & whereClause)
        End Function
        
        ''' <summary>Runs sql as the select command of the adapter and fills dataTable (cleared first when
        ''' ClearBeforeFill is set); returns the number of rows added.</summary>
        Private Function FillBySql(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand()
            command.Connection = Me.Connection
            command.Transaction = Me.Transaction
            command.CommandText = sql
            command.CommandType = Global.System.Data.CommandType.Text
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
    End Class
    
End Namespace
