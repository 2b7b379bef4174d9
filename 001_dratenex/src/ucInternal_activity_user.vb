''' <summary>
''' Lets a chosen user's stored internal activity selection (activity types and machines) be viewed
''' and replaced through web service calls. load_form sets the captions and fills the user combo,
''' and choosing a user fills both list boxes with every available type and machine before marking
''' the ones stored for that user. TextToValue pairs each record number with its display text, and
''' its Equals lets a list item match a raw value read back from the service. The update button
''' deletes the user's stored type and machine rows, writes one row per selected item, and raises an
''' event. Every call passes the shared StrCompany_id and StrCompany_key.
''' </summary>
Public Class ucInternal_activity_user
    Public Sub load_form()
        translate_form()
        load_cbx_Users()
    End Sub
    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(3507)

        lblUser.Text = tlFensavo.Tl(14)
        gcMachine.Text = tlFensavo.Tl(1)
        gcType.Text = tlFensavo.Tl(361)
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub
    ''' <summary>
    ''' List and combo item that shows Description but carries Record_No as the value sent to and
    ''' matched against the service.
    ''' </summary>
    Private Class TextToValue
        Public Record_No As String
        Public Description As String

        Public Sub New(record_no As String, description As String)
            Me.Record_No = record_no
            Me.Description = description
        End Sub
        Public Overrides Function ToString() As String
            Return Description
        End Function
        ''' <summary>
        ''' Tries three comparisons in turn. Another TextToValue matches on Record_No. Any other
        ''' object whose cast fails matches on its text: a row value of integer 5 gives "5", which
        ''' equals Record_No "5". If obj is Nothing, both attempts throw, and the base reference
        ''' comparison returns False.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return CType(obj, TextToValue).Record_No = Record_No
            Catch ex As Exception
                Try
                    Return Record_No = obj.ToString()
                Catch ex2 As Exception
                    Return MyBase.Equals(obj)
                End Try
            End Try

        End Function
    End Class

    Private Sub load_types()
        Dim ds As DataSet

        Try
            ds = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                lbxType.Items.Clear()
                ' Leading entry with Record_No "-1". It is a normal item, so selecting it stores
                ' "-1" like any other value.
                lbxType.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(4900) & ">"))
                For Each row_ As DataRow In ds.Tables(0).Rows
                    ' Rows with a null number or a null description are skipped and never shown.
                    If Not IsDBNull(row_.Item("record_no")) And Not IsDBNull(row_.Item("description")) Then
                        lbxType.Items.Add(New TextToValue(CType(row_.Item("record_no"), String), CType(row_.Item("description"), String)))
                    End If
                Next

            End If
            lbxType.UnSelectAll()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_type, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_machines()
        'used to retrieve the list of machines
        Dim ds As DataSet

        Try
            ds = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                lbxMachine.Items.Clear()
                lbxMachine.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(570) & ">"))

                For Each row_ As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(row_.Item("object_no")) And Not IsDBNull(row_.Item("object_description")) Then
                        ' The item keeps object_no as its value but shows it with the description,
                        ' e.g. "12: Press".
                        lbxMachine.Items.Add(New TextToValue(CType(row_.Item("object_no"), String), CType(row_.Item("object_no") & ": " & row_.Item("object_description"), String)))
                    End If
                Next
                lbxMachine.UnSelectAll()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_machines, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_selected_types()
        Dim ds As DataSet
        Dim username As String

        Try
            ' With no user selected, SelectedItem is Nothing, so reading Record_No throws. The
            ' exception is logged and no selection is marked.
            username = CType(cbxUser.SelectedItem, TextToValue).Record_No


            ' Clears the previous user's marks first, so only this user's stored values end up
            ' selected.
            lbxType.UnSelectAll()

            ' The stored selection is read per user and per kind, and the kind key ("type_id"
            ' here, "machine_id" below) must match the one used when saving in btnUpdate_Click.
            ds = objwsAdmin.fensavo_get_internal_activity_selection_16_1_9(StrCompany_id, StrCompany_key, username, "type_id", True)

            If ds_is_valid(ds) Then
                For Each row_ As DataRow In ds.Tables(0).Rows
                    ' Each stored row is compared with every list item through TextToValue.Equals,
                    ' so the raw "value" column matches on Record_No text. A stored value absent
                    ' from the list marks nothing.
                    For i As Integer = 0 To lbxType.Items.Count - 1
                        If lbxType.Items(i).Equals(row_.Item("value")) Then
                            lbxType.SetSelected(i, True)
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_selected_types, message: " & ex.Message)
        End Try

    End Sub
    Private Sub load_selected_machines()
        Dim ds As DataSet
        Dim username As String

        Try
            username = CType(cbxUser.SelectedItem, TextToValue).Record_No


            lbxMachine.UnSelectAll()

            ds = objwsAdmin.fensavo_get_internal_activity_selection_16_1_9(StrCompany_id, StrCompany_key, username, "machine_id", True)

            If ds_is_valid(ds) Then
                For Each row_ As DataRow In ds.Tables(0).Rows
                    For i As Integer = 0 To lbxMachine.Items.Count - 1
                        If lbxMachine.Items(i).Equals(row_.Item("value")) Then
                            lbxMachine.SetSelected(i, True)
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_selected_machines, message: " & ex.Message)
        End Try

    End Sub
    Private Sub load_cbx_Users()

        Dim ds As DataSet
        Dim value_, text_ As String

        Try
            ds = objwsAdmin.fensavo_get_users_3_0_N(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each row_ As DataRow In ds.Tables(0).Rows

                    value_ = CType(row_.Item("username"), String)
                    ' Null name parts become empty strings. Username "u1" with a null first name
                    ' and last name "X" gives "u1:   X".
                    text_ = value_ & ":  " & IIf(Not IsDBNull(row_.Item("first_name")), row_.Item("first_name"), "").ToString.Trim & " " & IIf(Not IsDBNull(row_.Item("last_name")), row_.Item("last_name"), "").ToString.Trim
                    cbxUser.Properties.Items.Add(New TextToValue(value_, text_))
                Next
                ' Selecting the first user raises cbxUser_SelectedIndexChanged_1, which fills both
                ' lists for that user.
                If cbxUser.Properties.Items.Count > 0 Then
                    cbxUser.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_user - load_cbx_Users, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim strSelTypes As String
        Dim strSelMachines As String
        Dim username As String
        Dim item As TextToValue

        Try
            strSelTypes = ""
            strSelMachines = ""
            username = CType(cbxUser.SelectedItem, TextToValue).Record_No

            objws.fensavo_reset_internal_activity_selection_buffer(StrCompany_id, StrCompany_key)

            ' Both stored sets are deleted before rewriting, so the saved state ends up exactly
            ' equal to the current selection and deselected items disappear.
            objwsAdmin.fensavo_clear_internal_activity_selection_16_1_9(StrCompany_id, StrCompany_key, username, "type_id", True)
            objwsAdmin.fensavo_clear_internal_activity_selection_16_1_9(StrCompany_id, StrCompany_key, username, "machine_id", True)

            For i = 0 To lbxType.SelectedItems.Count - 1
                ' Each item has its own Try, so a failed create is logged and the remaining items
                ' are still saved.
                Try
                    item = CType(lbxType.SelectedItems(i), TextToValue)
                    If Not item Is Nothing Then
                        objwsAdmin.fensavo_create_internal_activity_selection_16_1_9(StrCompany_id, StrCompany_key, username, "type_id", item.Record_No, True)
                        strSelTypes = strSelTypes & item.Record_No
                    End If
                    ' A separator follows every item except the last, so Record_No values 3, 7 and
                    ' 9 build "3;7;9".
                    If i < lbxType.SelectedItems.Count - 1 Then
                        strSelTypes = strSelTypes & ";"
                    End If
                Catch ex As Exception
                    logg("Exception in ucInternal_activity_user - btnUpdate_Click type_id, message: " & ex.Message)
                End Try
            Next

            For i = 0 To lbxMachine.SelectedItems.Count - 1
                Try
                    item = CType(lbxMachine.SelectedItems(i), TextToValue)
                    If Not item Is Nothing Then
                        objwsAdmin.fensavo_create_internal_activity_selection_16_1_9(StrCompany_id, StrCompany_key, username, "machine_id", item.Record_No, True)
                        strSelMachines = strSelMachines & item.Record_No
                    End If
                    If i < lbxMachine.SelectedItems.Count - 1 Then
                        strSelMachines = strSelMachines & ";"
                    End If
                Catch ex As Exception
                    logg("Exception in ucInternal_activity_user - btnUpdate_Click machine_id, message: " & ex.Message)
                End Try
            Next

            objws.fensavo_reset_internal_activity_selection_buffer(StrCompany_id, StrCompany_key)

            ' item holds whatever the loops assigned last: the last selected machine if any
            ' machine was selected, otherwise the last selected type. CInt turns its Record_No
            ' into the event's number, e.g. "-1" becomes -1.
            If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", CInt(item.Record_No), "", "InternalActivitySelectionChanged") Then
                logg("ucInternal_activity_user, failed creating InternalActivitySelectionChanged event for record_no [" & item.Record_No.ToString & "]")
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Lists are loaded before the selections because marking needs the items to be present, and
    ''' each load clears its list first.
    ''' </summary>
    Private Sub cbxUser_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cbxUser.SelectedIndexChanged
        ' SelectedIndex is -1 when no user is chosen, and then nothing is reloaded.
        If cbxUser.SelectedIndex <> -1 Then
            load_machines()
            load_types()
            load_selected_machines()
            load_selected_types()
        End If
    End Sub
End Class
