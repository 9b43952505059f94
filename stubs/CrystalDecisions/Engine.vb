' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports engine), plain: a ReportDocument
' reads a PLAIN-TEXT report file (not Crystal's binary .rpt), keeps the DataTable the program hands it
' (SetDataSource) and its parameter values, and exports that data: Excel as CSV text, PDF as plain text.
'
' Report file read by Load (UTF-8 text):
'   ; or # at the start of a line: a comment
'   Title=<report title>              SummaryInfo.ReportTitle
'   <name>=<text>                     a text object <name> (e.g. txoSelectQuery=SELECT ...); lines that
'                                     start with a space or a tab continue the text on a new line
'   [Subreport <name>]                the lines after it belong to the subreport <name>
Imports System.IO
Imports System.Text

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportObject
        Private ReadOnly m_name As String
        Public Sub New(name As String)
            m_name = name
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return m_name
            End Get
        End Property
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Sub New(name As String, text As String)
            MyBase.New(name)
            Me.Text = text
        End Sub
        Public Property Text As String
    End Class

    Public Class ReportObjects
        Private ReadOnly m_list As New List(Of ReportObject)
        Friend Sub Add(o As ReportObject)
            m_list.Add(o)
        End Sub
        ''' <summary>The object with the name, Nothing if the report has none.</summary>
        Default Public ReadOnly Property Item(name As String) As ReportObject
            Get
                Return m_list.Find(Function(o) String.Equals(o.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class SummaryInfo
        Public Property ReportTitle As String = ""
    End Class

    Public Class Subreports
        Implements IEnumerable
        Friend ReadOnly List As New List(Of ReportDocument)
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class ReportDocument
        Private m_name As String = ""
        Private m_isSubreport As Boolean
        Private m_definition As New ReportDefinition
        Private m_summary As New SummaryInfo
        Private m_subreports As New Subreports
        Friend Data As DataTable
        Friend ReadOnly Parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Name As String
            Get
                Return m_name
            End Get
        End Property
        Public ReadOnly Property IsSubreport As Boolean
            Get
                Return m_isSubreport
            End Get
        End Property
        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return m_definition
            End Get
        End Property
        Public ReadOnly Property SummaryInfo As SummaryInfo
            Get
                Return m_summary
            End Get
        End Property
        Public ReadOnly Property Subreports As Subreports
            Get
                Return m_subreports
            End Get
        End Property

        ''' <summary>Reads the report file (format at the top of this file).</summary>
        Public Sub Load(filename As String)
            Dim text As String = File.ReadAllText(filename, Encoding.UTF8)
            If text.IndexOf(ChrW(0)) >= 0 Then Throw New InvalidDataException(String.Format("'{0}' is not a plain-text report file.", filename))
            m_name = Path.GetFileNameWithoutExtension(filename)
            m_definition = New ReportDefinition : m_summary = New SummaryInfo : m_subreports = New Subreports
            Dim target As ReportDocument = Me
            Dim last As TextObject = Nothing
            For Each line As String In text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                If line.Length = 0 OrElse line.StartsWith(";") OrElse line.StartsWith("#") Then Continue For
                If (line.StartsWith(" ") OrElse line.StartsWith(vbTab)) AndAlso last IsNot Nothing Then
                    last.Text &= vbLf & line.Trim()
                ElseIf line.StartsWith("[Subreport ", StringComparison.OrdinalIgnoreCase) AndAlso line.TrimEnd().EndsWith("]") Then
                    target = New ReportDocument With {.m_isSubreport = True}
                    target.m_name = line.Trim().Substring(11, line.Trim().Length - 12).Trim()
                    m_subreports.List.Add(target)
                    last = Nothing
                ElseIf line.Contains("=") Then
                    Dim key As String = line.Substring(0, line.IndexOf("="c)).Trim()
                    Dim value As String = line.Substring(line.IndexOf("="c) + 1).Trim()
                    If key.Equals("Title", StringComparison.OrdinalIgnoreCase) Then
                        target.m_summary.ReportTitle = value : last = Nothing
                    Else
                        last = New TextObject(key, value)
                        target.m_definition.ReportObjects.Add(last)
                    End If
                End If
            Next
        End Sub

        ''' <summary>The data the report shows.</summary>
        Public Sub SetDataSource(dataTable As DataTable)
            ' Only a DataTable is taken here, and it is only kept for Export and the viewer. The
            ' real ReportDocument also has SetDataSource overloads for a DataSet, an IDataReader
            ' and an IEnumerable.
            Data = dataTable
        End Sub

        Public Sub SetParameterValue(name As String, value As Object)
            ' Any name is stored, even one the report file never declares. The real ReportDocument
            ' throws an "Invalid index" error for a parameter name that the report does not
            ' define.
            Parameters(name) = value
        End Sub

        ''' <summary>The title: the ReportTitle parameter when given, else the file's Title.</summary>
        Friend ReadOnly Property DisplayTitle As String
            Get
                Dim t As Object = Nothing
                If Parameters.TryGetValue("ReportTitle", t) AndAlso Not String.IsNullOrEmpty(CStr(t)) Then Return CStr(t)
                Return If(String.IsNullOrEmpty(m_summary.ReportTitle), m_name, m_summary.ReportTitle)
            End Get
        End Property

        ''' <summary>Writes the report's data (and its subreports' data) to the disk file named in the
        ''' options: CSV text for Excel, plain text for PDF.</summary>
        Public Sub Export(options As CrystalDecisions.Shared.ExportOptions)
            Dim dest As CrystalDecisions.Shared.DiskFileDestinationOptions = TryCast(options.ExportDestinationOptions, CrystalDecisions.Shared.DiskFileDestinationOptions)
            If options.ExportDestinationType <> CrystalDecisions.Shared.ExportDestinationType.DiskFile OrElse dest Is Nothing OrElse String.IsNullOrEmpty(dest.DiskFileName) Then
                Throw New InvalidOperationException("Export needs a disk file name.")
            End If
            Dim csv As Boolean = options.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.Excel
            Dim sb As New StringBuilder
            If Not csv Then
                sb.AppendLine(DisplayTitle)
                Dim crit As Object = Nothing
                If Parameters.TryGetValue("UserCriteria", crit) AndAlso Not String.IsNullOrEmpty(CStr(crit)) Then sb.AppendLine(CStr(crit))
                sb.AppendLine()
            End If
            WriteTable(sb, Data, csv)
            For Each s As ReportDocument In m_subreports.List
                sb.AppendLine()
                sb.AppendLine(If(csv, Quote(s.Name), s.Name))
                WriteTable(sb, s.Data, csv)
            Next
            File.WriteAllText(dest.DiskFileName, sb.ToString(), Encoding.UTF8)
        End Sub

        Private Shared Sub WriteTable(sb As StringBuilder, t As DataTable, csv As Boolean)
            If t Is Nothing Then Return
            Dim sep As String = If(csv, ",", vbTab)
            sb.AppendLine(String.Join(sep, t.Columns.Cast(Of DataColumn).Select(Function(c) If(csv, Quote(c.ColumnName), c.ColumnName))))
            For Each r As DataRow In t.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                sb.AppendLine(String.Join(sep, r.ItemArray.Select(Function(v) If(csv, Quote(Convert.ToString(v)), Convert.ToString(v).Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")))))
            Next
        End Sub

        Private Shared Function Quote(s As String) As String
            If s.IndexOfAny(New Char() {","c, """"c, ChrW(10), ChrW(13)}) < 0 Then Return s
            Return """" & s.Replace("""", """""") & """"
        End Function

    End Class

End Namespace
