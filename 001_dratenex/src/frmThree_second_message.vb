''' <summary>
''' Shows a short-lived message dialog that closes itself on a timer. The caller sets the properties
''' before the form loads, because the Load handler reads them only once. It uses them to fill and
''' align the label, size the header row, position the window and start the close timer with the
''' chosen delay. Each tick of the close timer either closes and disposes the form, or keeps waiting
''' until the caller sets close_me when wait_until_done is on. An optional second timer flashes the
''' background during the delay.
''' </summary>
Public Class frmThree_second_message
    Private strMessage As String
    Private fntFont As Font
    Private strHeader As String
    ''' <summary>
    ''' This is the close timer interval in milliseconds, and it also sets the number of flash
    ''' cycles. A value below 1 makes the Interval assignment in Load throw. The error is logged,
    ''' and the timer stays off.
    ''' </summary>
    Private intDelay As Integer = 3000
    Private bolFlash_warning As Boolean = False
    ''' <summary>
    ''' Only "middlecenter", in any letter case, centres the text. Any other value left-aligns it.
    ''' </summary>
    Private strText_align As String = "None"
    Private bolClose_me As Boolean = False
    ''' <summary>
    ''' When this is True, ticks ignore the delay and close the form only once close_me is True.
    ''' </summary>
    Private bolWait_until_done As Boolean = False
    Private strForm_align As String = ""
    ''' <summary>
    ''' The only recognised values are "centerscreen" and "default". Any other non-empty value sets
    ''' manual placement. An empty value lets parent_control decide the position.
    ''' </summary>
    Private strWindow_location As String = ""
    ''' <summary>
    ''' This counts close-timer ticks. After more than 100 ticks the form closes anyway. With the
    ''' default 3000 ms, that happens about 303 seconds after loading.
    ''' </summary>
    Private iHang_prevention_counter As Integer = 0

    Private ctrlParent_control As Control

    Public Property window_location As String
        Get
            Return strWindow_location
        End Get
        Set(value As String)
            strWindow_location = value
        End Set
    End Property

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
            Return bolFlash_warning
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

    ''' <summary>
    ''' Both timers are stopped first so that no tick runs against a closed form. Any failure is
    ''' logged, not raised.
    ''' </summary>
    Public Sub close_prematurley()
        Try
            Me.tmrCount_three_seconds.Stop()
            Me.tmrFlash_warning.Stop()
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            logg("exception in frmThree_second_message - close_prematurley, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmThree_second_message_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.lblMessage.Text = strMessage
            Select Case LCase(text_align)
                Case "middlecenter"
                    lblMessage.TextAlign = ContentAlignment.MiddleCenter
                Case Else
                    lblMessage.TextAlign = ContentAlignment.MiddleLeft
            End Select
            ' Unlike text_align, these values are compared case-sensitively.
            If strWindow_location <> "" Then
                Select Case strWindow_location
                    Case "centerscreen"
                        ' Integer division is used here. For example, a working area 1040 high and
                        ' a form 200 high give Top = 520 - 100 = 420.
                        Me.Top = My.Computer.Screen.WorkingArea.Height \ 2 - Me.Height \ 2
                        Me.Left = My.Computer.Screen.WorkingArea.Width \ 2 - Me.Width \ 2
                    Case "default"
                        Me.StartPosition = FormStartPosition.WindowsDefaultLocation
                    Case Else
                        Me.StartPosition = FormStartPosition.Manual
                End Select
            End If
            ' This centres the form on the parent's Location. For a parent at (100,100) that is
            ' 800x600, a 500x200 form lands at (250,300).
            If Not IsNothing(parent_control) AndAlso strWindow_location = "" Then
                Me.Location = New Point(parent_control.Location.X + parent_control.Width / 2 - Me.Size.Width / 2, parent_control.Location.Y + parent_control.Height / 2 - Me.Size.Height / 2)
            End If
            ' Styles are appended to the collection, so the first column gets 0% and the second
            ' gets 100% only when no columns were defined earlier.
            Me.tlpThree_second_message.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 0.0F))
            Me.tlpThree_second_message.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
            ' An unset header (Nothing) also equals "" in VB, so it collapses the header row to 0%
            ' as well.
            If strHeader = "" Then
                Me.tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 0.0F))
                Me.tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
                ' Setting Item(0) and Item(1) directly applies these heights to the first two
                ' rows, even if styles already existed before the Add calls.
                Me.tlpThree_second_message.RowStyles.Item(0).Height = 0
                Me.tlpThree_second_message.RowStyles.Item(1).Height = 100
                Me.lblThree_second_message_header.Text = ""
                Me.lblThree_second_message_header.SendToBack()
                Me.lblMessage.BringToFront()
            Else
                Me.tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 15.0F))
                Me.tlpThree_second_message.RowStyles.Add(New RowStyle(SizeType.Percent, 85.0F))
                Me.tlpThree_second_message.RowStyles.Item(0).Height = 15
                Me.tlpThree_second_message.RowStyles.Item(1).Height = 85

                ' The label gets a fixed size only when a header takes up the top row.
                Me.lblMessage.Size = New Drawing.Size(New Drawing.Point(511, 158))
                Me.lblThree_second_message_header.BringToFront()
                Me.lblThree_second_message_header.Text = strHeader
            End If
            If Not IsNothing(message_font) Then
                Me.lblMessage.Font = message_font
            End If
            Me.Focus()
            ' The countdown starts here at load, so the first tick comes one full delay after the
            ' form loads.
            Me.tmrCount_three_seconds.Interval = intDelay
            Me.tmrCount_three_seconds.Enabled = True
            If bolFlash_warning = True Then
                Me.tmrFlash_warning.Enabled = True
            End If
        Catch ex As Exception
            logg("Errors occurred in frmThree_second_message, message : " & ex.Message)
        End Try
        ' Refresh and DoEvents paint the dialog at once, even if the caller goes on with blocking
        ' work.
        Me.Refresh()
        Application.DoEvents()
    End Sub

    Private Sub tmrCount_three_seconds_Tick(sender As Object, e As EventArgs) Handles tmrCount_three_seconds.Tick
        Try
            iHang_prevention_counter += 1
            If iHang_prevention_counter > 100 Then
                logg("tmrCount_three_seconds_Tick has occurred more than 100 times(!), autoclosing the dialog. " & vbCrLf & _
                     "This REALLY should NOT occur.")
                Me.Close()
                Me.Dispose()
            End If

            ' Without waiting, the first tick closes the form, which is one delay after load.
            If delay > 0 And bolWait_until_done = False Then
                Me.Close()
                Me.Dispose()
            End If
            ' In waiting mode, each tick checks close_me. The form closes up to one delay after
            ' the flag is set.
            If bolClose_me = True And bolWait_until_done = True Then
                Me.Close()
                Me.Dispose()
            End If

        Catch ex As Exception
            logg("Errors occurred in tmrCount_three_seconds_Tick, message : " & ex.Message)
        Finally
            ' Pending messages are processed after every tick, whether or not the form closed.
            Application.DoEvents()
        End Try
    End Sub

    Private Sub tmrFlash_warning_Tick(sender As Object, e As EventArgs) Handles tmrFlash_warning.Tick
        ' This counts yellow/red cycles. The loop condition compares it against intDelay / 50.
        Dim i_counter As Integer = 0
        Try
            ' Runs intDelay / 50 yellow/red cycles inside a single tick, e.g. the default 3000 ms
            ' gives 60 cycles. DoEvents lets the close timer fire meanwhile, and the loop ends
            ' early once the form is disposing or disposed.
            Do Until i_counter >= CInt(intDelay / 50) Or Me.Disposing Or Me.IsDisposed
                Me.BackColor = Color.Yellow
                Application.DoEvents()
                Threading.Thread.Sleep(25)

                Me.BackColor = Color.Red
                Application.DoEvents()
                Threading.Thread.Sleep(25)

                i_counter += 1
            Loop
        Catch ex As Exception
            logg("Errors occurred in tmrFlash_warning_Tick, message : " & ex.Message)
        End Try
        ' The flash timer is disabled after its first tick, so the whole flash happens only once.
        ' The normal background is then restored.
        Me.tmrFlash_warning.Enabled = False
        Me.BackColor = DefaultBackColor
    End Sub
End Class
