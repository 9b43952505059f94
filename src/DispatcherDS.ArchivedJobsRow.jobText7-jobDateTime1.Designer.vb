Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivedJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText7() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText7' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText8() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText8' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText9() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText9' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobYesNo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobYesNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobYesNo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobYesNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobYesNo3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobYesNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobYesNo4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo4' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobYesNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobYesNo5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo5' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobYesNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobYesNo6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo6' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobYesNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong4' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong5' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong6' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong7' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong8' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericLong9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong9' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericLong9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng4' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng5' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng6' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng7' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng8' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNumericSng9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng9' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNumericSng9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCurrency1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCurrency1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCurrency2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCurrency2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCurrency3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCurrency3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCurrency4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency4' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCurrency4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCurrency5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency5' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCurrency5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCurrency6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency6' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCurrency6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDateTime1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDateTime1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
