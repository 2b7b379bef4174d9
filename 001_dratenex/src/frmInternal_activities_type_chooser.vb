''' <summary>
''' Lets the user pick internal activity types and machines for the owner passed to the constructor,
''' storing the choice through the `objws` service. On load it fills both list boxes and then
''' re-selects entries stored earlier for that owner. The selection kinds are keyed by
''' `strType_type` and `strMachine_type`. OK replaces the stored selections, builds `TypeResult` and
''' `MachineResult` as `Separator`-joined record numbers, sets `Completed` and closes. Cancel clears
''' the results, leaves `Completed` False and closes, so the caller should read the results only
''' when `Completed` is True.
''' </summary>
Public Class frmInternal_activities_type_chooser

    ''' <summary>
    ''' Delimiter placed between record numbers in `TypeResult` and `MachineResult`; callers can
    ''' change it before pressing OK.
    ''' </summary>
    Public Separator As String = ";;"
    Public TypeResult As String = ""
    Public MachineResult As String = ""
    Public Completed As Boolean = False

    Private strOwner As String
    ''' <summary>
    ''' Selection-kind keys sent to the service so type and machine selections are stored and read
    ''' separately for the same owner.
    ''' </summary>
    Dim strMachine_type As String = "machine_id"
    Dim strType_type As String = "type_id"

    Public Sub New(strOwner As String)
        InitializeComponent()

        Me.strOwner = strOwner

    End Sub

    ''' <summary>
    ''' Lists must be filled before the stored selections are applied, because re-selection only
    ''' matches items already present; swapping the order would leave nothing selected.
    ''' </summary>
    Private Sub frmInternal_activities_type_chooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            load_types()
            load_machines()
            load_selected_types()
            load_selected_machines()
            translate_form()

        Catch ex As Exception
            logg("Exception in frminternal_activities_type_chooser - Load, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_machines()
        Try
            Dim ds As DataSet = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then

                lbxMachine.Items.Clear()

                For Each r As DataRow In ds.Tables(0).Rows
                    ' Rows missing either the number or the description are skipped, so they can
                    ' never be shown or re-selected.
                    If Not IsDBNull(r("object_no")) And Not IsDBNull(r("object_description")) Then
                        ' Shown text joins number and description, e.g. `12: Press`, while
                        ' `Record_No` keeps `12` alone for storing.
                        lbxMachine.Items.Add(New TextToValue(r("object_no"), r("object_no") & ": " & r("object_description")))
                    End If
                Next

                lbxMachine.UnSelectAll()

            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_machines, message: " & ex.Message)
        End Try
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(2537) + "/" + tlFensavo.Tl(1)
        btnCancel.Text = tlFensavo.Tl(484)
        gcpType.Text = tlFensavo.Tl(361)
        gcpMachine.Text = tlFensavo.Tl(1)
        btnOk.Text = "Ok"
    End Sub
    ''' <summary>
    ''' Each stored row's `value` is compared against every list item through `TextToValue.Equals`,
    ''' so a stored 7 selects the item whose `Record_No` is "7"; values with no matching item are
    ''' ignored.
    ''' </summary>
    Private Sub load_selected_types()
        Try
            Dim ds As DataSet = objws.fensavo_get_internal_activity_selection(StrCompany_id, StrCompany_key, strOwner, strType_type)
            If ds_is_valid(ds) Then
                For Each r As DataRow In ds.Tables(0).Rows
                    For i As Integer = 0 To lbxType.Items.Count - 1
                        If lbxType.Items.Item(i).Equals(r("value")) Then
                            lbxType.SetSelected(i, True)
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_selected_types, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_selected_machines()
        Try
            Dim ds As DataSet = objws.fensavo_get_internal_activity_selection(StrCompany_id, StrCompany_key, strOwner, strMachine_type)
            If ds_is_valid(ds) Then
                For Each r As DataRow In ds.Tables(0).Rows
                    For i As Integer = 0 To lbxMachine.Items.Count - 1
                        If lbxMachine.Items.Item(i).Equals(r("value")) Then
                            lbxMachine.SetSelected(i, True)
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_selected_machines, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_types()
        Try
            Dim ds As DataSet = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then

                lbxType.Items.Clear()
                ' A "-1" entry always sits first, at index 0, whenever the data is valid; if
                ' selected it is stored and returned like any other record number.
                lbxType.Items.Add(New TextToValue("-1", "<" + tlFensavo.Tl(4900) + ">"))

                For Each r As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(r("record_no")) And Not IsDBNull(r("description")) Then
                        lbxType.Items.Add(New TextToValue(r("record_no"), r("description")))
                    End If
                Next
            End If
            ' Runs even when the data set is invalid, so the list is left unselected either way.
            lbxType.UnSelectAll()

        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - load_type, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancel path: results are emptied so a caller reading them after closing sees no choice.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try

            TypeResult = ""
            MachineResult = ""
            Completed = False

            Me.Close()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - btnClear_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If a call outside the per-item blocks throws, the form stays open and `Completed` stays
    ''' unchanged.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            Dim item As TextToValue
            Dim typeAdded As Boolean = False
            Dim machineAdded As Boolean = False

            TypeResult = ""
            MachineResult = ""

            ' Both stored selections are cleared first so that the records created below replace,
            ' rather than add to, the previous choice.
            objws.fensavo_clear_internal_activity_selection(StrCompany_id, StrCompany_key, strOwner, strType_type)
            objws.fensavo_clear_internal_activity_selection(StrCompany_id, StrCompany_key, strOwner, strMachine_type)

            For i As Integer = 0 To lbxType.SelectedItems.Count - 1
                ' Per-item handling lets later items proceed when one fails; a failed create skips
                ' appending that item to the result string.
                Try
                    item = lbxType.SelectedItems.Item(i)
                    If item IsNot Nothing Then
                        objws.fensavo_create_internal_activity_selection(StrCompany_id, StrCompany_key, strOwner, strType_type, item.Record_No)
                        If typeAdded Then
                            ' With types "3" and "8" selected, `TypeResult` becomes `3;;8`; the
                            ' flag keeps a leading separator off the first entry.
                            TypeResult &= Separator
                        End If
                        TypeResult &= item.Record_No
                        typeAdded = True
                    End If
                Catch ex As Exception
                    logg("Exception in frmInternal_activities_type_chooser - btnOk_Click type_id, message: " & ex.Message)
                End Try
            Next

            For i As Integer = 0 To lbxMachine.SelectedItems.Count - 1
                Try
                    item = lbxMachine.SelectedItems.Item(i)
                    If item IsNot Nothing Then
                        objws.fensavo_create_internal_activity_selection(StrCompany_id, StrCompany_key, strOwner, strMachine_type, item.Record_No)
                        If machineAdded Then
                            MachineResult &= Separator
                        End If
                        MachineResult &= item.Record_No
                        machineAdded = True
                    End If
                Catch ex As Exception
                    logg("Exception in frmInternal_activities_type_chooser - btnOk_Click machine_id, message: " & ex.Message)
                End Try
            Next

            ' Set even if some individual items failed, since those failures are only logged.
            Completed = True

            Me.Close()

        Catch ex As Exception
            logg("Exception in frmInternal_activities_type_chooser - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' List-box item pairing a stored record number with display text; `ToString` supplies the text
    ''' the list box shows.
    ''' </summary>
    Private Class TextToValue
        Public Record_No As String
        Public Description As String

        Public Sub New(record_no As String, description As String)
            Me.Record_No = record_no
            Me.Description = description
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function

        ''' <summary>
        ''' Compares by `Record_No`; when `obj` is not a `TextToValue`, such as a raw database
        ''' value, the cast throws and the fallback compares against `obj.ToString`. If that also
        ''' throws, reference equality is used.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return DirectCast(obj, TextToValue).Record_No = Record_No
            Catch ex As Exception
                Try
                    Return Record_No = obj.ToString
                Catch ex2 As Exception
                    Return MyBase.Equals(obj)
                End Try
            End Try
        End Function
    End Class
End Class
