' Hosts a scrap-reporting panel with three parts: a grid of scrap reasons fetched from the web
' service for one machine, an on-screen keypad that builds the quantity text, and a title bar that
' drags or resizes the parent form. A host calls initialization, which sets the touch mode and
' then the machine ID. The machine ID setter downloads the reasons at once, and the layout handler
' for the grid is built only after that. The two filter buttons reload through the same download
' routine, which binds the table and then restores the column layout. IFont settings are applied
' to the button panel captions.
Imports System.Windows
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors

Public Class ucScrap_reason
        Implements IFont

    ''' <summary>
    ''' Backing fields for the IFont properties. The sizes stay at zero until a caller assigns them.
    ''' </summary>
    Private strFontName As String
    Private intFontSizeSmall As Integer
    Private intFontSizeMedium As Integer
    Private intFontSizeLarge As Integer
    Public Property FontName As String Implements IFont.FontName
        Get
            Return strFontName
        End Get
        Set(value As String)
            ' A new font family re-runs all three update routines so it is combined with the sizes
            ' already stored. Only the small update has a body, so only the button panel captions
            ' change.
            strFontName = value
            updateFontSizeSmall()
            updateFontSizeMedium()
            updateFontSizeLarge()
        End Set
    End Property

    Public Property FontSizeSmall As Integer Implements IFont.FontSizeSmall
        Get
            Return intFontSizeSmall
        End Get
        Set(value As Integer)
            ' Stores the size and reapplies only the group that uses it.
            intFontSizeSmall = value
            updateFontSizeSmall()
        End Set
    End Property

    Public Property FontSizeMedium As Integer Implements IFont.FontSizeMedium
        Get
            Return intFontSizeMedium
        End Get
        Set(value As Integer)
            intFontSizeMedium = value
            updateFontSizeMedium()
        End Set
    End Property

    Public Property FontSizeLarge As Integer Implements IFont.FontSizeLarge
        Get
            Return intFontSizeLarge
        End Get
        Set(value As Integer)
            intFontSizeLarge = value
            updateFontSizeLarge()
        End Set
    End Property

    'internal properties
    Dim drag As Boolean = False ' Property for dragging main form
    ''' <summary>
    ''' Offset of the cursor from the parent form's top-left corner. It is captured on left mouse
    ''' down and held constant for the whole drag.
    ''' </summary>
    Dim mouse_x_pos As Integer
    Dim mouse_y_pos As Integer
    '_______________________________________________________
    Private strCaller As String

    Private Property Caller As String
        Get
            Return strCaller
        End Get
        Set(value As String)
            strCaller = value

            ' The comparison is case-sensitive. "client" turns touch UI off, "etouch" turns it on,
            ' and any other value leaves the look-and-feel as it was.
            Select Case strCaller
                Case "client"
                    LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.False
                Case "etouch"
                    LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True
            End Select
        End Set
    End Property

    Private strMachineID As String
    Private Property MachineID As String
        Get
            Return strMachineID
        End Get
        Set(value As String)
            strMachineID = value
            ' Assigning a machine triggers a web service call and a grid rebind straight away,
            ' limited to the reasons for that machine (bolAll False).
            downloadScrapReasons(False)
        End Set
    End Property

    Private strUser As String
    Private strCardNo As String

    Public Sub initialization(caller As String, machineID As String, user As String, cardNo As String)
        Me.Caller = caller
        ' Caller is set first, so the touch mode is in place before the grid is filled. MachineID
        ' is set before lhLayout_handler exists, so restore_xml_settings skips load_settings on
        ' this first load; later reloads from the filter buttons do call it.
        Me.MachineID = machineID
        Me.strUser = user
        Me.strCardNo = cardNo
        lhLayout_handler = New Layout_Handler(gcScrapReasons)
        ' The handler is keyed by the user as owner plus a fixed function name, so each user keeps
        ' their own layout for this table.
        lhLayout_handler.Owner = strUser
        lhLayout_handler.function_name = "ucScrap_reason_report_scrap_table"
        lhLayout_handler.custom_overview_menu_name = "table"

    End Sub

    Public Sub updateFontSizeSmall() Implements IFont.updateFontSizeSmall
        For Each btn As WindowsUIButton In wubpButtonPanel.Buttons
            ' Each button gets a fresh Font built from the current family and the small size.
            btn.Appearance.Font = New Font(FontName, FontSizeSmall)
        Next
    End Sub

    Public Sub updateFontSizeMedium() Implements IFont.updateFontSizeMedium

    End Sub

    Public Sub updateFontSizeLarge() Implements IFont.updateFontSizeLarge

    End Sub

    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs)
        Try
            ' TryCast gives Nothing for a tag that is not a string, so the comparison fails and
            ' nothing happens.
            Dim strTagCaption As String = TryCast(e.Button.Properties.Tag, String)

            If strTagCaption = "close" Then
                ' Closes the whole hosting form, not just this control.
                Me.ParentForm.Close()
            End If
        Catch ex As Exception
            logg("exception in ucVersions - WindowsUIButtonPanel1_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Sub New(machine_list As String, dtStart_time As Date, dtEnd_time As Date)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'push the buttons on the right hand side
        setup_right_side_menu_buttons()
    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'push the buttons on the right hand side
        setup_right_side_menu_buttons()
    End Sub

    Private Sub load_translations()
    End Sub
    Private Sub setup_right_side_menu_buttons()


    End Sub

    Private Sub wubpButtonPanel_ButtonChecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonChecked
        Try
            Dim strTag = UCase(e.Button.Properties.Tag)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub wubpButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        Try
            ' UCase makes the tag match case-insensitive, so "save" and "Save" both reach the SAVE
            ' branch.
            Select Case UCase(e.Button.Properties.Tag)
                Case "SAVE"

                Case "SAVEPREVIOUSTO"

            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub saveScrap(previousTo As Boolean)
        ' Guard clauses: a grid row must be selected and the quantity text must not be empty. Each
        ' failure shows a warning and leaves. The text is not parsed here, so input such as "-" or
        ' "1.2.3" passes this check.
        If gvScrapReason.GetSelectedRows.Length <= 0 Then
            MsgBox(tlFensavo.Tl(613) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
            Exit Sub
        End If
        If txtScrapQuantity.Text = "" Then
            MsgBox(tlFensavo.Tl(864) & " !", MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
            Exit Sub
        End If
    End Sub

    Private Sub wubpExit_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpExit.ButtonClick
        Try
            ' Only the CLOSE tag is acted on. Any other tag on this panel is ignored.
            Select Case UCase(e.Button.Properties.Tag)
                Case "CLOSE"
                    Me.ParentForm.Close()
            End Select

        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub wubpButtonPanel_ButtonUnchecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonUnchecked
        Try
            Dim strTag = UCase(e.Button.Properties.Tag)

        Catch ex As Exception

        End Try
    End Sub


    Private Sub gcTitle_MouseDown(sender As Object, e As Forms.MouseEventArgs) Handles gcTitle.MouseDown
        Try
            '
            ' CLICKED MOUSE DOWN. CHECK WHICH BUTTON
            '
            If e.Button = Forms.MouseButtons.Left Then
                drag = True ' MOUSE IS DOWN SO WE CAN DRAG
                mouse_x_pos = Cursor.Position.X - Me.ParentForm.Left ' ON DRAG RETURNS NEW POSITION OF CURSOR, WE MINUS SUCH VALUE FROM THE FORMS POSITION FOR "ANCHOR"
                mouse_y_pos = Cursor.Position.Y - Me.ParentForm.Top ' SAME AS ABOVE

            ElseIf e.Button = MouseButtons.Right Then
                ' Right click toggles the window state. Any state other than Normal, including
                ' Minimized, goes to Normal; Normal goes to Maximized.
                drag = False ' WE RIGHT CLICKED SO WE DO NOT WANT TO DRAG. MUST SET .DRAG TO FALSE

                If Me.ParentForm.WindowState <> FormWindowState.Normal Then
                    Me.ParentForm.WindowState = FormWindowState.Normal ' ON RIGHT CLICK, WINDOW IS MAX, SET TO NORMAL
                Else
                    Me.ParentForm.WindowState = FormWindowState.Maximized ' VICE VERSA
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub gcTitle_MouseMove(sender As Object, e As Forms.MouseEventArgs) Handles gcTitle.MouseMove
        Try
            '
            'IF DRAG = TRUE
            '
            If drag Then

                ' Example: the cursor at X=500 with the form's Left at 300 stores an offset of
                ' 200. Moving the cursor to X=650 then puts Left at 450, so the form keeps the
                ' same grip point under the cursor.
                Me.ParentForm.Top = Cursor.Position.Y - mouse_y_pos
                Me.ParentForm.Left = Cursor.Position.X - mouse_x_pos

                ' IF OUR MOUSE IS DOWN, IF YES WE MOVE THE FORM. CURSOR.POSITION  SETS THE POSITION OF THE NEW CURSOR - "ANCHOR"
            End If
        Catch ex As Exception ' EXCEPTION HANDLER
        End Try
    End Sub

    Private Sub gcTitle_MouseUp(sender As Object, e As Forms.MouseEventArgs) Handles gcTitle.MouseUp
        ' Releasing any mouse button over the title ends the drag.
        drag = False 'ON MOUSE UP WE DONT DRAG
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        ' Each keypad button appends one character without validation. The minus sign and the dot
        ' can be added anywhere and repeated, and nothing here removes characters.
        txtScrapQuantity.Text += "0"
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        txtScrapQuantity.Text += "1"
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        txtScrapQuantity.Text += "2"
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        txtScrapQuantity.Text += "3"
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        txtScrapQuantity.Text += "4"
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        txtScrapQuantity.Text += "5"
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        txtScrapQuantity.Text += "6"
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        txtScrapQuantity.Text += "7"
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        txtScrapQuantity.Text += "8"
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        txtScrapQuantity.Text += "9"
    End Sub

    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        txtScrapQuantity.Text += "-"
    End Sub

    Private Sub btnDot_Click(sender As Object, e As EventArgs) Handles btnDot.Click
        txtScrapQuantity.Text += "."
    End Sub

#Region "TOP redused scrap_table_layout_handler"
    Private lhLayout_handler As Layout_Handler
#End Region
    Private Sub downloadScrapReasons(ByVal bolAll As Boolean)


        ' The request carries the company ID and key plus the machine. The "show all" button
        ' passes True and the machine-specific button passes False.
        Dim dsScrapReasons As DataSet = objws.fensavo_get_scrapreasons_for_machine_20_0_5(StrCompany_id, StrCompany_key, strMachineID, bolAll)
        If Not IsNothing(dsScrapReasons) Then
            ' A Nothing result or an empty table set leaves the grid bound to its previous data.
            ' If no table is named "object_scrap_reason", the lookup returns Nothing and the grid
            ' is left without a source.
            If dsScrapReasons.Tables.Count > 0 Then
                gcScrapReasons.DataSource = dsScrapReasons.Tables("object_scrap_reason")
                ' Runs after binding so the grid columns already exist when the layout is applied.
                restore_xml_settings()
            End If
        End If
    End Sub

    'this function implements the use of the layouthandler class, and it overrides the old manual way of saving and loading overview settings.
    Private Sub restore_xml_settings()
        Try
            If Not IsNothing(gcScrapReasons) Then
                If Not IsNothing(lhLayout_handler) Then
                    lhLayout_handler.load_settings()
                End If
            End If

            ' If the overview file exists, its layout is applied after the handler's settings and
            ' overrides them. Without the file, every column is hidden except description.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcScrapReasons.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvScrapReason.Columns


                    column.Visible = False

                Next
                ' If no column is named description, the lookup yields Nothing and the resulting
                ' exception is caught and logged below.
                gvScrapReason.Columns("description").Visible = True

            End If
        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnShowAllScrapReasons_Click(sender As Object, e As EventArgs) Handles btnShowAllScrapReasons.Click
        ' Reloads every scrap reason, not just this machine's. The layout is restored again
        ' afterwards.
        downloadScrapReasons(True)
    End Sub

    Private Sub btnShowMachineSpecificScrapReasons_Click(sender As Object, e As EventArgs) Handles btnShowMachineSpecificScrapReasons.Click
        downloadScrapReasons(False)
    End Sub

    Private Sub btnScrapHistory_Click(sender As Object, e As EventArgs) Handles btnScrapHistory.Click

    End Sub
End Class
