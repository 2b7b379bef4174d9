' Provides a touch-oriented date and time picker that walks the user through the parts of a date
' one at a time. It goes from year down to day, hour or second, depending on the chosen precision.
' Each step fills the grid with the allowed values for that part, focuses the cell holding the
' current value and highlights the matching label. A cell click rebuilds the date with that part
' replaced. Next and Previous move between steps, and Save sets Ok and closes the hosting form so
' the caller can read Value; dragging the title bar moves that form.
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraGrid.Views.Grid
Public Class ucTouch_date_selection
    Implements IFont

#Region "Variables"
    Private strFontName As String
    Private intFontSizeSmall As Integer
    Private intFontSizeMedium As Integer
    Private intFontSizeLarge As Integer
    ''' <summary>
    ''' Set by a left press on the title and cleared on release or on a right press; the two
    ''' positions hold the cursor's offset from the hosting form's top-left corner while dragging.
    ''' </summary>
    Private drag As Boolean = False
    Private mouse_x_pos As Integer
    Private mouse_y_pos As Integer
    ''' <summary>
    ''' Backing value of CurrentDate and Value, written only through the CurrentDate setter, so it
    ''' is already truncated to the precision.
    ''' </summary>
    Private dtTime As Date
    ''' <summary>
    ''' Becomes True only through the Save button; closing through the close panel leaves it False,
    ''' so callers can tell a save from a cancel.
    ''' </summary>
    Private bolOk As Boolean
    Private colSelectedColor As Color = Color.LightGreen
    Private colDefaultColor As Color = Control.DefaultBackColor
    ''' <summary>
    ''' Index into steps, kept between 0 and steps.Length - 1 by the Next and Previous handlers;
    ''' currentStep holds the DatePart found at that index.
    ''' </summary>
    Private currentStep_number As Integer = 0
    Private currentStep As DatePart = DatePart.Year
    Private precision As TouchInput.DatePrecision

    ''' <summary>
    ''' Year and month come before day in every sequence, so the day grid is built from the length
    ''' of the month already chosen.
    ''' </summary>
    Private stepsDay() As DatePart = {DatePart.Year, DatePart.Month, DatePart.Day}
    Private stepsHour() As DatePart = {DatePart.Year, DatePart.Month, DatePart.Day, DatePart.Hour}
    Private stepsSecond() As DatePart = {DatePart.Year, DatePart.Month, DatePart.Day, DatePart.Hour, DatePart.Minute, DatePart.Second}
    Private steps() As DatePart

    Private Enum DatePart
        Year = 0
        Month = 1
        Day = 2
        Hour = 3
        Minute = 4
        Second = 5
    End Enum
