''' <summary>
''' Puts an object on the dashboard. Opened to add (bolCreate False), it lists the stored dashboard
''' objects of the chosen type and hands the chosen one on; opened to create (bolCreate True), it
''' stores a new object of the chosen type with the given name and description, owned by the user,
''' and hands that one on for editing. Either way add_graph_to_dashboard carries the object's row
''' with new_object True, so the dashboard links it to its current layer.
''' </summary>
Public Class frmDashboard_object_adder
    Public Class DashboardType
        Public type As String
        Public translation As String

        Public Sub New(type As String, translation As String)
            Me.type = type
            Me.translation = translation
        End Sub

        Public Overrides Function ToString() As String
            Return translation
        End Function
    End Class

    ''' <summary>
    ''' The object types the dashboard viewers show, keyed by type, with the translated name.
    ''' </summary>
    Public Shared lstDashboardTypes As New Dictionary(Of String, DashboardType)

    Public Shared Sub initialize_dashboard_types()
        Dim ttTranslate As New Translate_Tables()
        ttTranslate.load_translation()
        lstDashboardTypes.Clear()
        For Each strType As String In {"graph", "grid", "grid_multiline", "gauge", "opc_gauge", "counter", "opc_counter", "moving_text",
                                       "split_text", "excel", "multiobject", "image", "image_from_sql", "machine_status_image", "own_value",
                                       "website", "pdf_viewer", "overview", "quick_report", "live_data"}
            lstDashboardTypes.Add(strType, New DashboardType(strType, ttTranslate.translate(strType)))
        Next
    End Sub

    Public Event add_graph_to_dashboard(row As DataRow, editable As Boolean, owner As String, new_object As Boolean)

    Private bolCreate As Boolean
    Private strUsername As String
    Private dtObjects As DataTable

    Public Sub New(bolCreate As Boolean, strUsername As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.bolCreate = bolCreate
        Me.strUsername = strUsername
        initialize_dashboard_types()
        For Each dtype As DashboardType In lstDashboardTypes.Values
            cbxType.Items.Add(dtype)
        Next
        lblName.Visible = bolCreate
        txtName.Visible = bolCreate
        lblDescription.Visible = bolCreate
        txtDescription.Visible = bolCreate
        dgvObjects.Visible = Not bolCreate
        If bolCreate Then
            pnlTop.Dock = DockStyle.Fill
        Else
            load_objects()
        End If
        If cbxType.Items.Count > 0 Then cbxType.SelectedIndex = 0
    End Sub

    Private Sub load_objects()
        Try
            Dim ds As DataSet = objws.fensavo_get_dashboard_objects_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then dtObjects = ds.Tables(0)
        Catch ex As Exception
            logg("Exception in frmDashboard_object_adder - load_objects, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxType.SelectedIndexChanged
        If bolCreate OrElse dtObjects Is Nothing OrElse cbxType.SelectedItem Is Nothing Then Exit Sub
        Try
            Dim dvObjects As New DataView(dtObjects)
            dvObjects.RowFilter = "object_type = '" & CType(cbxType.SelectedItem, DashboardType).type.Replace("'", "''") & "'"
            dgvObjects.DataSource = dvObjects
        Catch ex As Exception
            logg("Exception in frmDashboard_object_adder - cbxType_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If cbxType.SelectedItem Is Nothing Then Exit Sub
            Dim strType As String = CType(cbxType.SelectedItem, DashboardType).type
            If bolCreate Then
                If txtName.Text.Trim = "" Then Exit Sub
                If Not objws.fensavo_update_dashboard_objects_20_0_24(StrCompany_id, StrCompany_key, strUsername, -1, txtName.Text.Trim, txtDescription.Text,
                                                                      strType, -1, -1, "", "", "", -1, False, "", Nothing, "", False,
                                                                      "", "", -1, -1, "", "", False, "") Then
                    MsgBox(tlFensavo.Tl(319), MsgBoxStyle.Exclamation, Me.Text)
                    Exit Sub
                End If
                ' The new object is the newest one of this user with this name and type.
                load_objects()
                If dtObjects Is Nothing Then Exit Sub
                Dim drNew As DataRow = Nothing
                For Each dr As DataRow In dtObjects.Rows
                    If CStr(dr("object_type")) = strType AndAlso CStr(dr("name")) = txtName.Text.Trim AndAlso
                        (Not dtObjects.Columns.Contains("username") OrElse IIf(IsDBNull(dr("username")), "", dr("username")) = strUsername) Then
                        If drNew Is Nothing OrElse CInt(dr("record_no")) > CInt(drNew("record_no")) Then drNew = dr
                    End If
                Next
                If drNew IsNot Nothing Then RaiseEvent add_graph_to_dashboard(drNew, True, strUsername, True)
            Else
                If dgvObjects.SelectedRows.Count = 0 Then Exit Sub
                Dim drSelected As DataRow = CType(dgvObjects.SelectedRows(0).DataBoundItem, DataRowView).Row
                Dim strOwner As String = ""
                If dtObjects.Columns.Contains("username") AndAlso Not IsDBNull(drSelected("username")) Then strOwner = drSelected("username")
                RaiseEvent add_graph_to_dashboard(drSelected, False, strOwner, True)
            End If
            Close()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_adder - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
