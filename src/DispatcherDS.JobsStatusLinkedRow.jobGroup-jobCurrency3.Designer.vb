Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsStatusLinkedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobGroup' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText4' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText5' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText6() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText6' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText7() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText7' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText8() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText8' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText9() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText9' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobText9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobYesNo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobYesNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobYesNo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobYesNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobYesNo3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobYesNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobYesNo4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo4' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobYesNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobYesNo5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo5' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobYesNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobYesNo6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo6' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobYesNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong4' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong5' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong6' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong7' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong8' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericLong9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong9' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericLong9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng4' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng5' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng6' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng7' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng8' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNumericSng9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng9' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNumericSng9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCurrency1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency1' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCurrency1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCurrency2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency2' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCurrency2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCurrency3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency3' in table 'JobsStatusLinked' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCurrency3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
