''' <summary>
''' A user control for choosing a machine in a combo box and then ticking, in two list boxes, the
''' internal activity types and machines stored against it through web service calls. load_form must
''' run first: it sets the captions and fills the combo box. Selecting its first entry raises the
''' index-changed handler, which refills both lists and re-ticks the selection stored for that
''' machine. The update button clears that machine's stored selection, writes one record per ticked
''' item, resets a service-side buffer and logs an event. May_Perform is passed unchanged to every
''' get, clear and create selection call.
''' </summary>
Public Class ucInternal_activity_machine
    Public May_Perform As Boolean = False
    ''' <summary>
    ''' Set before load_form is called; it picks which of two translated texts the header label
    ''' shows.
    ''' </summary>
    Public header As Boolean
    ''' <summary>
    ''' Pairs a record number with display text. The list boxes show ToString, and Equals compares
    ''' record numbers, so a raw value from a DataSet row can be matched directly against list
    ''' items.
    ''' </summary>
    Private Class TextToValue
        Public Record_No As String
        Public Description As String

        'Any properties and methods go here. 
        Public Sub New(ByVal record_no As String, ByVal description As String)
            Me.Record_No = record_no
            Me.Description = description
        End Sub

        Public Overrides Function ToString() As String
            Return Me.Description
        End Function

        ''' <summary>
        ''' A TextToValue argument is compared by Record_No. Any other object fails the cast and is
        ''' compared by its ToString, so a row value of 12 matches an item whose Record_No is "12".
        ''' For Nothing, both attempts throw and the base reference comparison returns False.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Try
                Return DirectCast(obj, TextToValue).Record_No = Me.Record_No
            Catch ex As Exception
                Try
                    Return Me.Record_No = obj.ToString
                Catch ex2 As Exception
                    Return MyBase.Equals(obj)
                End Try
            End Try
        End Function
    End Class
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen, and then the lists keep their current contents.
    ''' </summary>
    Private Sub cbxMachine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMachine.SelectedIndexChanged
        If cbxMachine.SelectedIndex <> -1 Then
            ' Both lists are refilled before the stored ticks are applied, because refilling
            ' clears the items and would discard any ticks set earlier.
            load_machines()
            load_types()
            load_selected_machines()
            load_selected_types()
        End If
    End Sub

    Public Sub load_form()
        translate_form()
        load_cbx_machines()
        If header Then
            lblHeader.Text = tlFensavo.Tl(5829)
        Else
            lblHeader.Text = tlFensavo.Tl(5830)
        End If

    End Sub

    Private Sub translate_form()
        lblMachine.Text = tlFensavo.Tl(1)
        gcMachine.Text = tlFensavo.Tl(1)
        gcType.Text = tlFensavo.Tl(361)
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub
    Private Sub load_types()
        Try
            Dim ds As DataSet = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then

                lbxType.Items.Clear()

                ' The placeholder has Record_No "-1". It can be ticked like any other entry, and
                ' the update button then stores "-1".
                lbxType.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(4900) & ">"))
                For Each dr As DataRow In ds.Tables(0).Rows

                    ' Rows with a null id or description are skipped. Because And does not
                    ' short-circuit, both columns are read either way.
                    If Not IsDBNull(dr("record_no")) And Not IsDBNull(dr("description")) Then
                        lbxType.Items.Add(New TextToValue(CStr(dr("record_no")), CStr(dr("description"))))
                    End If
                Next
            End If

            ' Runs even when the DataSet is invalid. load_machines clears its selection only
            ' inside the valid branch.
            lbxType.UnSelectAll()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_type, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub
    Private Sub load_machines()
        Try
            Dim ds As DataSet = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                lbxMachine.Items.Clear()
                lbxMachine.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(570) & ">"))
                For Each dr As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(dr("object_no")) And Not IsDBNull(dr("object_description")) Then
                        ' The display text is "number: description", whereas the combo box uses
                        ' "number - description".
                        lbxMachine.Items.Add(New TextToValue(CStr(dr("object_no")), CStr(dr("object_no") & ": " & dr("object_description"))))
                    End If
                Next
                lbxMachine.UnSelectAll()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_machines, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub
    Private Sub load_selected_types()
        Try

            ' Needs a selected combo entry. Without one, CType yields Nothing and reading
            ' Record_No throws, which the Catch below logs.
            Dim machine_no As String = CType(cbxMachine.SelectedItem, TextToValue).Record_No
            lbxType.UnSelectAll()
            ' Each returned row carries a stored id in its "value" column under the "type_id" key.
            ' That id is compared with every list item through TextToValue.Equals, so the work
            ' grows as rows times items.
            Dim ds As DataSet = objwsAdmin.fensavo_get_internal_activity_selection_20_0_9(StrCompany_id, StrCompany_key, machine_no, "type_id", False, May_Perform)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    For i As Integer = 0 To lbxType.Items.Count - 1
                        If lbxType.Items(i).Equals(dr("value")) Then
                            lbxType.SetSelected(i, True)
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_selected_types, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try

    End Sub
    Private Sub load_selected_machines()
        Try

            Dim machine_no As String = CType(cbxMachine.SelectedItem, TextToValue).Record_No

            lbxMachine.UnSelectAll()
            ' Same lookup as load_selected_types, but it reads the "machine_id" key for the
            ' machine list.
            Dim ds As DataSet = objwsAdmin.fensavo_get_internal_activity_selection_20_0_9(StrCompany_id, StrCompany_key, machine_no, "machine_id", False, May_Perform)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    For i As Integer = 0 To lbxMachine.Items.Count - 1
                        If lbxMachine.Items(i).Equals(dr("value")) Then
                            lbxMachine.SetSelected(i, True)
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_selected_machines, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub
    Private Sub load_cbx_machines()
        Try
            ' The combo box is only appended to and never cleared here, so calling load_form a
            ' second time adds each machine again.
            Dim machine_list As DataSet = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            If ds_is_valid(machine_list) Then
                For Each dr As DataRow In machine_list.Tables(0).Rows
                    If IsDBNull(dr("object_no")) Or IsDBNull(dr("object_description")) Then
                        Continue For
                    End If
                    Dim object_no As String = CStr(dr("object_no"))
                    Dim object_description As String = CStr(dr("object_description"))
                    Me.cbxMachine.Properties.Items.Add(New TextToValue(object_no, object_no & " - " & object_description))
                Next
                If Me.cbxMachine.Properties.Items.Count > 0 Then
                    ' When this changes the index, SelectedIndexChanged fires and fills both list
                    ' boxes for the first machine.
                    Me.cbxMachine.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_machine - load_cbx_machines, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try

    End Sub

    ''' <summary>
    ''' Both stored selections are cleared before any new record is written. A create call that
    ''' throws is logged and skipped, so after a failure only part of the ticked items may be
    ''' stored. The semicolon lists add a separator after every position except the last. For
    ''' example, ticks 3 and 7 give "3;7".
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim itm As TextToValue = Nothing
        Try
            Dim type_ids As String = ""
            Dim machine_id As String = ""
            Dim machine_no As String = CType(cbxMachine.SelectedItem, TextToValue).Record_No

            objwsAdmin.fensavo_clear_internal_activity_selection_20_0_9(StrCompany_id, StrCompany_key, machine_no, "type_id", False, May_Perform)
            objwsAdmin.fensavo_clear_internal_activity_selection_20_0_9(StrCompany_id, StrCompany_key, machine_no, "machine_id", False, May_Perform)
            For i = 0 To lbxType.SelectedItems.Count - 1
                Try
                    ' Every item in these lists is a TextToValue, so this assignment from
                    ' SelectedItems succeeds.
                    itm = lbxType.SelectedItems(i)
                    If itm IsNot Nothing Then
                        objwsAdmin.fensavo_create_internal_activity_selection_20_0_9(StrCompany_id, StrCompany_key, machine_no, "type_id", itm.Record_No, False, May_Perform)
                        type_ids &= itm.Record_No
                    End If
                    If i < lbxType.SelectedItems.Count - 1 Then
                        type_ids &= ";"
                    End If

                Catch ex As Exception
                    logg("Exception in ucInternal_activity_machine - btnUpdate_Click type_id, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
                    Continue For
                End Try
            Next
            For i = 0 To lbxMachine.SelectedItems.Count - 1
                Try
                    itm = lbxMachine.SelectedItems(i)
                    If itm IsNot Nothing Then
                        objwsAdmin.fensavo_create_internal_activity_selection_20_0_9(StrCompany_id, StrCompany_key, machine_no, "machine_id", itm.Record_No, False, May_Perform)
                        machine_id &= itm.Record_No
                    End If
                    If i < lbxMachine.SelectedItems.Count - 1 Then
                        machine_id &= ";"
                    End If
                Catch ex As Exception
                    logg("Exception in ucInternal_activity_machine - btnUpdate_Click machine_id, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
                    Continue For
                End Try
            Next
            ' Called once, after all create calls have finished.
            objws.fensavo_reset_internal_activity_selection_buffer(StrCompany_id, StrCompany_key)
            ' itm is the last item read by the loops above, from the machine list when any is
            ' ticked. With nothing ticked in either list the event links no record (-1).
            Dim record_link As Integer = If(itm Is Nothing, -1, CInt(itm.Record_No))
            ' A False result from the service is only logged. The selection records written above
            ' remain in place.
            If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", record_link, machine_no, "InternalActivitySelectionChanged") Then
                logg("ucInternal_activity_machine, failed creating InternalActivitySelectionChanged event for record_no [" & record_link & "]", , "yyyy-MM-dd HH:mm:ss")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - btnOk_Click, message: " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

End Class
