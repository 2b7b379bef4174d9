''' <summary>
''' Offers a list of translated time intervals and, when one is chosen, writes the matching start
''' and stop dates into date editors owned by the hosting form. Choosing an entry in the combo sets
''' selected_time_interval, which stores the text, syncs the combo and calls update_time_pickers;
''' that method asks tscTime_span_converter for the dates of the stored interval. The editors can be
''' passed to the constructor or assigned later through the properties, and each assignment
''' re-applies the current interval. Time editors are filled only when both are set and the
''' converter's update_time_value is true.
''' </summary>
Public Class ucTimeIntervalPicker

    Private dtpStart_date_picker As DevExpress.XtraEditors.DateEdit
    Private dtpStop_date_picker As DevExpress.XtraEditors.DateEdit
    Private dtpStart_time_picker As DevExpress.XtraEditors.TimeEdit
    Private dtpStop_time_picker As DevExpress.XtraEditors.TimeEdit

    Private tscTime_span_converter As New Time_span_converter
    Private strSelected_time_interval As String = ""

    ' create a new user control
    Public Sub New(Optional ByRef dtpStart_date_picker As DevExpress.XtraEditors.DateEdit = Nothing, Optional ByRef dtpStop_date_picker As DevExpress.XtraEditors.DateEdit = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Hides the typing area, so an interval can only be picked from the list and the stored
        ' text always matches a list entry.
        Me.cbTime_interval_picker.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor

        ' The date editors are stored before the first item is selected below, so that this first
        ' selection can already push dates into them.
        If dtpStart_date_picker IsNot Nothing Then
            Me.dtpStart_date_picker = dtpStart_date_picker
        End If
        If dtpStop_date_picker IsNot Nothing Then
            Me.dtpStop_date_picker = dtpStop_date_picker
        End If

        fill_list()

        ' select first item
        If Me.cbTime_interval_picker.Properties.Items.Count > 0 Then
            Me.cbTime_interval_picker.SelectedIndex = 0
        End If
    End Sub

    Private Sub fill_list()
        Dim time_span As String

        For Each time_span In tscTime_span_converter.get_translated
            Me.cbTime_interval_picker.Properties.Items.Add(time_span)
        Next
    End Sub

    Private Sub cbTime_interval_picker_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTime_interval_picker.SelectedIndexChanged
        ' This goes through the property setter rather than the field, so the editors are updated
        ' as well as the stored text.
        selected_time_interval = Me.cbTime_interval_picker.SelectedItem.ToString
    End Sub

    Private Sub update_time_pickers()
        ' Nothing happens until both date editors are set and an interval has been chosen. For
        ' example, assigning start_date_picker while the stop editor is still Nothing changes
        ' nothing, and the later stop assignment fills both.
        If dtpStart_date_picker IsNot Nothing And dtpStop_date_picker IsNot Nothing Then
            If Not String.IsNullOrEmpty(strSelected_time_interval) Then
                tscTime_span_converter.update_time_interval_with_translate(strSelected_time_interval)
                dtpStart_date_picker.DateTime = tscTime_span_converter.start_date
                dtpStop_date_picker.DateTime = tscTime_span_converter.stop_date

                If Me.dtpStart_time_picker IsNot Nothing And Me.dtpStop_time_picker IsNot Nothing And tscTime_span_converter.update_time_value Then
                    Me.dtpStart_time_picker.Time = tscTime_span_converter.start_date
                    Me.dtpStop_time_picker.Time = tscTime_span_converter.stop_date
                End If
            End If
        End If
    End Sub

    Public Property start_date_picker As DevExpress.XtraEditors.DateEdit
        Get
            Return Me.dtpStart_date_picker
        End Get
        Set(value As DevExpress.XtraEditors.DateEdit)
            Me.dtpStart_date_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property stop_date_picker As DevExpress.XtraEditors.DateEdit
        Get
            Return Me.dtpStop_date_picker
        End Get
        Set(value As DevExpress.XtraEditors.DateEdit)
            Me.dtpStop_date_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property start_time_picker As DevExpress.XtraEditors.TimeEdit
        Get
            Return Me.dtpStart_time_picker
        End Get
        Set(value As DevExpress.XtraEditors.TimeEdit)
            Me.dtpStart_time_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property stop_time_picker As DevExpress.XtraEditors.TimeEdit
        Get
            Return Me.dtpStop_time_picker
        End Get
        Set(value As DevExpress.XtraEditors.TimeEdit)
            Me.dtpStop_time_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property selected_time_interval As String
        Get
            ' Returns whatever get_key yields for the stored translated text, so the getter may
            ' not give back the same string the setter received.
            Return tscTime_span_converter.get_key(strSelected_time_interval)
        End Get
        Set(value As String)
            strSelected_time_interval = value
            set_list_to_value(value)

            update_time_pickers()
        End Set
    End Property

    Private Sub set_list_to_value(ByVal value As String)

        ' Scans every entry without stopping, so with duplicate texts the last match wins. With no
        ' match, the current selection is left as it is.
        For i As Integer = 0 To Me.cbTime_interval_picker.Properties.Items.Count - 1
            If Me.cbTime_interval_picker.Properties.Items(i).ToString.Equals(value) Then
                Me.cbTime_interval_picker.SelectedIndex = i
            End If
        Next
    End Sub

    Public Sub updateMargin()
        Try
            ' Sets the spacing around both the control and its combo to zero.
            Me.Margin = New Padding(0)
            Me.cbTime_interval_picker.Margin = New Padding(0)
        Catch ex As Exception
            logg("Exception in ucTime_interval_picker - updateMargin, message: " & ex.Message)
        End Try
    End Sub
End Class
