''' <summary>
''' Shows a short message, with an optional header and font, centred over a parent control when one
''' is given, and closes it from a timer. Callers set the properties before the form loads, because
''' Load reads them once to fill the labels, lay out the table and start the timers. The close timer
''' either closes the form after delay milliseconds or, when wait_until_done is set, polls close_me
''' each interval so the caller decides when it goes. A second timer flashes the background yellow
''' and red for about the length of the delay.
''' </summary>
Public Class frmThree_second_message
    Private strMessage As String
    Private fntFont As Drawing.Font
    Private strHeader As String
    ''' <summary>
    ''' Milliseconds before auto-close; Load falls back to a 3000 ms timer interval when this is
    ''' zero or negative.
    ''' </summary>
    Private intDelay As Integer = 3000
    Private bolFlash_warning As Boolean = False
    Private strText_align As String = "None"
    Private bolClose_me As Boolean = False
    Private bolWait_until_done As Boolean = False
    Private strForm_align As String = ""
    ''' <summary>
    ''' Counts close-timer ticks so the form closes itself after 101 ticks, e.g. about 303 seconds
    ''' at a 3000 ms interval, even if close_me never arrives.
    ''' </summary>
    Private iHang_prevention_counter As Integer = 0

    Private ctrlParent_control As Control

    Public Property parent_control As Control
        Get
            Return ctrlParent_control
        End Get
        Set(value As Control)
            ctrlParent_control = value
        End Set
    End Property

    Public Property form_align As String
        Get
            Return strForm_align
        End Get
        Set(value As String)
            strForm_align = value
        End Set
    End Property

    Public Property wait_until_done As Boolean
        Get
            Return bolWait_until_done
        End Get
        Set(value As Boolean)
            bolWait_until_done = value
        End Set
    End Property

    ''' <summary>
    ''' Polled on each close-timer tick, and only acted on when wait_until_done is also set.
    ''' </summary>
    Public Property close_me As Boolean
        Get
            Return bolClose_me
        End Get
        Set(value As Boolean)
            bolClose_me = value
        End Set
    End Property
    Public Property text_align As String
        Get
            Return strText_align
        End Get
        Set(value As String)
            strText_align = value
        End Set
    End Property

    Public Property flash As Boolean
        Get
            Return bolFlash_warning ' and flash it
        End Get
        Set(value As Boolean)
            bolFlash_warning = value
        End Set
    End Property

    Public Property delay As Integer
        Get
            Return intDelay
        End Get
        Set(value As Integer)
            intDelay = value
        End Set
    End Property

    Public Property header As String
        Get
            Return strHeader
        End Get
        Set(value As String)
            strHeader = value
        End Set
    End Property

    Public Property message_font As Font
        Get
            Return fntFont
        End Get
        Set(value As Font)
            fntFont = value
        End Set
    End Property

    Public Property message As String
        Get
            Return strMessage
        End Get
        Set(value As String)
            strMessage = value
        End Set
    End Property

    Private Sub frmThree_second_message_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            lblMessage.Text = strMessage


            ' Matched case-insensitively; "middlecenter" is the only value recognised.
            Select Case LCase(text_align)

                Case "middlecenter"
                    lblMessage.TextAlign = ContentAlignment.MiddleCenter

                Case Else ' 'none' and anything else defaults to this
                    lblMessage.TextAlign = ContentAlignment.MiddleLeft

            End Select


            If Not (IsNothing(parent_control)) Then ' align to parent control
                'set to manual so I can use .location
                Me.StartPosition = FormStartPosition.Manual
                ' Centres the form on the parent, e.g. parent X 100 and width 400 with form width
                ' 200 gives X = 100 + 200 - 100 = 200. The parent's Location is used as is, which
                ' matches screen coordinates when the parent is a top-level form.
                Me.Location = New Point(CInt(parent_control.Location.X + (parent_control.Width / 2) - (Size.Width / 2)), CInt(parent_control.Location.Y + (parent_control.Height / 2) - (Size.Height / 2)))

            End If


            ' Add appends after any styles already on the panel, which is why the heights at
            ' indices 0 and 1 are also set directly below.
            tlpThree_second_message.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 0))
            tlpThree_second_message.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            ' With no header the first row collapses to 0% so the message label fills the panel.
            If strHeader = "" Then 'if no header, hide label
                tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 0))
                tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
                tlpThree_second_message.RowStyles(0).Height = 0
                tlpThree_second_message.RowStyles(1).Height = 100
                lblThree_second_message_header.Text = ""
                lblThree_second_message_header.SendToBack()
                lblMessage.BringToFront()

            Else
                tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 15))
                tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 85))
                tlpThree_second_message.RowStyles(0).Height = 15
                tlpThree_second_message.RowStyles(1).Height = 85
                lblMessage.Size = New Size(New Point(511, 158))
                lblThree_second_message_header.BringToFront()
                lblThree_second_message_header.Text = strHeader
            End If
            If Not (IsNothing(message_font)) Then
                lblMessage.Font = message_font
            End If
            Me.Focus()
            ' With delay 0 the interval is 3000, but the tick never closes on delay, so the form
            ' stays until the tick limit, or until close_me when wait_until_done is set.
            tmrCount_three_seconds.Interval = If(intDelay > 0, intDelay, 3000) ' set timer
            tmrCount_three_seconds.Enabled = True 'start timer

            If bolFlash_warning Then  'start flashing form
                tmrFlash_warning.Enabled = True
            End If

        Catch ex As Exception
            Form1.logg("Errors occurred in frmThree_second_message, message : " & ex.Message)
        End Try
        ' Forces a paint and processes pending messages so the message shows even when the caller
        ' keeps the UI thread busy afterwards.
        Me.Refresh()
        Application.DoEvents()
    End Sub

    Private Sub tmrCount_three_seconds_Tick(sender As Object, e As EventArgs) Handles tmrCount_three_seconds.Tick
        Try
            iHang_prevention_counter += 1
            If iHang_prevention_counter > 100 Then ' if it fires more than 100 times, log it and close
                Form1.logg("tmrCount_three_seconds_Tick has occurred more than 100 times(!), autoclosing the dialog. " & vbCrLf & "This REALLY should NOT occur.")
                Me.Close()
                Me.Dispose()
            End If
            ' In timed mode the first tick closes the form, so it stays open for exactly one
            ' interval.
            If delay > 0 And wait_until_done = False Then 'if no delay, stay open until told otherwise

                Me.Close()
                Me.Dispose()
            End If
            ' In waiting mode close_me is checked once per interval, so closing can lag the
            ' caller's request by up to one interval.
            If close_me And wait_until_done Then 'if waiting for something to finish, close it down
                Me.Close()
                Me.Dispose()
            End If
        Catch ex As Exception
            Form1.logg("Errors occurred in tmrCount_three_seconds_Tick, message : " & ex.Message)
        Finally
            Application.DoEvents()
        End Try
    End Sub

    Private Sub tmrFlash_warning_Tick(sender As Object, e As EventArgs) Handles tmrFlash_warning.Tick
        ' Each loop pass sleeps 50 ms in total, so the flash lasts about intDelay, e.g. 60 × 50 =
        ' 3000 ms; a delay of 0 gives no passes.
        Dim i As Integer = 0
        Try
            ' The whole flash runs inside one tick, switching colour intDelay/50 times, e.g. 3000
            ' / 50 = 60 cycles. DoEvents lets the close timer tick and dispose the form mid-loop,
            ' which the Disposing and IsDisposed checks watch for.
            While i < CInt(intDelay / 50) And Me.Disposing = False And Me.IsDisposed = False
                Me.BackColor = Drawing.Color.Yellow
                Application.DoEvents()
                Threading.Thread.Sleep(25)
                Me.BackColor = Drawing.Color.Red
                Application.DoEvents()
                Threading.Thread.Sleep(25)
                i += 1
            End While
        Catch ex As Exception
            Form1.logg("Errors occurred in tmrFlash_warning_Tick, message : " & ex.Message)
        End Try
        ' Disabled after one run so the next tick does not start the flash again; the background
        ' then returns to the default colour.
        tmrFlash_warning.Enabled = False
        Me.BackColor = System.Windows.Forms.Control.DefaultBackColor
    End Sub
End Class
