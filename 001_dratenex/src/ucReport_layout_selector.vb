' Lets the user pick, edit and delete saved layouts for one named report. LoadLayouts disables the
' controls and fetches the layouts on a background worker. The completion handler then rebuilds
' the combo on the UI thread with a leading placeholder of ID -1, selects either the first entry
' or a record noted by NewLayoutHandler, and re-enables the controls. The edit button opens a
' layout editor for the current selection, passing any XML set through the xml property, and
' reloads and selects a newly saved record. The remove button deletes the chosen layout after
' confirmation and reloads.
Imports dratenex.modShared
Public Class ucReport_layout_selector
    Private strReport_name As String
    Private dsLayouts As DataSet
    ''' <summary>
    ''' Record number to select once the next load completes; -1 means none. The completion handler
    ''' resets it to -1 after using it.
    ''' </summary>
    Private intSelected_after_load As Integer = -1
    Private strXml As String = ""
    Public Property xml() As String
        Get
            Return strXml
        End Get
        Set(value As String)
            strXml = value
        End Set
    End Property


    Public Sub New(ByVal strReport_name As String)
        MyBase.New
        InitializeComponent()
        Me.strReport_name = strReport_name

    End Sub

    Public Property SelectedItem() As Integer
        Get
            Try
                ' Returns -1, the placeholder's ID, when nothing is selected or the item is not a
                ' TextToID.
                Return CType(cbeSelected_layout.SelectedItem, TextToID).ID
            Catch ex As Exception
                Return -1
            End Try


        End Get
        Set(value As Integer)
            cbeSelected_layout.SelectedItem = value
        End Set
    End Property
    Public Sub LoadLayouts()
        Try
            ' A call while a load is running is ignored, so only the in-flight result is shown.
            If bgwLoad_layouts.IsBusy = False Then
                btnEdit_layouts.Enabled = False
                cbeSelected_layout.Enabled = False
                Me.bgwLoad_layouts.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - LoadLayouts, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_layouts_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_layouts.DoWork
        Try
            ' Runs off the UI thread, so it only stores the DataSet in the field and leaves the
            ' controls to RunWorkerCompleted. If the call throws, dsLayouts keeps its previous
            ' value.
            dsLayouts = objws.fensavo_get_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name)
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - bgwLoad_layouts_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_layouts_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_layouts.RunWorkerCompleted
        Try
            Dim int_record_no As Integer
            Dim str_line_name As String
            cbeSelected_layout.Properties.Items.Clear()
            cbeSelected_layout.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(1032) & ">"))
            If modShared.ds_is_valid(dsLayouts) Then
                For Each dr As DataRow In dsLayouts.Tables(0).Rows
                    int_record_no = CInt(dr("record_no"))
                    str_line_name = IIf(IsDBNull(dr("layout_name")), "", dr("layout_name"))
                    ' Rows with a null or empty layout_name are skipped, so those records never
                    ' appear in the list.
                    If String.IsNullOrEmpty(str_line_name) = False Then cbeSelected_layout.Properties.Items.Add(New TextToID(int_record_no, str_line_name))
                Next
            End If

            If intSelected_after_load = -1 Then
                cbeSelected_layout.SelectedIndex = 0
            Else
                ' The record number is assigned directly as the selected item, then cleared so
                ' later loads fall back to index 0.
                cbeSelected_layout.SelectedItem = intSelected_after_load
                intSelected_after_load = -1

            End If
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - bgwLoad_layouts_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Runs in Finally, so the controls are re-enabled even when rebuilding the list
            ' throws.
            btnEdit_layouts.Enabled = True
            cbeSelected_layout.Enabled = True
        End Try

    End Sub

    Private Sub btnEdit_layouts_Click(sender As Object, e As EventArgs) Handles btnEdit_layouts.Click
        Try
            Dim rle As New clsReport_layout_editor(strReport_name, SelectedItem)
            ' An empty xml leaves the editor without a schema.
            If strXml <> "" Then rle.SetXmlSchema(strXml)
            ' The handler is attached per editor instance, so each editor's save triggers one
            ' reload.
            AddHandler rle.NewLayoutSaved, AddressOf NewLayoutHandler
            rle.Edit()
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - btnEdit_layouts_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub NewLayoutHandler(record_no As Integer)
        Try
            intSelected_after_load = record_no
            Me.LoadLayouts()
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - NewLayoutHandler, message: " & ex.Message)
        End Try
    End Sub
    Public Sub updateMargin()
        Try
            Me.Margin = New Padding(0)
            Me.tblpMain.Margin = New Padding(0)


            Me.btnEdit_layouts.Margin = New Padding(0)
            Me.btnRemove_layout.Margin = New Padding(0)
            Me.cbeSelected_layout.Margin = New Padding(0)
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - updateMargin, message: " & ex.Message)
        End Try

    End Sub



    Private Sub btnRemove_layout_Click(sender As Object, e As EventArgs) Handles btnRemove_layout.Click
        Try
            If cbeSelected_layout.Properties.Items.Count > 0 Then
                Dim intSelected_id As Integer = CType(cbeSelected_layout.SelectedItem, TextToID).ID
                Dim strSelected_name As String = CType(cbeSelected_layout.SelectedItem, TextToID).text
                ' IDs of 0 or less, including the -1 placeholder, are never offered for deletion.
                If intSelected_id > 0 Then
                    If MsgBox(tlFensavo.Tl(2380) & " " & strSelected_name, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If objws.fensavo_remove_devexpress_report_layout(StrCompany_id, StrCompany_key, intSelected_id) = True Then
                            ' The worker is started directly rather than through LoadLayouts, so
                            ' the controls stay enabled during this reload. A removal that returns
                            ' False reloads nothing.
                            If Me.bgwLoad_layouts.IsBusy = False Then Me.bgwLoad_layouts.RunWorkerAsync()
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - btnRemove_layout_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
