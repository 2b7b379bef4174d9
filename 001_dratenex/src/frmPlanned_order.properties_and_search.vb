' Holds the form's caption and selected machine, and runs the planned-order search. Setting
' Machine_id enables the date, time, part, quantity and work-order inputs and the three buttons
' for a non-empty value, shown after the heading text, and disables them otherwise. Search clears
' earlier results, then looks up the typed part number.
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraSplashScreen

Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event evtWO_created As evtWO_createdEventHandler
    Public Property header() As String
        Get
            Return strCaption
        End Get
        Set(ByVal Value As String)
            strCaption = Value
        End Set
    End Property
    Public Property Machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
            ' Nothing and "" both take this branch, so inputs stay locked until a non-empty id is
            ' assigned.
            If String.IsNullOrEmpty(Value) Then
                gpbPlanned_order_part_head.Text = tlFensavo.Tl(1300) + " - "
                dtpStart_date.Enabled = False
                teStart_time.Enabled = False
                dtpStop_date.Enabled = False
                teStop_time.Enabled = False
                txtPlanned_order_part_no.Enabled = False
                txtPlanned_order_part_quantity.Enabled = False
                txtPlanned_order_work_order_no.Enabled = False
                btnSearch_part.Enabled = False
                btnPlanned_order_search.Enabled = False
                btnPlanned_order_create_operation.Enabled = False
            Else
                gpbPlanned_order_part_head.Text = tlFensavo.Tl(1300) + " " + Value
                dtpStart_date.Enabled = True
                teStart_time.Enabled = True
                dtpStop_date.Enabled = True
                teStop_time.Enabled = True
                txtPlanned_order_part_no.Enabled = True
                txtPlanned_order_part_quantity.Enabled = True
                txtPlanned_order_work_order_no.Enabled = True
                btnSearch_part.Enabled = True
                btnPlanned_order_search.Enabled = True
                btnPlanned_order_create_operation.Enabled = True
            End If
        End Set
    End Property

    Private Sub btnPlanned_order_search_Click(sender As Object, e As EventArgs) Handles btnPlanned_order_search.Click
        ' Clearing runs before the part-number check, so a blank search still wipes earlier
        ' results.
        AlPlanned_order.Clear()
        empty_planned_order()
        ' Only an exact "" is rejected, so text of just spaces is passed on to
        ' get_part_description.
        If txtPlanned_order_part_no.Text <> "" Then
            Dim strPart_no As String
            strPart_no = txtPlanned_order_part_no.Text
            get_part_description(strPart_no)
        Else
            ' The dialog title joins two translated entries with a space.
            MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(607) + " " + tlFensavo.Tl(24))
        End If
    End Sub

End Class
