Option Strict Off
Option Explicit On

Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeacardaReportSortOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ZenveraLibDS = New ZenveraLibDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class zenveraGridReportsRow
        Inherits Global.System.Data.DataRow
        
        Private tableacardaGridReports As zenveraGridReportsDataTable
        
        Friend Sub SyncGridReportsRecordData(ByVal report As DispatchGateGridReport)
            With report
                grpReportID = CShort(.ReportID)
                grpAllowGrouping = .AllowGrouping
                grpAllowSorting = .AllowSorting
                grpDisplayName = .DisplayName
                grpGridKeyName = .GridKeyName
                grpGroup1Col = CShort(.Group1Col)
                grpGroup2Col = CShort(.Group2Col)
                grpGroup3Col = CShort(.Group3Col)
                grpGroup4Col = CShort(.Group4Col)
                grpShowFilter = .ShowFilter
                grpSort1Col = CShort(.Sort1Col)
                grpSort2Col = CShort(.Sort2Col)
                grpSort3Col = CShort(.Sort3Col)
                grpSort4Col = CShort(.Sort4Col)
                grpUseReport = .UseReport
            End With
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacardaGridReports = CType(Me.Table,zenveraGridReportsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpUseReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpUseReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpUseReport' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpUseReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpReportID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpReportIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpReportID' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpReportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpGridKeyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpGridKeyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpGridKeyName' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpGridKeyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpDisplayName' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpAllowGrouping() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpAllowGroupingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpAllowGrouping' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpAllowGroupingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpAllowSorting() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpAllowSortingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpAllowSorting' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpAllowSortingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpShowFilter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpShowFilterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpShowFilter' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpShowFilterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpGroup1Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpGroup1ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpGroup1Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpGroup1ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpGroup2Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpGroup2ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpGroup2Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpGroup2ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpGroup3Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpGroup3ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpGroup3Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpGroup3ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpGroup4Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpGroup4ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpGroup4Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpGroup4ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpSort1Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpSort1ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpSort1Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpSort1ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpSort2Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpSort2ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpSort2Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpSort2ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpSort3Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpSort3ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpSort3Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpSort3ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpSort4Col() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridReports.grpSort4ColColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grpSort4Col' in table 'zenveraGridReports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridReports.grpSort4ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grpRID() As Integer
            Get
                Return CType(Me(Me.tableacardaGridReports.grpRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableacardaGridReports.grpRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpUseReportNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpUseReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpUseReportNull()
            Me(Me.tableacardaGridReports.grpUseReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpReportIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpReportIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpReportIDNull()
            Me(Me.tableacardaGridReports.grpReportIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpGridKeyNameNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpGridKeyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpGridKeyNameNull()
            Me(Me.tableacardaGridReports.grpGridKeyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpDisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpDisplayNameNull()
            Me(Me.tableacardaGridReports.grpDisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpAllowGroupingNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpAllowGroupingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpAllowGroupingNull()
            Me(Me.tableacardaGridReports.grpAllowGroupingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpAllowSortingNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpAllowSortingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpAllowSortingNull()
            Me(Me.tableacardaGridReports.grpAllowSortingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpShowFilterNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpShowFilterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpShowFilterNull()
            Me(Me.tableacardaGridReports.grpShowFilterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpGroup1ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpGroup1ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpGroup1ColNull()
            Me(Me.tableacardaGridReports.grpGroup1ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpGroup2ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpGroup2ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpGroup2ColNull()
            Me(Me.tableacardaGridReports.grpGroup2ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpGroup3ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpGroup3ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpGroup3ColNull()
            Me(Me.tableacardaGridReports.grpGroup3ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpGroup4ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpGroup4ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpGroup4ColNull()
            Me(Me.tableacardaGridReports.grpGroup4ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpSort1ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpSort1ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpSort1ColNull()
            Me(Me.tableacardaGridReports.grpSort1ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpSort2ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpSort2ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpSort2ColNull()
            Me(Me.tableacardaGridReports.grpSort2ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpSort3ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpSort3ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpSort3ColNull()
            Me(Me.tableacardaGridReports.grpSort3ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrpSort4ColNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridReports.grpSort4ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrpSort4ColNull()
            Me(Me.tableacardaGridReports.grpSort4ColColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class zenveraGridOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraGridOptionsRow)
        
        Private columngrdRID As Global.System.Data.DataColumn
        
        Private columngrdDisplayName As Global.System.Data.DataColumn
        
        Private columngrdListOrder As Global.System.Data.DataColumn
        
        Private columngrdColIndex As Global.System.Data.DataColumn
        
        Private columngrdGridName As Global.System.Data.DataColumn
        
        Private columngrdFormName As Global.System.Data.DataColumn
        
        Private columngrdColVisible As Global.System.Data.DataColumn
        
        Private columngrdColWidth As Global.System.Data.DataColumn
        
        Private columngrdVisibleList As Global.System.Data.DataColumn
        
        Private columngrdCustomLabel As Global.System.Data.DataColumn
        
        Private columngrdColPosition As Global.System.Data.DataColumn
        
        Private columngrdAggFunction As Global.System.Data.DataColumn
        
        Private columngrdReadOnly As Global.System.Data.DataColumn
        
        Private columngrdControlName As Global.System.Data.DataColumn
        
        Private columngrdFieldTip As Global.System.Data.DataColumn
        
        Private columngrdLayRID As Global.System.Data.DataColumn
        
        Private columngrdCalcList As Global.System.Data.DataColumn
        
        Private columngrdCalcFormula As Global.System.Data.DataColumn
        
        Private columngrdCalcDisplay As Global.System.Data.DataColumn
        
        Private columngrdCalcErrorMsg As Global.System.Data.DataColumn
        
        Private columngrdFieldID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "zenveraGridOptions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
