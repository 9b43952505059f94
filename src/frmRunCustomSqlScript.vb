' Loads an XML script file that lists SQL statements, each tagged with a database name, and shows
' it. It runs every statement once against the connection picked by that name, then stamps RunDate
' and rewrites the same file so the script is refused next time. F2 reveals an editing panel where
' a script can be started fresh or loaded into a grid, then saved as a new file. Select must
' precede Run, since Run uses the cSql and scriptFileName it sets. Add New or Load must precede
' Save As, which does nothing while editCSql is Nothing.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports Lorrinix.Common
Imports Lorrinix.dispatchGate.modDispatchGateDispatcher

Public Class frmRunCustomSqlScript
    ''' <summary>
    ''' Set by the Select button and reused by Run as the file to overwrite with the stamped script.
    ''' </summary>
    Dim scriptFileName As String = String.Empty
    ''' <summary>
    ''' Script chosen for running; while it is Nothing the Run button does nothing.
    ''' </summary>
    Private cSql As CustomSqlScript
    ''' <summary>
    ''' Script behind the edit panel, created by Add New or replaced by Load; independent of cSql.
    ''' </summary>
    Private editCSql As CustomSqlScript

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        LogMessage("Run Custom SQL loading ({0}_New)", Me.GetType.Name)
    End Sub

    Private Sub frmRunCustomSQL_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        LogMessage("Run Custom SQL closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, CType(e.CloseReason, System.Windows.Forms.CloseReason).ToString)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Using ofd = New OpenFileDialog()
            With ofd
                .Filter = "Xml Files(*.xml)|*.xml"
                .InitialDirectory = My.Settings.ProgramDataFolder
                .Title = "Please select the valid Custom SQL Script file"
                If (.ShowDialog() <> DialogResult.OK) Then
                    Exit Sub
                End If

                scriptFileName = .FileName
                LogMessage("Custom SQL Script file selected [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, scriptFileName)
                cSql = DeserializeFromXmlString(My.Computer.FileSystem.ReadAllText(scriptFileName))
                ' ToString adds a warning block when the file already carries a RunDate, so an
                ' already-run script is flagged on selection.
                txtFileContents.Text = cSql.ToString()
            End With
        End Using
    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        ' Disabled for the duration of the run so a second click cannot start the same statements
        ' again before RunDate is stamped.
        btnRun.Enabled = False

        If Not cSql Is Nothing Then
            ' Any non-empty RunDate blocks the run; only an empty or missing element lets the
            ' statements execute.
            If String.IsNullOrEmpty(cSql.RunDate) Then
                'Run the custom scripts
                Dim sqlForDb As String
                For Each customSql As CustomSqlText In cSql.Sqls
                    ' A blank database name is filled in here, and that value is saved back into
                    ' the file with the run date.
                    If String.IsNullOrEmpty(customSql.Database) Then
                        customSql.Database = "Dispatcher"
                    End If

                    ' Every statement uses the default connection unless its name equals the
                    ' special name below; Equals is case-sensitive, so a differently cased
                    ' spelling falls back to the default.
                    sqlForDb = DispatcherConn.ConnectionString

                    'Check for special connections!
                    If customSql.Database.Equals("ZenveraLib") Then
                        sqlForDb = ZenveraLibConn.ConnectionString
                    End If

                    'Perform the Sql command
                    Using conn = New OleDb.OleDbConnection(sqlForDb)
                        ' Each statement gets its own connection and Try, so a failure appends its
                        ' message and the loop moves on; RunDate is still stamped afterwards, so a
                        ' partly failed script counts as run.
                        Try
                            ' The decrypted user ID and password are replaced with asterisks in
                            ' the logged connection string.
                            LogMessage("Running custom sql script on database [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, Strings.Replace(Strings.Replace(sqlForDb, SharedUserSettings.SqlUserIDDecrypted, "*********"), SharedUserSettings.SqlPasswordDecrypted, "*********"))
                            LogMessage("Running custom sql script [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, customSql.SQLText)

                            conn.Open()
                            Dim cmd = New OleDb.OleDbCommand(customSql.SQLText, conn)
                            ' The affected row count is discarded; only exceptions are reported.
                            cmd.ExecuteNonQuery()
                            conn.Close()

                        Catch ex As Exception
                            txtFileContents.Text &= ICU.NewLine(2) & "ERROR : " & ex.Message
                            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                        End Try
                    End Using
                Next

                'Set the run date and serialise the script
                cSql.RunDate = Date.Now.ToString("s")
                ' RunDate uses the sortable "s" format, with no time zone; re-serializing and
                ' overwriting the selected file is what persists it.
                Dim sqlRunScript = SerializeToXmlString(cSql)

                'Write the new script to the file
                My.Computer.FileSystem.WriteAllText(scriptFileName, sqlRunScript, False)
                txtFileContents.Text &= ICU.NewLine(2) & "Custom script has completed!"

            Else
                ' Reached when the selected file already has a RunDate.
                MessageBox.Show("The script has alreay been run, contact Software Support for assistance.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

        btnRun.Enabled = True
    End Sub

    ''' <summary>
    ''' The XML declaration is written unless omitXmlDeclaration is True, and no caller here passes
    ''' True. Output is indented.
    ''' </summary>
    Private Shared Function SerializeToXmlString(sqlScript As CustomSqlScript, Optional omitXmlDeclaration As Boolean = False) As String
        Dim builder = New StringBuilder()

        ' A plain StringWriter reports UTF-16, which would go into the XML declaration; this
        ' writer reports UTF-8 instead.
        Dim writer = New StringWriterUtf8(builder)
        Dim xmlSetting = New XmlWriterSettings()
        xmlSetting.OmitXmlDeclaration = omitXmlDeclaration
        xmlSetting.Indent = True
        Using xmlWriter As XmlWriter = XmlWriter.Create(writer, xmlSetting)
            Dim serializer = New XmlSerializer(sqlScript.GetType())
            Dim m As New XmlSerializerNamespaces
            ' Mapping the empty prefix to the empty namespace stops the serializer adding the xsi
            ' and xsd namespace declarations to the root.
            m.Add("", "")
            serializer.Serialize(xmlWriter, sqlScript, m)
        End Using

        ' Read after the Using block, because disposing the XmlWriter flushes its pending output
        ' into the builder.
        Return builder.ToString()
    End Function

    ''' <summary>
    ''' Properties whose elements are absent keep their initializer values, so a file without
    ''' RunDate deserializes as never run.
    ''' </summary>
    Private Shared Function DeserializeFromXmlString(xmlString As String) As CustomSqlScript
        Dim obj As CustomSqlScript = Nothing

        Dim serializer = New XmlSerializer(GetType(CustomSqlScript))
        Using reader As TextReader = New StringReader(xmlString)
            Dim xmlReader = New XmlTextReader(reader)
            ' With no resolver, external DTDs or entities referenced by the file are not fetched.
            xmlReader.XmlResolver = Nothing
            obj = DirectCast(serializer.Deserialize(xmlReader), CustomSqlScript)
        End Using

        Return obj
    End Function

    ''' <summary>
    ''' Overriding Encoding changes only what the writer reports to XmlWriter; the text itself still
    ''' accumulates in the StringBuilder.
    ''' </summary>
    Private Class StringWriterUtf8
        Inherits StringWriter

        Private utf8EncodingWithNoByteOrderMark As Encoding = New UTF8Encoding(False)

        Public Sub New(sb As StringBuilder)
            MyBase.New(sb)
        End Sub

        Public Overrides ReadOnly Property Encoding As Encoding
            Get
                Return utf8EncodingWithNoByteOrderMark
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Each public property becomes an XML element. CreationDate is set at construction and
    ''' replaced by the file's value when deserialized.
    ''' </summary>
    Public Class CustomSqlScript
        Public Property Info As String = "Access the Run Custom SQL form using Ctrl+F12 on the Main Dispatcher form"
        Public Property CreationDate As String = Date.Now.ToString("s")
        Public Property CreatedFor As String = "dispatchGate"
        Public Property Sqls As New List(Of CustomSqlText)
        Public Property RunDate As String = String.Empty  'Set once the script has run, stops the script running again

        ''' <summary>
        ''' Builds the read-only text shown in txtFileContents: a header, one line per statement,
        ''' then a warning if RunDate is set.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb = New StringBuilder()
            sb.AppendLine("dispatchGate Custom SQL Script")
            sb.AppendLine()
            sb.AppendFormat("File created date : {0}", CreationDate)
            sb.AppendLine()
            sb.AppendFormat("File created for : {0}", CreatedFor)
            sb.AppendLine()
            sb.AppendLine()

            For Each sql As CustomSqlText In Sqls
                sb.AppendFormat("Database [{0}] : SQL Text [{1}]", sql.Database, sql.SQLText)
                sb.AppendLine()
            Next

            If Not String.IsNullOrEmpty(RunDate) Then
                sb.AppendLine()
                sb.AppendLine(New String("*"c, 70))
                sb.AppendFormat("WARNING This custom script was run : {0}", RunDate)
                sb.AppendLine()
                sb.AppendLine("Please contact Software Support")
                sb.AppendLine(New String("*"c, 70))
            End If

            Return sb.ToString()
        End Function

    End Class

    Public Class CustomSqlText
        ''' <summary>
        ''' Elements missing from a file keep these values.
        ''' </summary>
        Public Property Database As String = "Dispatcher"
        Public Property SQLText As String = "SQL goes here"
    End Class

    ''' <summary>
    ''' Each edit control's visibility is flipped independently, so pressing F2 twice restores the
    ''' previous layout.
    ''' </summary>
    Private Sub frmRunCustomSqlScript_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                'Toggles the display of the edit custom sqls
                grpEditCustomSql.Visible = Not grpEditCustomSql.Visible

                'Toggle all the edit operations
                btnLoad.Visible = Not btnLoad.Visible
                btnSaveAs.Visible = Not btnSaveAs.Visible
                btnAddNew.Visible = Not btnAddNew.Visible
                lblF2Show.Visible = Not lblF2Show.Visible
                lblF2Hide.Visible = Not lblF2Hide.Visible

        End Select
    End Sub

    Private Sub btnAddNew_Click(sender As Object, e As EventArgs) Handles btnAddNew.Click
        ' A fresh script takes the current time as CreationDate and an empty RunDate.
        editCSql = New CustomSqlScript

        txtCreatedFor.Text = editCSql.CreatedFor
        ' The grid holds its rows itself (under Mono a grid bound to a list loses the rows typed into
        ' its new row); Save As copies them into editCSql.Sqls.
        dataFiles.Rows.Clear()
    End Sub

    Private Sub btnSaveAs_Click(sender As Object, e As EventArgs) Handles btnSaveAs.Click
        If Not editCSql Is Nothing Then
            editCSql.CreatedFor = txtCreatedFor.Text.Trim
            ' Cleared so that a loaded, already-run script saved under a new name can be run
            ' again.
            editCSql.RunDate = String.Empty
            ' The grid's placeholder row for new entries is skipped; column 0 supplies the
            ' database name and column 1 the SQL text.
            editCSql.Sqls = (From r As DataGridViewRow In dataFiles.Rows Where Not r.IsNewRow Select New CustomSqlText With {.Database = r.Cells(0).Value, .SQLText = r.Cells(1).Value}).ToList()

            ' editCSql has already been updated from the grid and text box, so cancelling the
            ' dialog keeps those changes in memory.
            Using sfd = New SaveFileDialog()
                With sfd
                    .InitialDirectory = My.Settings.ProgramDataFolder
                    .Filter = "Xml Files(*.xml)|*.xml"
                    .FileName = "CustomSqlScript.xml"
                    If (.ShowDialog() <> DialogResult.OK) Then
                        Exit Sub
                    End If

                    'Serialise and save
                    Dim updatedScript = SerializeToXmlString(editCSql)

                    'Write the new script to the file
                    My.Computer.FileSystem.WriteAllText(.FileName, updatedScript, False)
                End With
            End Using
        End If
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Using ofd = New OpenFileDialog()
            With ofd
                .Filter = "Xml Files(*.xml)|*.xml"
                .InitialDirectory = My.Settings.ProgramDataFolder
                .Title = "Please select the valid Custom SQL Script file"
                If (.ShowDialog <> DialogResult.OK) Then
                    Exit Sub
                End If

                LogMessage("Custom SQL Script file selected [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, ofd.FileName)
                ' The loaded script replaces editCSql and the grid is rebuilt from its Sqls; later
                ' grid edits reach editCSql only on Save As.
                editCSql = DeserializeFromXmlString(My.Computer.FileSystem.ReadAllText(ofd.FileName))
                txtCreatedFor.Text = editCSql.CreatedFor
                dataFiles.Rows.Clear()
                editCSql.Sqls.ForEach(Sub(sql) dataFiles.Rows.Add(sql.Database, sql.SQLText))
            End With
        End Using
    End Sub
End Class
