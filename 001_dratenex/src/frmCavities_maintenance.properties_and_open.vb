' Holds the work order, machine, user, calling application and card number that the cavity
' maintenance form carries, and opens the cavity reduction dialog for the entry of
' AlCavity_reduction at intChoose. The click handler copies that entry and these properties into a
' new dialog and shows it modally. When the dialog reports a new cavity, the handler writes the
' returned insert id and description back, sets status 1 and rebuilds the list. The properties
' must be set before the button is clicked, because the handler reads them.
Partial Public Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form

    Protected Overridable Sub OnRenderToolStripBorder(ByVal e As System.EventArgs)
        RaiseEvent RenderToolStripBorder(Me, e)
    End Sub

    Public Property prpwork_order_no() As String
        Get
            Return work_order_no
        End Get
        Set(ByVal Value As String)
            work_order_no = Value
        End Set
    End Property
    Public Property prpMachine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
        End Set
    End Property
    Public Property prpUser_id() As String
        Get
            Return strUser_id
        End Get
        Set(ByVal Value As String)
            strUser_id = Value
        End Set
    End Property
    Public Property prpApp_starting_me() As String
        Get
            Return strApp_starting_me
        End Get
        Set(ByVal Value As String)
            strApp_starting_me = Value
        End Set
    End Property
    Public Property prpCard_no() As String
        Get
            Return strCard_no
        End Get
        Set(ByVal Value As String)
            strCard_no = Value
        End Set
    End Property
    ''' <summary>
    ''' The dialog is always told that "eTouch" started it; the form's own prpApp_starting_me value
    ''' is not passed on.
    ''' </summary>
    Private Sub btnCavity_reduction_open_Click(sender As System.Object, e As System.EventArgs) Handles btnCavity_reduction_open.Click
        Dim Cavity As New frmCavity_reduction_open
        Cavity.machine_id = prpMachine_id


        Cavity.strTool_id = AlCavity_reduction(intChoose).Tool_id
        Cavity.intLocation = AlCavity_reduction(intChoose).Location
        Cavity.intP_order = Detail_order.P_order
        Cavity.card_no = prpCard_no
        Cavity.work_order_no = prpwork_order_no
        Dim Status As Integer = AlCavity_reduction(intChoose).Status
        Cavity.intStatus = AlCavity_reduction(intChoose).Status
        Cavity.strDescription = AlCavity_reduction(intChoose).Description
        Cavity.strApp_starting_me = "eTouch"
        ' An entry with status 2 passes its current insert id as the old one; any other status
        ' passes its stored Old_insert_id.
        If AlCavity_reduction(intChoose).Status = 2 Then
            Cavity.strOld_insert_id = AlCavity_reduction(intChoose).Insert_id
        Else
            Cavity.strOld_insert_id = AlCavity_reduction(intChoose).Old_insert_id
        End If
        Cavity.lblHead.Text = tlFensavo.Tl(388) & " " & tlFensavo.Tl(785) & ": " & AlCavity_reduction(intChoose).Location

        Cavity.ShowDialog()
        If Cavity.bolNew_cavity = True Then
            AlCavity_reduction(intChoose).Insert_id = Cavity.strInsert_id
            AlCavity_reduction(intChoose).Description = Cavity.strDescription
            AlCavity_reduction(intChoose).Status = 1
            Dim intCount As Integer
            ' The count is read before emptying, so the refill rebuilds the same number of
            ' entries.
            intCount = AlCavity_reduction.Count
            empty_cavity_reduction()
            fill_cavity_reduction(intCount)
            ' bolCavity ends False only when the old status was 2 and bolCavity was already False,
            ' and in that case BolWatch is also set; every other case leaves bolCavity True.
            If bolCavity = True Then
                bolCavity = True
            ElseIf Status = 2 And bolCavity = False Then
                bolCavity = False
                BolWatch = True
            ElseIf Status = 0 Then
                bolCavity = True
            Else
                bolCavity = True
            End If
            hide_menu_controls()
            btnCavity_reduction_cancel.Text = tlFensavo.Tl(795)

        End If
        ' The form is disposed only after its results have been read back.
        Cavity.Dispose()
    End Sub
End Class
