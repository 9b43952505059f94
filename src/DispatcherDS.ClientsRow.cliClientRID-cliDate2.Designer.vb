Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClientsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliClientRID() As Integer
            Get
                Return CType(Me(Me.tableClients.cliClientRIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClients.cliClientRIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliContact() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliContactColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliContact' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliContactColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCompany() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCompanyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCompany' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliCompanyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliContactTel() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliContactTelColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliContactTel' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliContactTelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliContactFax() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliContactFaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliContactFax' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliContactFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliPhysicalAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliPhysicalAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliPhysicalAddress1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliPhysicalAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliPhysicalAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliPhysicalAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliPhysicalAddress2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliPhysicalAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliPhysicalCity() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliPhysicalCityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliPhysicalCity' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliPhysicalCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliState1() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliState1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliState1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliState1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliPostCode1() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliPostCode1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliPostCode1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliPostCode1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCountry1() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCountry1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCountry1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliCountry1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliInvoiceAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliInvoiceAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliInvoiceAddress1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliInvoiceAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliInvoiceAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliInvoiceAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliInvoiceAddress2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliInvoiceAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliInvoiceCity() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliInvoiceCityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliInvoiceCity' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliInvoiceCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliState2() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliState2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliState2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliState2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliPostCode2() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliPostCode2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliPostCode2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliPostCode2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCountry2() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCountry2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCountry2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliCountry2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliClientStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliClientStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientStatus' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliClientStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCreditRating() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCreditRatingColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCreditRating' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliCreditRatingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliClientRating() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliClientRatingColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientRating' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliClientRatingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliSpecialRate1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClients.cliSpecialRate1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliSpecialRate1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClients.cliSpecialRate1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliSpecialRate2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClients.cliSpecialRate2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliSpecialRate2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClients.cliSpecialRate2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliSpecialRate3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClients.cliSpecialRate3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliSpecialRate3' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClients.cliSpecialRate3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliAccountNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliAccountNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliAccountNumber' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliAccountNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliLastInvoiceNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliLastInvoiceNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliLastInvoiceNumber' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliLastInvoiceNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliZonRID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClients.cliZonRIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliZonRID' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClients.cliZonRIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliContactMobile() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliContactMobileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliContactMobile' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliContactMobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliMemo() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliMemoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliMemo' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliMemoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliYesNo1() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableClients.cliYesNo1Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliYesNo1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableClients.cliYesNo1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliYesNo2() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableClients.cliYesNo2Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliYesNo2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableClients.cliYesNo2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliYesNo3() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableClients.cliYesNo3Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliYesNo3' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableClients.cliYesNo3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliText1() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliText1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliText1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliText1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliText2() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliText2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliText2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliText2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliText3() As String
            Get
                Try
                    Return CType(Me(Me.tableClients.cliText3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliText3' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClients.cliText3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCurrency1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCurrency1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCurrency1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClients.cliCurrency1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCurrency2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCurrency2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCurrency2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClients.cliCurrency2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliCurrency3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableClients.cliCurrency3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCurrency3' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableClients.cliCurrency3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliDate1() As Date
            Get
                Try
                    Return CType(Me(Me.tableClients.cliDate1Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliDate1' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableClients.cliDate1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cliDate2() As Date
            Get
                Try
                    Return CType(Me(Me.tableClients.cliDate2Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliDate2' in table 'Clients' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableClients.cliDate2Column) = value
            End Set
        End Property

    End Class

End Class
