''' <summary>
''' A form that shows the current values held by a Zumbach_frame object and refreshes them while it
''' is open. The constructor keeps the object passed in, Load centres the form and starts the timer,
''' and each tick copies ten of the object's fields into labels. Each label is filled inside its own
''' Try, so a read that throws shows "-" and the others still update.
''' </summary>
Public Class frmZumbach_analyzer

    ''' <summary>
    ''' Only read here, never written, so the labels show whatever the frame holds at the moment of
    ''' each tick.
    ''' </summary>
    Dim zumbach As Zumbach_frame

    Public Sub New(ByRef zumbach As Zumbach_frame)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.zumbach = zumbach

    End Sub
    Private Sub frmZumbach_analyzer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        modShared.CenterForm(Me, Me.Owner)

        ' The timer starts only once the form has loaded, so the labels keep their designer text
        ' until the first tick.
        Me.tmrRefresh_form.Enabled = True

    End Sub

    Private Sub tmrRefresh_form_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_form.Tick
        Try
            Try
                ' If zumbach is Nothing, every read throws and is caught, so each label shows "-"
                ' instead of the form failing.
                lblChanged.Text = Me.zumbach.bolZumbach_changed.ToString()
            Catch ex As Exception
                lblChanged.Text = "-"
            End Try

            Try
                lblMessage.Text = zumbach.strZumbach_message

            Catch ex As Exception
                lblMessage.Text = "-"
            End Try

            Try
                lblNew_value.Text = zumbach.dblNew_zumbach_value.ToString()
            Catch ex As Exception
                lblNew_value.Text = "-"
            End Try

            Try
                lblPort.Text = zumbach.intZumbach_port.ToString()
            Catch ex As Exception
                lblPort.Text = "-"
            End Try

            Try
                lblServer.Text = zumbach.strZumbach_server
            Catch ex As Exception
                lblServer.Text = "-"
            End Try

            Try
                lblStatus.Text = zumbach.strZumbach_status
            Catch ex As Exception
                lblStatus.Text = "-"
            End Try

            Try
                lblValue.Text = zumbach.dblZumbach_value.ToString()
            Catch ex As Exception
                lblValue.Text = "-"
            End Try

            Try
                lblOpc_item.Text = zumbach.strZumbach_opc_item
            Catch ex As Exception
                lblOpc_item.Text = "-"
            End Try


            Try
                ' Formatted as year-month-day with a 24-hour clock so the time of the last run is
                ' unambiguous.
                lblLast_run.Text = zumbach.dtZumbach_last_run.ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex As Exception
                lblLast_run.Text = "-"
            End Try

            Try
                lblInterval.Text = zumbach.intInterval.ToString()
            Catch ex As Exception
                lblInterval.Text = "-"
            End Try

        Catch ex As Exception
            ' Only exceptions that escape the inner handlers are logged here; failed label reads
            ' are not logged.
            logg("Exception in frmZumbach_analyzer - tmrRefresh_form_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
