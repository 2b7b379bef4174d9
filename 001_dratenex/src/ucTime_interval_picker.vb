''' <summary>
''' Offers a combo box of named time intervals and writes the chosen interval's start and stop onto
''' DateTimePickers owned by the caller. The list comes from Time_span_converter.get_translated.
''' Picking an entry sets selected_time_interval, which stores the text, re-selects the matching
''' combo item and calls update_time_pickers to fetch the interval's dates from the converter.
''' Assigning any picker property also reapplies the current interval. The date pickers must both be
''' set for any update. The time pickers are written only when the converter's update_time_value
''' flag allows it.
''' </summary>
Public Class ucTime_interval_picker

#Region "Atributes"
    Private dtpStart_date_picker As DateTimePicker
    Private dtpStop_date_picker As DateTimePicker
    Private dtpStart_time_picker As DateTimePicker
    Private dtpStop_time_picker As DateTimePicker

    ''' <summary>
    ''' update_time_pickers reads start_date, stop_date and update_time_value from this converter.
    ''' It reads them right after update_time_interval_with_translate, so that call must come first.
    ''' </summary>
    Dim tscTime_span_converter As Time_span_converter = New Time_span_converter()
    Private strSelected_time_interval As String = ""
#End Region

#Region "Properties"

    ''' <summary>
    ''' The setter reapplies the stored interval at once, so a newly attached picker shows the
    ''' current range.
    ''' </summary>
    Public Property start_date_picker As DateTimePicker
        Get
            Return dtpStart_date_picker
        End Get
        Set(value As DateTimePicker)
            dtpStart_date_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property stop_date_picker As DateTimePicker
        Get
            Return dtpStop_date_picker
        End Get
        Set(value As DateTimePicker)
            dtpStop_date_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property start_time_picker As DateTimePicker
        Get
            Return dtpStart_time_picker
        End Get
        Set(value As DateTimePicker)
            dtpStart_time_picker = value
            update_time_pickers()
        End Set
    End Property

    Public Property stop_time_picker As DateTimePicker
        Get
            Return dtpStop_time_picker
        End Get
        Set(value As DateTimePicker)
            dtpStop_time_picker = value
            update_time_pickers()
        End Set
    End Property


    ''' <summary>
    ''' Hvis value ikke findes returneres en tom value!!! 
    ''' </summary>
    ''' <returns></returns>
    Public Property selected_time_interval As String
        Get
            ' Stores the display text but returns the converter's key for it, so reading back can
            ' differ from what was assigned.
            Return tscTime_span_converter.get_key(strSelected_time_interval)
        End Get
        Set(value As String)
            ' The text is stored before the other calls so that update_time_pickers sees the new
            ' value. Setting SelectedIndex can raise SelectedIndexChanged, which calls this setter
            ' again with the same text. The second pass finds the index already set, so no further
            ' event fires.
            strSelected_time_interval = value
            set_list_to_value(value)
            update_time_pickers()
        End Set
    End Property

    ''' <summary>
    ''' Uses an exact, case-sensitive comparison. No match leaves the selection as it was; with
    ''' duplicate items, the last match wins.
    ''' </summary>
    Private Sub set_list_to_value(value As String)
        For x As Integer = 0 To (cbTime_interval_picker.Items.Count - 1) Step 1
            If cbTime_interval_picker.Items.Item(x).ToString.Equals(value) Then
                cbTime_interval_picker.SelectedIndex = x
            End If
        Next
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' The two arguments fill the start and stop date picker fields directly, bypassing the
    ''' property setters, so nothing updates until an index is selected below.
    ''' </summary>
    Public Sub New(Optional ByRef dtpStart_time_picker As DateTimePicker = Nothing, Optional ByRef dtpStop_time_picker As DateTimePicker = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        If Not dtpStart_time_picker Is Nothing Then
            Me.dtpStart_date_picker = dtpStart_time_picker
        End If

        If Not dtpStop_time_picker Is Nothing Then
            Me.dtpStop_date_picker = dtpStop_time_picker
        End If

        fill_list()

        If Me.cbTime_interval_picker.Items.Count > 0 Then
            ' Selecting index 0 raises SelectedIndexChanged, which sets the first interval and
            ' fills any pickers passed in. If the list is empty, the interval stays empty and no
            ' picker is touched.
            Me.cbTime_interval_picker.SelectedIndex = 0
        End If

    End Sub

    Private Sub fill_list()

        For Each strItem As String In tscTime_span_converter.get_translated()
            cbTime_interval_picker.Items.Add(strItem)
        Next

    End Sub

    Private Sub cbTime_interval_picker_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTime_interval_picker.SelectedIndexChanged
        Me.selected_time_interval = cbTime_interval_picker.SelectedItem.ToString

    End Sub

    Private Sub update_time_pickers()

        ' Both date pickers and a non-empty interval are required, otherwise nothing changes. The
        ' time pickers additionally need both to be present and update_time_value to be true.
        If dtpStart_date_picker IsNot Nothing And dtpStop_date_picker IsNot Nothing AndAlso Not String.IsNullOrEmpty(strSelected_time_interval) Then
            tscTime_span_converter.update_time_interval_with_translate(strSelected_time_interval)

            dtpStart_date_picker.Value = tscTime_span_converter.start_date
            dtpStop_date_picker.Value = tscTime_span_converter.stop_date

            If (dtpStart_time_picker IsNot Nothing And dtpStop_time_picker IsNot Nothing) And tscTime_span_converter.update_time_value Then
                dtpStart_time_picker.Value = tscTime_span_converter.start_date
                dtpStop_time_picker.Value = tscTime_span_converter.stop_date
            End If
        End If
    End Sub

    ''' <summary>
    ''' Zeroes the margins of both the control and its combo box so it sits flush in a parent
    ''' layout. Failures are only logged.
    ''' </summary>
    Public Sub updateMargin()

        Try

            Me.Margin = New Padding(0)
            Me.cbTime_interval_picker.Margin = New Padding(0)

        Catch ex As Exception
            logg("Exception in ucTime_interval_picker - updateMargin, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

End Class