#End Region
#Region "Properties"
    ''' <summary>
    ''' Truncates the incoming value to the precision, then refreshes all six labels, including
    ''' parts the precision never lets the user edit. At Hour precision 14:37:52.250 becomes
    ''' 14:00:00.000; at Day precision it becomes midnight.
    ''' </summary>
    Private Property CurrentDate As Date
        Set(value As Date)
            dtTime = value
            ' Subtracting the millisecond component leaves whole seconds whatever the precision.
            dtTime = dtTime.AddMilliseconds(-dtTime.Millisecond)

            ' Corriger la date selon la précision choisie
            Select Case precision
                Case TouchInput.DatePrecision.Day
                    dtTime = dtTime.AddSeconds(-dtTime.Second)
                    dtTime = dtTime.AddMinutes(-dtTime.Minute)
                    dtTime = dtTime.AddHours(-dtTime.Hour)
                Case TouchInput.DatePrecision.Hour
                    dtTime = dtTime.AddSeconds(-dtTime.Second)
                    dtTime = dtTime.AddMinutes(-dtTime.Minute)
                Case TouchInput.DatePrecision.Second
                    ' Rien à faire (enlèvement des millisecondes déjà fait ci dessus)
            End Select

            lblYearPart.Text = dtTime.ToString("yyyy")
            lblMonthPart.Text = dtTime.ToString("MM")
            lblDayPart.Text = dtTime.ToString("dd")
            lblHourPart.Text = dtTime.ToString("HH")
            lblMinutePart.Text = dtTime.ToString("mm")
            lblSecondPart.Text = dtTime.ToString("ss")
        End Set
        Get
            Return dtTime
        End Get
    End Property
    Public ReadOnly Property Ok As Boolean
        Get
            Return bolOk
        End Get
    End Property
    ''' <summary>
    ''' Returns the current date even when Ok is False, so after a cancel it holds whatever the user
    ''' last clicked.
    ''' </summary>
    Public ReadOnly Property Value As Date
        Get
            Return dtTime
        End Get
    End Property
    Public Property FontName As String Implements IFont.FontName
        Get
            Return strFontName
        End Get
        Set(value As String)
            ' Setting the name reapplies all three sizes with whatever values the size fields hold
            ' at that moment.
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

    Public Sub updateFontSizeSmall() Implements IFont.updateFontSizeSmall
        ' Only the side button panel receives the small font here.
        For Each btn As DevExpress.XtraBars.Docking2010.WindowsUIButton In wubpButtonPanel.Buttons

            btn.Appearance.Font = New Font(FontName, FontSizeSmall)

        Next
    End Sub
    Public Sub updateFontSizeMedium() Implements IFont.updateFontSizeMedium

    End Sub
    Public Sub updateFontSizeLarge() Implements IFont.updateFontSizeLarge

    End Sub

#End Region

    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As ButtonEventArgs) Handles bpButton_panel_close.ButtonClick
        Try
            Dim tagString As String = TryCast(e.Button.Properties.Tag, String)



            ' Closing this way leaves bolOk False, so Ok reports that nothing was saved.
            If tagString = "close" Then Me.ParentForm.Close()

        Catch ex As Exception
            logg("exception in ucVersions - WindowsUIButtonPanel1_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' A Date argument left at its default (Nothing, which is 1 January 0001 at midnight) is
    ''' replaced by the current time, so an explicit Date.MinValue is treated the same way. The step
    ''' index is reset and LoadStep builds the first grid.
    ''' </summary>
    Public Sub New(Optional dtTime As Date = Nothing, Optional precision As TouchInput.DatePrecision = TouchInput.DatePrecision.Second)
        InitializeComponent()
        setup_right_side_menu_buttons()

        ' Paramètres pour affichage - Précision
        Me.precision = precision
        ' Any precision other than Day or Hour falls back to the full six-step sequence.
        Select Case precision
            Case TouchInput.DatePrecision.Day
                steps = stepsDay
            Case TouchInput.DatePrecision.Hour
                steps = stepsHour
            Case TouchInput.DatePrecision.Second
                steps = stepsSecond
            Case Else
                steps = stepsSecond
        End Select

        ' Quand rien n'est passé en argument, prendre la date actuelle
        If dtTime = Nothing Then
            Me.CurrentDate = Now
        Else
            Me.CurrentDate = dtTime
        End If

        ' Paramètres pour code/couleur
        gvGrid.Appearance.FocusedCell.BackColor = colSelectedColor

        currentStep_number = 0

        TranslateForm()
        LoadStep()

    End Sub

    Private Sub GetStep()
        currentStep = steps(currentStep_number)
    End Sub
    ''' <summary>
    ''' Order matters: currentStep must be refreshed from the index before the labels and the grid
    ''' are built, because both branch on it.
    ''' </summary>
    Private Sub LoadStep()
        GetStep()
        SetDateDisplay()
        SetGrid()
    End Sub
