''' <summary>
''' Loads a fixed set of lookup tables from the dispatcher database into memory when an instance is
''' built, and exposes each one through a read-only property that returns the underlying collection.
''' The constructor calls every Fill method in turn. Each database loader points a typed table
''' adapter at the shared DispatcherConn connection and reads rows into a fresh typed DataTable. It
''' then clears its list and wraps each row in a matching DispatchGate object. On failure the loader
''' passes the exception, its own method name and an attempt count to HandledException, whose
''' Boolean answer decides between retrying and giving up. Email statuses come from an enum rather
''' than the database, and that table is the only member Dispose releases.
''' </summary>
Friend Class SupportTableData
    Implements IDisposable

    ''' <summary>
    ''' Holds one DispatchGateClient per row of the clients table. The list is created empty along
    ''' with the instance, so it stays an empty list rather than Nothing if loading gives up.
    ''' </summary>
    Private m_Clients As New List(Of DispatchGateClient)
    ''' <summary>
    ''' Returns the same list object that FillClients clears and refills, so a caller holding this
    ''' reference sees the reloaded rows. Any Add or Remove a caller makes changes the data for
    ''' every other user of this instance.
    ''' </summary>
    Public ReadOnly Property Clients() As List(Of DispatchGateClient)
        Get
            Return Me.m_Clients
        End Get
    End Property

    ''' <summary>
    ''' Like every property here, this has only a getter. ReadOnly stops the list from being
    ''' replaced, but not its contents from being changed.
    ''' </summary>
    Private m_Vehicles As New List(Of DispatchGateVehicle)
    Public ReadOnly Property Vehicles() As List(Of DispatchGateVehicle)
        Get
            Return Me.m_Vehicles
        End Get
    End Property

    Private m_JobTypes As New List(Of DispatchGateJobType)
    Public ReadOnly Property JobTypes() As List(Of DispatchGateJobType)
        Get
            Return Me.m_JobTypes
        End Get
    End Property

    Private m_JobStatuses As New List(Of DispatchGateJobStatus)
    Public ReadOnly Property JobStatuses() As List(Of DispatchGateJobStatus)
        Get
            Return Me.m_JobStatuses
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other collections, this is a KeyValuePairDataTable rather than a List, and it is
    ''' filled from the EmailStatus enum instead of a query.
    ''' </summary>
    Private m_EmailStatuses As New KeyValuePairDataTable()
    Public ReadOnly Property EmailStatuses() As KeyValuePairDataTable
        Get
            Return Me.m_EmailStatuses
        End Get
    End Property

    Private m_Cities As New List(Of DispatchGateCity)
    Public ReadOnly Property Cities() As List(Of DispatchGateCity)
        Get
            Return Me.m_Cities
        End Get
    End Property

    Private m_Suburbs As New List(Of DispatchGateSuburb)
    Public ReadOnly Property Suburbs() As List(Of DispatchGateSuburb)
        Get
            Return Me.m_Suburbs
        End Get
    End Property

    Private m_Zones As New List(Of DispatchGateZone)
    Public ReadOnly Property Zones() As List(Of DispatchGateZone)
        Get
            Return Me.m_Zones
        End Get
    End Property

    ''' <summary>
    ''' All nine numbered lists hold DispatchGateList items, and each is loaded by its own FillListN
    ''' method from a separate numbered table adapter.
    ''' </summary>
    Private m_List1 As New List(Of DispatchGateList)
    Public ReadOnly Property List1() As List(Of DispatchGateList)
        Get
            Return Me.m_List1
        End Get
    End Property

    Private m_List2 As New List(Of DispatchGateList)
    Public ReadOnly Property List2() As List(Of DispatchGateList)
        Get
            Return Me.m_List2
        End Get
    End Property

    Private m_List3 As New List(Of DispatchGateList)
    Public ReadOnly Property List3() As List(Of DispatchGateList)
        Get
            Return Me.m_List3
        End Get
    End Property

    Private m_List4 As New List(Of DispatchGateList)
    Public ReadOnly Property List4() As List(Of DispatchGateList)
        Get
            Return Me.m_List4
        End Get
    End Property

    Private m_List5 As New List(Of DispatchGateList)
    Public ReadOnly Property List5() As List(Of DispatchGateList)
        Get
            Return Me.m_List5
        End Get
    End Property

    Private m_List6 As New List(Of DispatchGateList)
    Public ReadOnly Property List6() As List(Of DispatchGateList)
        Get
            Return Me.m_List6
        End Get
    End Property

    Private m_List7 As New List(Of DispatchGateList)
    Public ReadOnly Property List7() As List(Of DispatchGateList)
        Get
            Return Me.m_List7
        End Get
    End Property

    Private m_List8 As New List(Of DispatchGateList)
    Public ReadOnly Property List8() As List(Of DispatchGateList)
        Get
            Return Me.m_List8
        End Get
    End Property

    Private m_List9 As New List(Of DispatchGateList)
    Public ReadOnly Property List9() As List(Of DispatchGateList)
        Get
            Return Me.m_List9
        End Get
    End Property


    Private m_BroadcastGroups As New List(Of DispatchGateBroadcastGroups)
    Public ReadOnly Property BroadcastGroups() As List(Of DispatchGateBroadcastGroups)
        Get
            Return Me.m_BroadcastGroups
        End Get
    End Property

    Private m_ClientRating As New List(Of DispatchGateClientRating)
    Public ReadOnly Property ClientRating() As List(Of DispatchGateClientRating)
        Get
            Return Me.m_ClientRating
        End Get
    End Property

    Private m_ClientStatus As New List(Of DispatchGateClientStatus)
    Public ReadOnly Property ClientStatus() As List(Of DispatchGateClientStatus)
        Get
            Return Me.m_ClientStatus
        End Get
    End Property

    Private m_CreditRating As New List(Of DispatchGateCreditRating)
    Public ReadOnly Property CreditRating() As List(Of DispatchGateCreditRating)
        Get
            Return Me.m_CreditRating
        End Get
    End Property

    Private m_DispatchCentres As New List(Of DispatchGateDispatchCentre)
    Public ReadOnly Property DispatchCentres() As List(Of DispatchGateDispatchCentre)
        Get
            Return Me.m_DispatchCentres
        End Get
    End Property


    ''' <summary>
    ''' Runs every loader synchronously, one after another, so construction performs one database
    ''' query per table (all except email statuses). It can also wait through as many retries as
    ''' HandledException allows. No loader reads another list, so this order passes no data between
    ''' them. When a loader gives up, its list stays empty and construction carries on to the next
    ''' loader, so callers must cope with empty lists.
    ''' </summary>
    Public Sub New()
        FillClients()
        FillVehicles()
        FillJobTypes()
        FillJobStatuses()
        FillEmailStatuses()
        FillCities()
        FillSuburbs()
        FillList1()
        FillList2()
        FillList3()
        FillList4()
        FillList5()
        FillList6()
        FillList7()
        FillList8()
        FillList9()
        FillZones()
        FillBroadcastGroups()
        FillClientRating()
        FillClientStatus()
        FillCreditRating()
        FillDispatchCentres()
    End Sub

    ''' <summary>
    ''' Friend rather than Private, so code outside this class can reload clients after
    ''' construction; every other database loader can only run from the constructor.
    ''' </summary>
    Friend Sub FillClients()
        ' Counts failed attempts. It starts at 0 and is incremented before each HandledException
        ' call, so the first failure reports 1.
        Dim miRetries As Integer
        ' The loop ends only through Exit Do, reached either after a successful load or when
        ' HandledException returns False. A True answer restarts with a new adapter and a new
        ' DataTable.
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.ClientsTableAdapter()
                    ' Assigning the shared DispatcherConn replaces the adapter's own configured
                    ' connection, so every loader in this class works over the same connection
                    ' object.
                    Adapter.Connection = DispatcherConn
                    ' A new table on every attempt means rows from a failed try are never mixed
                    ' into the next one.
                    Dim DT As New DispatcherDS.ClientsDataTable()
                    Adapter.Fill(DT)
                    ' Clearing only after Fill returns keeps the previous clients if the query
                    ' throws. If a DispatchGateClient constructor throws partway through the loop,
                    ' the list is left partly filled until a retry clears it again.
                    Me.m_Clients.Clear()
                    For Each DR As DispatcherDS.ClientsRow In DT
                        ' Items are added in the order the adapter returned the rows; an empty
                        ' table leaves an empty list.
                        Me.m_Clients.Add(New DispatchGateClient(DR))
                    Next
                    ' Leaving by Exit Do inside Using still disposes the adapter as control leaves
                    ' the block.
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                ' Worked trace: if HandledException answers True, True, then False, the query runs
                ' three times with miRetries passed as 1, 2 and 3. After the third failure, the
                ' list keeps whatever it held before this call, which is nothing when called from
                ' the constructor. The name comes from reflection, here "FillClients", so the
                ' handler can tell the loaders apart.
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Same retry, clear-after-fill and wrap steps as FillClients, but it calls the adapter's
    ''' FillByOrderByName query instead of plain Fill. The list keeps that query's row order.
    ''' </summary>
    Private Sub FillVehicles()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.VehiclesTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.VehiclesDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_Vehicles.Clear()
                    For Each DR As DispatcherDS.VehiclesRow In DT
                        Me.m_Vehicles.Add(New DispatchGateVehicle(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Job types come from TypesTableAdapter rather than an adapter named after job types; the
    ''' loading steps match FillVehicles.
    ''' </summary>
    Private Sub FillJobTypes()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.TypesTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.TypesDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_JobTypes.Clear()
                    For Each DR As DispatcherDS.TypesRow In DT
                        Me.m_JobTypes.Add(New DispatchGateJobType(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Uses FillByOrdered, a different query name from the ByName queries used for vehicles and
    ''' types; the list keeps whatever order that query returns.
    ''' </summary>
    Private Sub FillJobStatuses()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.JobStatusTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.JobStatusDataTable()
                    Adapter.FillByOrdered(DT)
                    Me.m_JobStatuses.Clear()
                    For Each DR As DispatcherDS.JobStatusRow In DT
                        Me.m_JobStatuses.Add(New DispatchGateJobStatus(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Builds email statuses from DispatchGateEnums.EmailStatus without touching the database, so
    ''' it has no retry loop. Any exception raised here propagates out of the constructor instead of
    ''' going to HandledException.
    ''' </summary>
    Private Sub FillEmailStatuses()
        Me.m_EmailStatuses.Clear()
        For Each KVP As KeyValuePair(Of Int32, String) In EnumHelper.ToListInt32(GetType(DispatchGateEnums.EmailStatus))
            ' Rows.Add takes values by position, so the table's first column gets the enum's Int32
            ' value and the second its String text, in the order the helper lists them.
            Me.m_EmailStatuses.Rows.Add(KVP.Key, KVP.Value)
        Next
    End Sub

    ''' <summary>
    ''' Loads cities through CityTableAdapter.FillByOrderByName. FillSuburbs runs next, but as a
    ''' separate query, and nothing here links suburbs to cities.
    ''' </summary>
    Private Sub FillCities()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.CityTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.CityDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_Cities.Clear()
                    For Each DR As DispatcherDS.CityRow In DT
                        Me.m_Cities.Add(New DispatchGateCity(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Same shape as FillCities; only the adapter, table, row and wrapper types differ.
    ''' </summary>
    Private Sub FillSuburbs()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.SuburbTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.SuburbDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_Suburbs.Clear()
                    For Each DR As DispatcherDS.SuburbRow In DT
                        Me.m_Suburbs.Add(New DispatchGateSuburb(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' First of nine numbered loaders, each calling its adapter's FillByOrderedBy query. All nine
    ''' wrap their rows in the shared DispatchGateList type, so DispatchGateList must accept each of
    ''' the nine row types.
    ''' </summary>
    Private Sub FillList1()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List1TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List1DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List1.Clear()
                    For Each DR As DispatcherDS.List1Row In DT
                        Me.m_List1.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Same steps as FillList1 with the List2 adapter and table. Reflection still reports this
    ''' method's own name to HandledException.
    ''' </summary>
    Private Sub FillList2()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List2TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List2DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List2.Clear()
                    For Each DR As DispatcherDS.List2Row In DT
                        Me.m_List2.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads List3 exactly as FillList1 loads List1, replacing the whole list on success.
    ''' </summary>
    Private Sub FillList3()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List3TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List3DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List3.Clear()
                    For Each DR As DispatcherDS.List3Row In DT
                        Me.m_List3.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads List4 with the same pattern. A failure here touches only m_List4; the other numbered
    ''' lists are unaffected.
    ''' </summary>
    Private Sub FillList4()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List4TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List4DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List4.Clear()
                    For Each DR As DispatcherDS.List4Row In DT
                        Me.m_List4.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Each loader declares its own miRetries, so failures in one list never count toward the retry
    ''' total of another.
    ''' </summary>
    Private Sub FillList5()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List5TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List5DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List5.Clear()
                    For Each DR As DispatcherDS.List5Row In DT
                        Me.m_List5.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads List6 with the same FillByOrderedBy query name used by every numbered adapter.
    ''' </summary>
    Private Sub FillList6()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List6TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List6DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List6.Clear()
                    For Each DR As DispatcherDS.List6Row In DT
                        Me.m_List6.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads List7. As with the other loaders, the list is cleared only after the query succeeds.
    ''' </summary>
    Private Sub FillList7()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List7TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List7DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List7.Clear()
                    For Each DR As DispatcherDS.List7Row In DT
                        Me.m_List7.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads List8 with the same retry loop; the list stays empty only if every attempt fails
    ''' before the clear.
    ''' </summary>
    Private Sub FillList8()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List8TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List8DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List8.Clear()
                    For Each DR As DispatcherDS.List8Row In DT
                        Me.m_List8.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Last numbered loader. The constructor calls FillZones after it, even though Zones is
    ''' declared before the numbered lists.
    ''' </summary>
    Private Sub FillList9()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.List9TableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.List9DataTable()
                    Adapter.FillByOrderedBy(DT)
                    Me.m_List9.Clear()
                    For Each DR As DispatcherDS.List9Row In DT
                        Me.m_List9.Add(New DispatchGateList(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads zones through ZonesTableAdapter.FillByOrderByName, using the same retry and wrap steps
    ''' as the other named lookups.
    ''' </summary>
    Private Sub FillZones()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.ZonesTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.ZonesDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_Zones.Clear()
                    For Each DR As DispatcherDS.ZonesRow In DT
                        Me.m_Zones.Add(New DispatchGateZone(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub


    ''' <summary>
    ''' Only the email status table is released here. The table adapters are already disposed by
    ''' their Using blocks, and the lists keep their items after this call.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Me.m_EmailStatuses.Dispose()
    End Sub

    ''' <summary>
    ''' Wraps each BroadcastGroups row in a DispatchGateBroadcastGroups. Because this loader is
    ''' Private, broadcast groups can only be loaded when the instance is constructed.
    ''' </summary>
    Private Sub FillBroadcastGroups()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.BroadcastGroupsTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.BroadcastGroupsDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_BroadcastGroups.Clear()
                    For Each DR As DispatcherDS.BroadcastGroupsRow In DT
                        Me.m_BroadcastGroups.Add(New DispatchGateBroadcastGroups(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads client ratings with FillByOrderByName; the steps are identical to the other named
    ''' lookups.
    ''' </summary>
    Private Sub FillClientRating()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.ClientRatingTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.ClientRatingDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_ClientRating.Clear()
                    For Each DR As DispatcherDS.ClientRatingRow In DT
                        Me.m_ClientRating.Add(New DispatchGateClientRating(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads client statuses. A failed attempt leaves the list as it was before the call, so at
    ''' construction it stays empty.
    ''' </summary>
    Private Sub FillClientStatus()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.ClientStatusTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.ClientStatusDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_ClientStatus.Clear()
                    For Each DR As DispatcherDS.ClientStatusRow In DT
                        Me.m_ClientStatus.Add(New DispatchGateClientStatus(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Loads credit ratings through CreditRatingTableAdapter, wrapping each row in a
    ''' DispatchGateCreditRating.
    ''' </summary>
    Private Sub FillCreditRating()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.CreditRatingTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.CreditRatingDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_CreditRating.Clear()
                    For Each DR As DispatcherDS.CreditRatingRow In DT
                        Me.m_CreditRating.Add(New DispatchGateCreditRating(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Last loader the constructor runs. The list is built from DispatchCentre rows through
    ''' FillByOrderByName.
    ''' </summary>
    Private Sub FillDispatchCentres()
        Dim miRetries As Integer
        Do
            Try
                Using Adapter As New DispatcherDSTableAdapters.DispatchCentreTableAdapter()
                    Adapter.Connection = DispatcherConn
                    Dim DT As New DispatcherDS.DispatchCentreDataTable()
                    Adapter.FillByOrderByName(DT)
                    Me.m_DispatchCentres.Clear()
                    For Each DR As DispatcherDS.DispatchCentreRow In DT
                        Me.m_DispatchCentres.Add(New DispatchGateDispatchCentre(DR))
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                miRetries += 1
                ' Passing this method's name lets HandledException tell dispatch centre failures
                ' apart from the other loaders'. A False answer ends the constructor with this
                ' list still empty.
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, miRetries) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

End Class
