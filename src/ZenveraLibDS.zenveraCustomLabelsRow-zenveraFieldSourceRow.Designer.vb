Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class zenveraCustomLabelsRow
        Inherits Global.System.Data.DataRow
        
        Private tableacardaCustomLabels As zenveraCustomLabelsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrRID' in table 'zenveraCustomLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrDisplayName' in table 'zenveraCustomLabels' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrTableName' in table 'zenveraCustomLabels' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrFieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldName' in table 'zenveraCustomLabels' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldType() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrFieldTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldType' in table 'zenveraCustomLabels' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrFieldTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrListOrder() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrListOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrListOrder' in table 'zenveraCustomLabels' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrListOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrMMExclude() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrMMExcludeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrMMExclude' in table 'zenveraCustomLabels' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrMMExcludeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrMainExclude() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrMainExcludeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrMainExclude' in table 'zenveraCustomLabels' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrMainExcludeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrValueList() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrValueListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrValueList' in table 'zenveraCustomLabels' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrValueListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrFieldIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldID' in table 'zenveraCustomLabels' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrFieldIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrNonDbField() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.fsrNonDbFieldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrNonDbField' in table 'zenveraCustomLabels' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.fsrNonDbFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flbRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.flbRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flbRID' in table 'zenveraCustomLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.flbRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flbFieldID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.flbFieldIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flbFieldID' in table 'zenveraCustomLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.flbFieldIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flbFieldLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.flbFieldLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flbFieldLabel' in table 'zenveraCustomLabels' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.flbFieldLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flbFieldTip() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.flbFieldTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flbFieldTip' in table 'zenveraCustomLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.flbFieldTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flbFieldReadOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.flbFieldReadOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flbFieldReadOnly' in table 'zenveraCustomLabels' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.flbFieldReadOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flbLayRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaCustomLabels.flbLayRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flbLayRID' in table 'zenveraCustomLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaCustomLabels.flbLayRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrRIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrRIDNull()
            Me(Me.tableacardaCustomLabels.fsrRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrDisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrDisplayNameNull()
            Me(Me.tableacardaCustomLabels.fsrDisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrTableNameNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrTableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrTableNameNull()
            Me(Me.tableacardaCustomLabels.fsrTableNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrFieldNameNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrFieldNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrFieldNameNull()
            Me(Me.tableacardaCustomLabels.fsrFieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrFieldTypeNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrFieldTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrFieldTypeNull()
            Me(Me.tableacardaCustomLabels.fsrFieldTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrListOrderNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrListOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrListOrderNull()
            Me(Me.tableacardaCustomLabels.fsrListOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrMMExcludeNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrMMExcludeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrMMExcludeNull()
            Me(Me.tableacardaCustomLabels.fsrMMExcludeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrMainExcludeNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrMainExcludeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrMainExcludeNull()
            Me(Me.tableacardaCustomLabels.fsrMainExcludeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrValueListNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrValueListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrValueListNull()
            Me(Me.tableacardaCustomLabels.fsrValueListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrFieldIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrFieldIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrFieldIDNull()
            Me(Me.tableacardaCustomLabels.fsrFieldIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrNonDbFieldNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.fsrNonDbFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfsrNonDbFieldNull()
            Me(Me.tableacardaCustomLabels.fsrNonDbFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflbRIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.flbRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflbRIDNull()
            Me(Me.tableacardaCustomLabels.flbRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflbFieldIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.flbFieldIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflbFieldIDNull()
            Me(Me.tableacardaCustomLabels.flbFieldIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflbFieldLabelNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.flbFieldLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflbFieldLabelNull()
            Me(Me.tableacardaCustomLabels.flbFieldLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflbFieldTipNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.flbFieldTipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflbFieldTipNull()
            Me(Me.tableacardaCustomLabels.flbFieldTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflbFieldReadOnlyNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.flbFieldReadOnlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflbFieldReadOnlyNull()
            Me(Me.tableacardaCustomLabels.flbFieldReadOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsflbLayRIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaCustomLabels.flbLayRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetflbLayRIDNull()
            Me(Me.tableacardaCustomLabels.flbLayRIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class zenveraFieldSourceRow
        Inherits Global.System.Data.DataRow
        
        Private tableacardaFieldSource As zenveraFieldSourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacardaFieldSource = CType(Me.Table,zenveraFieldSourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrRID() As Integer
            Get
                Return CType(Me(Me.tableacardaFieldSource.fsrRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableacardaFieldSource.fsrRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaFieldSource.fsrDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrDisplayName' in table 'zenveraFieldSource' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaFieldSource.fsrDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaFieldSource.fsrTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrTableName' in table 'zenveraFieldSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaFieldSource.fsrTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaFieldSource.fsrFieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldName' in table 'zenveraFieldSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaFieldSource.fsrFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldType() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaFieldSource.fsrFieldTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldType' in table 'zenveraFieldSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaFieldSource.fsrFieldTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
