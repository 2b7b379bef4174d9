' Shows traceability work orders from a web service in a grid. On load it applies the user's skin,
' translates the captions, chooses all-machine or single-machine mode from bolMachine, and runs
' the first query. The part number and work order buttons switch the mode and filter, then query
' again. The caller must set bolMachine, StrCard_no and StrTraceability_machine_id before the form
' loads, because the first query reads them.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

Public Class frmTraceability
    Public bolMachine As Boolean
    Public StrCard_no As String
    Public StrTraceability_machine_id As String
    ''' <summary>
    ''' Query mode sent to the service, from 1 to 4 as listed in Load; every query sends whichever
    ''' mode was set last.
    ''' </summary>
    Dim intChoice As Integer
    ''' <summary>
    ''' Only one of these two filters is filled at a time, because both search handlers empty both
    ''' filters first.
    ''' </summary>
    Dim strPart_no As String = ""
    Dim strWork_order_no As String = ""
    'bolMachine
    ' = true, then there is a constraint to machine
    ' = false, then possibility to search for all machines
    'StrTraceability_machine_id
    ' used if bolMachine = true


    Private Sub frmTraceablity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (Not String.IsNullOrEmpty(usFensavo.skin)) Then
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        End If

        'intChoice = 1 all machines
        'intChoice = 2 constraint to machine
        'intChoice = 3 work_order_no
        'intChoice = 4 part_no

        translate_form()

        ' The mode must be set before load_work_order, since the query sends it.
        If bolMachine Then
            intChoice = 2
        Else
            intChoice = 1
        End If
        load_work_order()


        txtSearch_part_no.Text = ""
        txtSearch_work_order_no.Text = ""
    End Sub

    Private Sub load_work_order()
        Try
            ' Emptied first, so a failed search shows none of the previous search's rows.
            dgvWork_order.DataSource = Nothing
            ' When the proxy flag is set, the service object is rebuilt before every query.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' CInt throws when StrCard_no is empty or not numeric; the Catch only logs it.
            Dim ds As DataSet = objws.fensavo_get_traceability_work_order_2_6_B(StrCompany_id, StrCompany_key, intChoice, StrTraceability_machine_id, CInt(StrCard_no), strPart_no, strWork_order_no)

            If ds IsNot Nothing Then
                dgvWork_order.DataSource = ds.Tables(0)
                ' Headers are looked up by column name in the returned table, so a renamed column
                ' throws and the Catch below logs it.
                dgvWork_order.Columns("start_time").HeaderText = tlFensavo.Tl(51)
                dgvWork_order.Columns("end_time").HeaderText = tlFensavo.Tl(53)
                dgvWork_order.Columns("work_order_no").HeaderText = tlFensavo.Tl(309)
                dgvWork_order.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
                dgvWork_order.Columns("part_no").HeaderText = tlFensavo.Tl(393)
                dgvWork_order.Columns("part_description").HeaderText = tlFensavo.Tl(394)
                dgvWork_order.Columns("batch_no").HeaderText = tlFensavo.Tl(944)


            End If

        Catch ex As Exception
            ' Errors are only logged, so the user sees an empty grid.
            logg("error load_work_order(), " & ex.Message)
        End Try
    End Sub
    Private Sub translate_form()
        Try
            Text = tlFensavo.Tl(886) '"Traceability"
            lblWork_order_head.Text = tlFensavo.Tl(309) '"Workorder"
            btnCancel.Text = tlFensavo.Tl(484) '"Cancel"

            gpbSearch_part_no.Text = tlFensavo.Tl(393) '"Part no"
            btnSearch_part_no.Text = tlFensavo.Tl(516) '"Show"
            gpbSearch_work_order_no.Text = tlFensavo.Tl(67) '"Work order"
            btnSearch_work_order_no.Text = tlFensavo.Tl(516) '"Show"
        Catch ex As Exception
            logg("error translate_form(), " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_part_no_Click(sender As Object, e As EventArgs) Handles btnSearch_part_no.Click
        ' The other search box is cleared so the screen matches the single filter being sent.
        txtSearch_work_order_no.Text = ""

        intChoice = 4
        strWork_order_no = ""
        strPart_no = ""
        strPart_no = txtSearch_part_no.Text
        ' With empty text no query runs and the grid keeps its rows, although the mode and filters
        ' have already changed.
        If strPart_no <> "" Then
            load_work_order()
        End If
    End Sub

    Private Sub btnSearch_work_order_no_Click(sender As Object, e As EventArgs) Handles btnSearch_work_order_no.Click
        txtSearch_part_no.Text = ""

        ' For example, searching "W100" sends mode 3, work order "W100" and an empty part number.
        intChoice = 3
        strWork_order_no = ""
        strPart_no = ""
        strWork_order_no = txtSearch_work_order_no.Text
        If strWork_order_no <> "" Then
            load_work_order()
        End If
    End Sub

End Class
