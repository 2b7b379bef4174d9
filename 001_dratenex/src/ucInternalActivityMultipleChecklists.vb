''' <summary>
''' Lets the user pick which checklists are linked to an internal activity, and in what order, using
''' two list boxes. Setting SelectedActivityRecordNo starts a background load. The load fetches
''' every checklist and, for an activity with a record number above 0, its saved links; the
''' completion handler then fills the unselected box alphabetically and the selected box by saved
''' sort order. The add, delete, up and down buttons only move items between and within the boxes.
''' UpdateSelected and SaveNew write the selected box back as one clear call followed by one create
''' call per checklist, using each item's box position as its sort order.
''' </summary>
Public Class ucInternalActivityMultipleChecklists

    ''' <summary>
    ''' One checklist as held in both list boxes, which display it through ToString; two items with
    ''' the same RecordNo compare equal whatever their other fields hold.
    ''' </summary>
    Private Class MultipleChecklistItem

        Public RecordNo As Integer
        Public Description As String
        ''' <summary>
        ''' -1 marks an item with no saved position; the load sets it from sort_order for linked
        ''' checklists, and GetSelectedChecklist overwrites it with the box index before saving.
        ''' </summary>
        Public SortOrder As Integer = -1
        ''' <summary>
        ''' True when the activity's saved links include this checklist; it decides which box the
        ''' completion handler puts the item in.
        ''' </summary>
        Public Added As Boolean = False

        Public Overrides Function ToString() As String
            Return Description
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then Return False
            If TypeOf obj Is MultipleChecklistItem Then
                Return CType(obj, MultipleChecklistItem).RecordNo = RecordNo
            Else
                ' A non-item argument falls back to reference equality, so it never equals an
                ' item.
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Activity whose links are loaded and which UpdateSelected saves to; 0 or less means no links
    ''' are read.
    ''' </summary>
    Private ActivityRecordNo As Integer
    ''' <summary>
    ''' Filled by the worker and read by the completion handler; the list boxes hold these same item
    ''' objects.
    ''' </summary>
    Private lstMultipleChecklists As List(Of MultipleChecklistItem) = New List(Of MultipleChecklistItem)
    Private bolReload_pending As Boolean = False
    ''' <summary>
    ''' True while the saved links of the activity are not read: the lists do not show them then,
    ''' and SaveSelection leaves the activity's links as they are.
    ''' </summary>
    Private bolLinks_unread As Boolean = False
    Public Property SelectedActivityRecordNo As Integer
        Get
            Return ActivityRecordNo
        End Get
        Set(value As Integer)
            ActivityRecordNo = value
            ' Setting the activity always triggers a reload; one requested while a load is still
            ' running is started again when that load completes.
            ReloadChecklists()
        End Set
    End Property

    Private Sub ReloadChecklists()
        ' RunWorkerAsync throws while the worker is busy, so a busy worker only records the
        ' request.
        If Not bgwLoadLists.IsBusy Then bgwLoadLists.RunWorkerAsync() Else bolReload_pending = True
    End Sub

    Private Sub bgwLoadLists_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadLists.DoWork
        Try
            ' Set before any service call, so an exception or a refused link read leaves it True.
            bolLinks_unread = True
            Dim dsChecklists = objwsAdmin.fensavo_get_checklist_3_0(StrCompany_id, StrCompany_key)
            lstMultipleChecklists.Clear()

            Dim dsChecklistSelected As DataSet = Nothing
            If ActivityRecordNo > 0 Then
                Dim sendActivityType As FensavoJsonSendData
                sendActivityType = New FensavoJsonSendData(FensavoJsonFunctions.Functions.internal_activities_multiple_checklists)
                sendActivityType.AddValue("feature", "get")
                sendActivityType.AddValue("activity_record_no", SelectedActivityRecordNo)

                Dim result As FensavoReturnData = sendActivityType.Execute()

                ' Links are only read when call_code is 0; otherwise no checklist is listed, so none
                ' is shown as unselected and the activity's update keeps its saved links.
                If result.call_code = 0 Then
                    dsChecklistSelected = result.GetLastAddedData
                Else
                    Exit Sub
                End If
            End If

            ' Each returned checklist starts unselected; the link rows below mark the linked ones.
            For Each rwChecklist As DataRow In dsChecklists.Tables(0).Rows
                Dim objChecklist As New MultipleChecklistItem
                objChecklist.RecordNo = CInt(rwChecklist("record_no"))
                ' A null description shows as placeholder text instead of failing the string
                ' conversion.
                objChecklist.Description = IIf(IsDBNull(rwChecklist("description")), "<No description>", rwChecklist("description"))

                lstMultipleChecklists.Add(objChecklist)
            Next

            If IsValid(dsChecklistSelected) Then
                ' Each link is matched to the full list by checklist record number; a link whose
                ' checklist is not in the full list marks nothing.
                For Each activeChecklist As DataRow In dsChecklistSelected.Tables(0).Rows
                    Dim recordno = CInt(activeChecklist("checklist_record_no"))
                    For Each checklist In lstMultipleChecklists
                        If checklist.RecordNo = recordno Then
                            checklist.Added = True
                            ' A link without a sort order gets 9999999 so it sorts after the
                            ' ordered ones; saved orders 2, null, 1 show as 1, 2, then the null
                            ' one.
                            checklist.SortOrder = IIf(IsDBNull(activeChecklist("sort_order")), 9999999, activeChecklist("sort_order"))
                        End If
                    Next
                Next
            End If
            bolLinks_unread = False

        Catch ex As Exception
            logg("Exception in ucInternalActivityMultipleChecklist . bgwLoadLists_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoadLists_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadLists.RunWorkerCompleted
        Try
            ' The activity changed during this load: its lists are loaded instead.
            If bolReload_pending Then
                bolReload_pending = False
                bgwLoadLists.RunWorkerAsync()
                Exit Sub
            End If
            lbxSelectedChecklists.Items.Clear()
            lbxUnselectedChecklists.Items.Clear()

            'Add (sort alphabetically) all unselected checklists to the unselected list
            For Each checklist In (From c In lstMultipleChecklists Where Not c.Added Order By c.Description)
                lbxUnselectedChecklists.Items.Add(checklist)
            Next

            ' Unlinked items keep their SortOrder of -1 and are shown only in the alphabetical box
            ' above.
            For Each checklist In (From c In lstMultipleChecklists Where c.Added Order By c.SortOrder)
                lbxSelectedChecklists.Items.Add(checklist)
            Next

        Catch ex As Exception
            logg("Exception in ucInternalActivityMultipleChecklists - bgwLoadLists_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If Not lbxUnselectedChecklists.SelectedItem Is Nothing Then
            ' Adding first keeps the item reachable through SelectedItem, which the removal then
            ' uses to find it; a moved item lands at the end of the selected box, so it gets the
            ' last sort order on save.
            lbxSelectedChecklists.Items.Add(lbxUnselectedChecklists.SelectedItem)
            lbxUnselectedChecklists.Items.Remove(lbxUnselectedChecklists.SelectedItem)
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If Not lbxSelectedChecklists.SelectedItem Is Nothing Then
            lbxUnselectedChecklists.Items.Add(lbxSelectedChecklists.SelectedItem)
            lbxSelectedChecklists.Items.Remove(lbxSelectedChecklists.SelectedItem)
        End If
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        ' Moves the neighbour above to below the selected item: with index 3 selected, item 2 is
        ' removed and reinserted at 3, so the selected item now sits at 2.
        If (lbxSelectedChecklists.SelectedIndex > 0) Then
            Dim index = lbxSelectedChecklists.SelectedIndex
            Dim value = lbxSelectedChecklists.Items.Item(index - 1)
            lbxSelectedChecklists.Items.RemoveAt(index - 1)
            lbxSelectedChecklists.Items.Insert(index, value)
        End If
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        ' Needs a selection that is not the last item; with index 1 of 4 selected, item 2 is
        ' removed and reinserted at 1, so the selected item moves to 2.
        If lbxSelectedChecklists.SelectedIndex > -1 AndAlso
            lbxSelectedChecklists.SelectedIndex < (lbxSelectedChecklists.Items.Count - 1) Then
            Dim index = lbxSelectedChecklists.SelectedIndex
            Dim value = lbxSelectedChecklists.Items.Item(index + 1)
            lbxSelectedChecklists.Items.RemoveAt(index + 1)
            lbxSelectedChecklists.Items.Insert(index, value)
        End If
    End Sub

    ''' <summary>
    ''' Sets each item's SortOrder to its box index, counting from 0, so the order the user arranged
    ''' is what is saved; the shared item objects keep these new values afterwards.
    ''' </summary>
    Private Function GetSelectedChecklist() As List(Of MultipleChecklistItem)
        Dim lstChecklist As New List(Of MultipleChecklistItem)
        For index As Integer = 0 To lbxSelectedChecklists.Items.Count - 1
            If TypeOf lbxSelectedChecklists.Items(index) Is MultipleChecklistItem Then
                lstChecklist.Add(CType(lbxSelectedChecklists.Items(index), MultipleChecklistItem))
                lstChecklist(lstChecklist.Count - 1).SortOrder = index
            End If
        Next
        Return lstChecklist.OrderBy(Function(t) t.SortOrder).ToList
    End Function

    ''' <summary>
    ''' Saves to the activity whose links were loaded.
    ''' </summary>
    Public Sub UpdateSelected()
        SaveSelection(ActivityRecordNo)
    End Sub

    ''' <summary>
    ''' Saves the selection under the given record number; when it differs from the loaded activity,
    ''' the save runs even while the links are unread.
    ''' </summary>
    Public Sub SaveNew(activityRecordno As Integer)
        SaveSelection(activityRecordno)
    End Sub

    Private Sub SaveSelection(recordNo As Integer)
        If bolLinks_unread AndAlso recordNo = ActivityRecordNo Then Exit Sub
        Dim lstSelected = GetSelectedChecklist()

        Dim multiChecklistData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.internal_activities_multiple_checklists)
        ' The saved links are cleared first so that checklists moved back to the unselected list
        ' are not kept. The current set is then created one call per checklist; a refused call
        ' ends the save (none is created over uncleared links) and the user is told.
        multiChecklistData.AddValue("feature", "clear")
        multiChecklistData.AddValue("activity_record_no", recordNo)
        Dim bolSaved As Boolean = multiChecklistData.Execute().call_code = 0

        For Each checklistItem In lstSelected
            ' After a failed call the remaining items are skipped, although the loop still runs to
            ' its end.
            If bolSaved Then bolSaved = SaveChecklistItem(recordNo, checklistItem)
        Next
        ' Shown for a refused clear or create; links already created before the failure stay
        ' saved.
        If Not bolSaved Then MsgBox(tlFensavo.Tl(3432) & " " & tlFensavo.Tl(898) & vbNewLine & tlFensavo.Tl(3437), MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
    End Sub

    ''' <summary>
    ''' Creates one link carrying the SortOrder set by GetSelectedChecklist, and returns True only
    ''' when call_code is 0.
    ''' </summary>
    Private Function SaveChecklistItem(recordNo As Integer, checklistItem As MultipleChecklistItem) As Boolean
        Dim multiChecklistData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.internal_activities_multiple_checklists)
        multiChecklistData.AddValue("feature", "create")
        multiChecklistData.AddValue("activity_record_no", recordNo)
        multiChecklistData.AddValue("checklist_record_no", checklistItem.RecordNo)
        multiChecklistData.AddValue("sort_order", checklistItem.SortOrder)
        Return multiChecklistData.Execute().call_code = 0
    End Function

End Class
