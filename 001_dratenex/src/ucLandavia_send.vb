''' <summary>
''' Collects scanned record numbers and shows them as a grid of unsent pallets. ScanOccurred queues
''' each scan tagged with the current add or remove mode, which btnSend toggles. A timer starts a
''' background worker that drains the queue and looks up new add-mode numbers through the web
''' service. When the worker completes, the results are merged into the kept dataset and queued
''' removals are applied. The grid and the scanned count are then refreshed.
''' </summary>
Public Class ucLandavia_send


    Private Class ScannedItem

        Public ScannerValue As String
        Public Add As Boolean

    End Class

    Public Event ReturnToMainScreen()
    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        RaiseEvent ReturnToMainScreen()
    End Sub

    ''' <summary>
    ''' Carries scans from ScanOccurred to the background worker, which drains it on each run.
    ''' </summary>
    Private scanQueue As New SingleQueue(Of ScannedItem)
    Private intScanCounter As Integer = 0

    ''' <summary>
    ''' Written by the worker with the latest lookup result and read once by the completion handler,
    ''' which then sets it to Nothing.
    ''' </summary>
    Private dsSf90_searched_pallets As DataSet

    ''' <summary>
    ''' Accumulated pallet list bound to the grid; it stays Nothing until the first non-empty lookup
    ''' result arrives.
    ''' </summary>
    Private dsSf90_pallets As DataSet

    Private tlTranslate As Translate_Tables = New Translate_Tables()

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        tlTranslate.load_translation()
    End Sub


    ''' <summary>
    ''' The current mode is stored on each item, so toggling btnSend later does not change scans
    ''' already queued.
    ''' </summary>
    Public Sub ScanOccurred(ByVal strValue As String)
        Me.lblScan.Text = strValue
        Dim SI As New ScannedItem
        SI.ScannerValue = strValue
        SI.Add = bolAdd
        Me.scanQueue.addValue(SI)
    End Sub

    ''' <summary>
    ''' Skipping the tick while the worker is busy stops runs from overlapping; pending scans simply
    ''' wait in the queue for the next tick.
    ''' </summary>
    Private Sub tmrLoad_pallet_Tick(sender As Object, e As EventArgs) Handles tmrLoad_pallet.Tick
        Try
            If Not Me.bgwLoad_pallet.IsBusy Then
                Me.bgwLoad_pallet.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucLandavia_send - tmrLoad_pallet_Tick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Record numbers scanned in remove mode; they wait here until a completion handler runs its
    ''' removal pass.
    ''' </summary>
    Private lstRecord_no_to_remove As New List(Of Integer)

    ''' <summary>
    ''' True queues scans as additions and False as removals.
    ''' </summary>
    Private bolAdd As Boolean = True
    Private Sub bgwLoad_pallet_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_pallet.DoWork
        Try
            If Me.scanQueue.Count > 0 Then
                Dim lstString As New List(Of Integer)
                Dim SI As ScannedItem
                SI = Me.scanQueue.Pop
                ' Drains every queued item in one run; the loop ends when Pop yields Nothing.
                While SI IsNot Nothing

                    Try
                        If SI.Add Then
                            ' Duplicates within one run are dropped, so scans "15", "15", "22" in
                            ' add mode give a list of 15 and 22 and two input rows.
                            If Not lstString.Contains(CInt(SI.ScannerValue)) Then
                                lstString.Add(CInt(SI.ScannerValue))
                            End If
                        Else
                            If Not Me.lstRecord_no_to_remove.Contains(CInt(SI.ScannerValue)) Then
                                Me.lstRecord_no_to_remove.Add(CInt(SI.ScannerValue))
                            End If
                        End If

                    Catch ex As Exception
                        ' A value that CInt cannot convert is logged and dropped, not requeued.
                        logg("Unable to add " & SI.ScannerValue & " to list.")
                    End Try

                    SI = Me.scanQueue.Pop
                End While
                If lstString.Count > 0 Then
                    Dim dsInput As New DataSet
                    dsInput.Tables.Add(New DataTable)
                    dsInput.Tables(0).Columns.Add("record_no", GetType(Integer))
                    For Each strNumb As Integer In lstString
                        Dim drNewRow As DataRow
                        drNewRow = dsInput.Tables(0).NewRow
                        drNewRow("record_no") = strNumb
                        dsInput.Tables(0).Rows.Add(drNewRow)
                    Next

                    Try
                        ' The input table holds a single integer record_no column, one row per
                        ' distinct added number.
                        dsSf90_searched_pallets = objws.fensavo_get_unsent_sf90_pallets(StrCompany_id, StrCompany_key, dsInput)
                    Catch
                        ' A failed call puts every number back on the queue as an addition, so the
                        ' next tick retries it; the rethrow skips the rest of the run and is
                        ' logged below.
                        For Each intRecord_no As Integer In lstString
                            Dim SIRetry As New ScannedItem
                            SIRetry.ScannerValue = CStr(intRecord_no)
                            SIRetry.Add = True
                            Me.scanQueue.addValue(SIRetry)
                        Next
                        Throw
                    End Try
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucLandavia_send - bgwLoad_pallet_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        Try
            bolAdd = Not bolAdd
        Catch ex As Exception
            logg("Exception in ucLandavia_send - tmrLoad_pallet_Tick, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_pallet_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_pallet.RunWorkerCompleted
        Try
            ' The searched dataset is merged once and then released; the record_no check keeps the
            ' merge from adding duplicates.
            If ds_is_valid(dsSf90_searched_pallets) OrElse dsSf90_pallets IsNot Nothing Then
                If dsSf90_pallets Is Nothing Then
                    ' Copy keeps the list independent of the searched dataset.
                    dsSf90_pallets = dsSf90_searched_pallets.Copy()
                ElseIf ds_is_valid(dsSf90_searched_pallets) Then
                    For Each drNewRow As DataRow In dsSf90_searched_pallets.Tables(0).Rows
                        Dim bolFound As Boolean = False
                        For Each drOldRow As DataRow In dsSf90_pallets.Tables(0).Rows
                            If drOldRow("record_no") = drNewRow("record_no") Then
                                bolFound = True
                            End If
                        Next
                        If Not bolFound Then
                            dsSf90_pallets.Tables(0).ImportRow(drNewRow)
                        End If
                    Next
                End If
                dsSf90_searched_pallets = Nothing

                ' Runs backwards so that RemoveAt does not shift rows whose indexes are still to
                ' be checked.
                For i As Integer = dsSf90_pallets.Tables(0).Rows.Count - 1 To 0 Step -1
                    If lstRecord_no_to_remove.Contains(CInt(dsSf90_pallets.Tables(0).Rows.Item(i).Item("record_no"))) Then
                        dsSf90_pallets.Tables(0).Rows.RemoveAt(i)
                    End If
                Next
                ' Cleared only inside this branch; while no dataset exists yet, removal numbers
                ' stay listed for a later completion.
                Me.lstRecord_no_to_remove.Clear()

                Me.gcSend.DataSource = dsSf90_pallets.Tables(0)

                ' Only part_no, record_no, print_date, work_order_no and machine_id stay visible,
                ' but every column gets a translated caption.
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In Me.gvSend.Columns
                    If gcColumn.FieldName <> "part_no" AndAlso gcColumn.FieldName <> "record_no" AndAlso gcColumn.FieldName <> "print_date" AndAlso gcColumn.FieldName <> "work_order_no" AndAlso gcColumn.FieldName <> "machine_id" Then
                        gcColumn.Visible = False
                    End If
                    gcColumn.Caption = tlTranslate.translate(gcColumn.FieldName)
                Next

                ' Counts rows after removals, so it matches what the grid shows.
                Me.lblScanned_amount.Text = CStr(dsSf90_pallets.Tables(0).Rows.Count)

            End If
        Catch ex As Exception
            logg("Exception in ucLandavia_send - bgwLoad_pallet_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
End Class