#Region "Translation Methods"
    Private Sub TranslateForm()
        Try
            gcTitle.Text = tlFensavo.Tl(5524)
        Catch ex As Exception
            logg("Exception in ucTouch_date_selection - TranslateForm, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Rebinds the grid to a freshly built table, then focuses the cell that holds the current
    ''' value of the active part.
    ''' </summary>
    Private Sub SetGrid()
        Dim dt As Data.DataTable = GetGridData()
        gcGrid.DataSource = dt
        SelectCell()
    End Sub
    Private Sub SelectCell()
        For intRowCount = 0 To gvGrid.RowCount - 1
            For intColumnCount = 0 To gvGrid.Columns.Count - 1
                ' Padding cells are DBNull and become -1, which never equals a real date part; the
                ' column field names are the column indexes as text, matching the names
                ' ListToTable gives them.
                If CInt(IIf(IsDBNull(gvGrid.GetRowCellValue(intRowCount, CStr(intColumnCount))), -1, gvGrid.GetRowCellValue(intRowCount, CStr(intColumnCount)))) = GetCurrentDatePart() Then
                    gvGrid.FocusedColumn = gvGrid.Columns(intColumnCount)
                    gvGrid.FocusedRowHandle = intRowCount
                End If
            Next
        Next
    End Sub
    Private Function GetCurrentDatePart() As Integer
        Select Case currentStep
            Case DatePart.Year
                Return CurrentDate.Year
            Case DatePart.Month
                Return CurrentDate.Month
            Case DatePart.Day
                Return CurrentDate.Day
            Case DatePart.Hour
                Return CurrentDate.Hour
            Case DatePart.Minute
                Return CurrentDate.Minute
            Case DatePart.Second
                Return CurrentDate.Second
            Case Else
                Return -1
        End Select
    End Function
    ''' <summary>
    ''' Year offers seven values, from five years before to one year after the current one, so 2024
    ''' gives 2019 to 2025. Day offers 1 up to the length of the current month, so February 2024
    ''' gives 1 to 29.
    ''' </summary>
    Private Function GetGridData() As Data.DataTable
        Dim lstSelection As New List(Of Integer)
        Select Case currentStep
            Case DatePart.Year
                For i = -5 To 1
                    lstSelection.Add(Me.CurrentDate.AddYears(i).Year)
                Next
            Case DatePart.Month
                For i = 1 To 12
                    lstSelection.Add(i)
                Next
            Case DatePart.Day
                For i = 1 To Date.DaysInMonth(Me.CurrentDate.Year, Me.CurrentDate.Month)
                    lstSelection.Add(i)
                Next
            Case DatePart.Hour
                For i = 0 To 23
                    lstSelection.Add(i)
                Next
            Case DatePart.Minute
                For i = 0 To 59
                    lstSelection.Add(i)
                Next
            Case DatePart.Second
                For i = 0 To 59
                    lstSelection.Add(i)
                Next
        End Select
        Return ListToTable(lstSelection)
    End Function
    ''' <summary>
    ''' Lays the values out in rows of selectionPerRowCount + 1 columns named "0", "1" and so on,
    ''' which is five columns once there are four or more values. Twelve months give 3 rows holding
    ''' 5, 5 and 2 values, and the last three cells stay DBNull. The list is consumed from the
    ''' front, so the caller's list is empty afterwards.
    ''' </summary>
    Private Function ListToTable(ByRef lstSelection As List(Of Integer)) As Data.DataTable
        If lstSelection Is Nothing Then Return Nothing
        Dim selectionPerRowCount As Integer = Math.Min(lstSelection.Count, 4)
        Dim dt As New Data.DataTable
        For i = 0 To selectionPerRowCount
            dt.Columns.Add(CStr(i))
        Next
        For i As Integer = 0 To CInt(Math.Ceiling(lstSelection.Count / (selectionPerRowCount + 1))) - 1
            Dim newRow As Data.DataRow = dt.NewRow()
            For col As Integer = 0 To selectionPerRowCount
                If lstSelection.Count > 0 Then
                    newRow(col.ToString) = lstSelection.Item(0)
                    lstSelection.RemoveAt(0)
                End If
            Next
            dt.Rows.Add(newRow)
        Next
        Return dt
    End Function
    ''' <summary>
    ''' Exactly one label, the one for currentStep, gets the selected color, and the other five are
    ''' reset.
    ''' </summary>
    Private Sub SetDateDisplay()
        ' Depending on what we are changing, some text boxes will need a different background color to hightlight it
        If currentStep = DatePart.Year Then
            lblYearPart.BackColor = colSelectedColor
        Else
            lblYearPart.BackColor = colDefaultColor
        End If

        If currentStep = DatePart.Month Then
            lblMonthPart.BackColor = colSelectedColor
        Else
            lblMonthPart.BackColor = colDefaultColor
        End If

        If currentStep = DatePart.Day Then
            lblDayPart.BackColor = colSelectedColor
        Else
            lblDayPart.BackColor = colDefaultColor
        End If

        If currentStep = DatePart.Hour Then
            lblHourPart.BackColor = colSelectedColor
        Else
            lblHourPart.BackColor = colDefaultColor
        End If

        If currentStep = DatePart.Minute Then
            lblMinutePart.BackColor = colSelectedColor
        Else
            lblMinutePart.BackColor = colDefaultColor
        End If

        If currentStep = DatePart.Second Then
            lblSecondPart.BackColor = colSelectedColor
        Else
            lblSecondPart.BackColor = colDefaultColor
        End If

    End Sub
    '===================================================================================================
    ' Adding right buttons
    '===================================================================================================
    Private Sub setup_right_side_menu_buttons()
        ' Captions are set by button index while the click handler dispatches on each button's
        ' Tag, so the index order and the Tags must correspond.
        Try
            ' i18n
            Me.wubpButtonPanel.Buttons(0).Properties.Caption = tlFensavo.Tl(823) '"Previous"
            Me.wubpButtonPanel.Buttons(1).Properties.Caption = tlFensavo.Tl(2942) '"Next"
            Me.wubpButtonPanel.Buttons(2).Properties.Caption = tlFensavo.Tl(43) '"Save"
        Catch ex As Exception
            logg("Errors occurred in setup_right_side_menu_buttons, ucTouch_date_selection, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub wubpButtonPanel_ButtonChecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonChecked
        Try
            UCase(CType(e.Button.Properties, DevExpress.XtraEditors.ButtonPanel.IButtonProperties).Tag)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub wubpButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        Try
            ' The Tag is upper-cased before matching, so tags are compared without regard to case.
            Select Case UCase(CType(e.Button.Properties, DevExpress.XtraEditors.ButtonPanel.IButtonProperties).Tag)
                Case "NEXT"
                    ' Next at the last step and Previous at the first stay where they are, but
                    ' they still reload the grid.
                    currentStep_number += 1
                    If currentStep_number >= steps.Length Then currentStep_number = steps.Length - 1
                    LoadStep()
                Case "PREVIOUS"
                    currentStep_number -= 1
                    If currentStep_number < 0 Then currentStep_number = 0
                    LoadStep()
                Case "SAVE"
                    ' Save keeps the date as it stands; no step has to be visited first.
                    bolOk = True
                    Me.ParentForm.Close()
            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub wubpButtonPanel_ButtonUnchecked(sender As Object, e As ButtonEventArgs) Handles wubpButtonPanel.ButtonUnchecked
        Try
            UCase(CType(e.Button.Properties, DevExpress.XtraEditors.ButtonPanel.IButtonProperties).Tag)
        Catch ex As Exception

        End Try
    End Sub
    '=========================================================================
    ' Title bar dragging stuff start -  comes from 00_frm_main.vb
    '=========================================================================
    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown
        Try
            If e.Button = MouseButtons.Left Then 'can only drag using the left mouse button
                drag = True
                ' Example: with the form's Left at 100 and the cursor's X at 130, the offset
                ' stored is 30, so moving the cursor to 200 puts Left at 170.
                mouse_x_pos = Cursor.Position.X - Me.ParentForm.Left 'set the mouse x position
                mouse_y_pos = Cursor.Position.Y - Me.ParentForm.Top 'set the mouse y position
            ElseIf e.Button = MouseButtons.Right Then
                drag = False
                If Me.ParentForm.WindowState <> FormWindowState.Normal Then
                    Me.ParentForm.WindowState = FormWindowState.Normal
                Else
                    Me.ParentForm.WindowState = FormWindowState.Maximized
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub gcTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseMove
        Try
            If drag Then
                Me.ParentForm.Top = Cursor.Position.Y - mouse_y_pos
                Me.ParentForm.Left = Cursor.Position.X - mouse_x_pos
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub gcTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseUp
        drag = False
    End Sub
    '=========================================================================
    ' To Here
    '=========================================================================
    Private Sub gvGrid_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles gvGrid.RowCellClick
        ' Clicking an empty padding cell does nothing. Otherwise the cell text replaces only the
        ' active part and is converted implicitly to Integer. The other parts keep the values of
        ' the current date.
        Dim strCellValue As String = IIf(IsDBNull(e.CellValue), "", e.CellValue)
        If String.IsNullOrEmpty(strCellValue) Then Exit Sub

        Dim year As Integer = Me.CurrentDate.Year
        Dim month As Integer = Me.CurrentDate.Month
        Dim day As Integer = Me.CurrentDate.Day
        Dim hour As Integer = Me.CurrentDate.Hour
        Dim minute As Integer = Me.CurrentDate.Minute
        Dim second As Integer = Me.CurrentDate.Second

        Select Case currentStep
            Case DatePart.Year
                year = strCellValue
            Case DatePart.Month
                month = strCellValue
            Case DatePart.Day
                day = strCellValue
            Case DatePart.Hour
                hour = strCellValue
            Case DatePart.Minute
                minute = strCellValue
            Case DatePart.Second
                second = strCellValue
        End Select

        ' Clamping keeps the date valid when a part changes. For example, with 31 January 2023
        ' showing, choosing month 2 gives day 28. The grid is not rebuilt here; only the labels
        ' change until the step changes.
        If year <= 0 Then year = 1
        If month <= 0 Then month = 1
        If month > 12 Then month = 12
        If day <= 0 Then day = 1
        If day > Date.DaysInMonth(year, month) Then day = Date.DaysInMonth(year, month)
        If hour <= 0 Then hour = 0
        If hour > 23 Then hour = 23
        If minute <= 0 Then minute = 0
        If minute > 59 Then minute = 59
        If second <= 0 Then second = 0
        If second > 59 Then second = 59

        ' Assigning through CurrentDate truncates to the precision again and refreshes the labels.
        Dim dt As Date = New Date(year, month, day, hour, minute, second)
        Me.CurrentDate = dt
    End Sub
End Class
