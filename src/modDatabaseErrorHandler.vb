Option Strict On
Option Explicit On
Option Infer Off
Imports System.Data.OleDb

''' <summary>
''' Handles the exceptions trapped being thrown by the database code, either
''' retries the update if the exception was a concurrency exception or if it
''' was a locking exception then it just sleeps before returning.
''' </summary>
Module modDatabaseErrorHandler
    ''' <summary>
    ''' Retries are allowed while the error count is at most this value; the checks use
    ''' greater-than, so a count of 6 is the first to give up.
    ''' </summary>
    private const MAX_RETRY_COUNT as integer = 5
    ''' <summary>
    ''' The same limit for callers that count their own failed attempts.
    ''' </summary>
    Friend Const ERROR_RETRY As Integer = MAX_RETRY_COUNT

    ''' <summary>
    ''' Accepts the exception thrown, the error count and the method name
    ''' </summary>
    ''' <param name="exc">The exception thrown and trapped</param>
    ''' <param name="methodName">The name of the method where the exception was thrown, used for logging purposes</param>
    ''' <param name="errorCount">The error count of the number of attempts that have been made to re-try to update the record</param>
    ''' <returns>True or False, if true then the update of the record should be re-attempted and if False it should not</returns>
    ''' <remarks>If the error count is below the acceptable maximum number of errors then a sleep time is generated before attempting
    ''' the update again.  The method handles if the exception type is not yet dealt with to rather just log and swallow the exception</remarks>
    Friend Function HandledException( ByVal exc As Exception, ByVal methodName As String, ByVal errorCount As Integer ) As Boolean
        ' A missing exception is logged and never retried.
        If exc Is Nothing Then
            LogMessage( LogSeverity.Error, "Handled exception called from [{1}] but exception was nothing ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), methodName )
            Return False
        End If
        Dim rnd As new Random()
        Dim excType as string

        ' Cases match the exact runtime type name, so a subclass of either exception type falls to
        ' Case Else and is not retried.
        excType = exc.GetType.ToString()
        Try
            Select Case excType
                Case GetType(DBConcurrencyException).ToString()
                    If errorCount > MAX_RETRY_COUNT then
                        LogMessage( LogSeverity.Error, "Too many re-attempts to update record again after concurrency exception caught ({0})", methodName )
                        Dim concurrencyException as DBConcurrencyException = TryCast(exc, DBConcurrencyException)
                        If concurrencyException IsNot Nothing then
                            LogMessage( LogSeverity.Error, "{1} ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString(), concurrencyException.Message )
                        End If

                        Return False
                    End If

                    ' The sleep range grows with the error count to spread out competing writers.
                    ' The upper bound is exclusive, so a count of 1 sleeps 250 to 749 ms and a
                    ' count of 5 sleeps 250 to 1749 ms.
                    Dim nextRandomNumber as integer = rnd.Next(250, (250 * errorCount) + 500)
                    LogMessage("A concurrency exception caught updating record, sleeping [{1}]ms error count [{2}] ({0})", methodName, nextRandomNumber, errorCount)
                    Threading.Thread.Sleep(nextRandomNumber)

                    Return True
                Case GetType(OleDbException).ToString()
                    Dim exOleDb as OleDbException = TryCast(exc, OleDbException)
                    If exOleDb Is Nothing then
                        LogMessage( LogSeverity.Error, "Exception was caught [{1}] unable to convert to OleDbException ({0})", methodName, exOleDb.Message )
                        LogException( exc, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() )
                        Return False
                    End If
                    ' Only the first entry in Errors is examined below, so an exception with no
                    ' entries cannot be classified and is not retried.
                    If exOleDb.Errors.Count <= 0 then
                        LogMessage( LogSeverity.Error, "Exception was caught [{1}] no available native error code ({0})", methodName, exOleDb.Message )
                        LogException( exOleDb, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() )
                        Return False
                    End If

                    LogMessage( "Exception was caught [{1}] ({0})", methodName, exOleDb.Message )
                    LogMessage( "Native error [{1}] SQLState [{2}] Message [{3}] ({0})", methodName, exOleDb.Errors(0).NativeError, exOleDb.Errors(0).SQLState, exOleDb.Errors(0).Message )

                    ' States in this list are treated as locking errors and retried; any other
                    ' state fails at once.
                    Select Case exOleDb.Errors(0).SQLState
                        Case "3006", "3008", "3009", "3027", "3046", "3158", "3186", "3187", "3188", "3189", "3202", "3211", "3212", "3218", "3260", "3261", "3262", "3330", "3624", "3733", "3734"
                            If errorCount > MAX_RETRY_COUNT then
                                LogMessage( LogSeverity.Error, "Too many re-attempts to update record again after locking exception caught ({0})", methodName )
                                Return False
                            End If

                            ' A count of 1 sleeps 100 to 249 ms. The count must be at least 1: at
                            ' 0 the upper bound falls below 100, Next throws and the outer Catch
                            ' returns False.
                            Dim nextRandomNumber as integer = rnd.Next(100, 250 * errorCount)
                            LogMessage("A locking exception caught updating record, sleeping [{1}]ms error count [{2}] ({0})", methodName, nextRandomNumber, errorCount)
                            Threading.Thread.Sleep(nextRandomNumber)

                            Return True
                        Case Else
                            LogMessage( LogSeverity.Error, "Non locking exception caught returning failed result ({0})", methodName )
                            LogException( exOleDb, Reflection.MethodBase.GetCurrentMethod().Name.ToString() )
                            Return False
                    End Select
                Case else
                    LogMessage( LogSeverity.Error, "Exception of type [{1}] caught ({0})", methodName, excType )
                    LogException( exc, methodName )
                    Return False
            End Select
        Catch ex As Exception
            LogMessage( LogSeverity.Error, "Unexpect exception occurred [{1}] was the calling method ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString(), methodName )
            LogException( ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString() )
            Return False
        End Try
    End Function
End Module
