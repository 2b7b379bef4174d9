' Lets the user pick a new priority for one machine and sends it to the web service. The caller
' sets the machine id and current priority before showing the form. Load builds an owner-drawn
' combo if needed, translates the captions and preselects the old priority. Each combo row draws
' the image and description found at the same index in shared arrays. Save sends the code at the
' selected index and, on "OK", sets the flag the caller reads after the form closes.
Imports System.Drawing.Text

Public Class frmMachine_priority

    ''' <summary>
    ''' Set by the caller before showing; sent to the service and appended to the group caption.
    ''' </summary>
    Public StrMachine_priority_machine_id As String

    ''' <summary>
    ''' Current priority description; Load selects it, so it must equal an entry of
    ''' strPriority_description to appear preselected.
    ''' </summary>
    Public StrOld_machine_priority As String
    Public StrNew_machine_priority As String
    ''' <summary>
    ''' True only after the service answers "OK"; Load and cancel reset it.
    ''' </summary>
    Public bolNew_machine_priority As Boolean = False

    Private Sub frmMachine_priority_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        'Libero memoria
        Me.cmbMachine_priority.Dispose()
        Me.cmbMachine_priority = Nothing

    End Sub

    Private Sub frmMachine_priority_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        bolNew_machine_priority = False

        ' Built here only when no combo exists; OwnerDrawVariable routes painting through the
        ' DrawItem handler.
        If IsNothing(cmbMachine_priority) Then

            cmbMachine_priority = New ComboBox
            cmbMachine_priority.Name = "cmbMachine_priority"
            cmbMachine_priority.Location = New Point(146, 30)
            cmbMachine_priority.DropDownStyle = ComboBoxStyle.DropDownList
            cmbMachine_priority.DrawMode = DrawMode.OwnerDrawVariable
            ' Binding to strPriority_description keeps each index aligned with imgPriority_company
            ' and strPriority_code, which drawing and saving rely on.
            cmbMachine_priority.DataSource = strPriority_description
            cmbMachine_priority.Size = New Size(230, 30)
            cmbMachine_priority.ItemHeight = 25
            Me.gpbMachine_priority.Controls.Add(Me.cmbMachine_priority)

        End If

        'Procedura traduzione form
        Call translate_form()

        'Ricerco l'elemento selezionato
        Me.cmbMachine_priority.SelectedItem = Me.StrOld_machine_priority

    End Sub

    Private Sub cmbMachines_priority_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbMachine_priority.DrawItem

        Dim fontSize As Single = 10
        Dim fontFamiliy As FontFamily = FontFamily.GenericSansSerif
        Dim listFont As Font

        e.DrawBackground()

        ' Index is -1 when there is no item to draw, so only background and focus are painted.
        If (e.Index <> -1) Then

            listFont = New Font(fontFamiliy, fontSize, FontStyle.Regular)

            e.Graphics.DrawImage(imgPriority_company(e.Index), e.Bounds.Left, e.Bounds.Top)
            ' Text begins after the image at the image height plus 20 px, so a 16 px image puts it
            ' 36 px from the left edge.
            e.Graphics.DrawString(strPriority_description(e.Index), listFont, Brushes.Black, e.Bounds.X + imgPriority_company(e.Index).Height + 20, e.Bounds.Y)
            listFont.Dispose()

        End If

        e.DrawFocusRectangle()

    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo.Tl by numeric key; the group caption needs the machine id
    ''' already set.
    ''' </summary>
    Private Sub translate_form()

        Me.Text = tlFensavo.Tl(750)

        Me.lblMachine_priority.Text = tlFensavo.Tl(1) & " " & tlFensavo.Tl(702)

        Me.gpbMachine_priority.Text = tlFensavo.Tl(269) & " " & tlFensavo.Tl(1) & " " & tlFensavo.Tl(702) & " " & Me.StrMachine_priority_machine_id
        Me.btnMachine_priority_cancel.Text = tlFensavo.Tl(484)
        Me.btnMachine_priority_save.Text = tlFensavo.Tl(707)
        Me.btnMachine_priority_show.Text = tlFensavo.Tl(516)

    End Sub

    Private Sub btnMachine_priority_cancel_Click(sender As Object, e As EventArgs) Handles btnMachine_priority_cancel.Click

        Me.bolNew_machine_priority = False
        Me.Close()

    End Sub

    Private Sub btnMachine_priority_save_Click(sender As Object, e As EventArgs) Handles btnMachine_priority_save.Click

        Try

            'Proxy
            If BolProxy = True Then
                ' With the proxy enabled, objws is rebuilt before the call.
                objws = webservicelocal_proxy()
            End If

            Dim StrResult_update_machine As String

            ' No selection shows a warning instead of calling the service.
            If (Me.cmbMachine_priority.SelectedIndex > -1) Then

                Me.StrNew_machine_priority = strPriority_code(Me.cmbMachine_priority.SelectedIndex)
                Dim StrSelected_priority_description As String = strPriority_description(Me.cmbMachine_priority.SelectedIndex)

                StrResult_update_machine = objws.fensavo_update_machine_priority_3_0_S(StrCompany_id, StrCompany_key, Me.StrMachine_priority_machine_id, Me.StrNew_machine_priority, frmClient.usClient.Username, frmClient.usClient.First_name, frmClient.usClient.Last_name, StrSelected_priority_description)

                ' Any other answer goes to error_number and the dialog stays open.
                If (StrResult_update_machine <> "OK") Then
                    ' CALL ERROR NUMBER
                    error_number(StrResult_update_machine)
                Else
                    Me.bolNew_machine_priority = True
                    Me.Close()
                End If

            Else

                MsgBox(tlFensavo.Tl(750), vbExclamation, tlFensavo.Tl(1) & " " & tlFensavo.Tl(702))

            End If

        Catch ex As Exception
            ' Exceptions are only logged; the flag keeps its value and the form stays open.
            logg("error btnMachine_priority_save_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the priority log modally and disposes it once closed.
    ''' </summary>
    Private Sub btnMachine_priority_show_Click(sender As Object, e As EventArgs) Handles btnMachine_priority_show.Click
        Dim frmMachine_priority_log As New frmMachine_priority_log
        frmMachine_priority_log.ShowDialog()
        frmMachine_priority_log.Dispose()
        frmMachine_priority_log = Nothing
    End Sub

End Class
