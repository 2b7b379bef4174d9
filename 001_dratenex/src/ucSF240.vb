' Shows a grid of SF240 alternatives for one machine, fetched from the web service, and lets the
' user fill a warehouse text box by clicking a row or typing on an on-screen keyboard form. OK
' trims that text into return_value, sends it to the service to create a record, and always closes
' the hosting form. Cancel clears return_value. The constructor must set the machine id and load
' translations before the grid and layout handler are built, because both use them.
Imports DevExpress.XtraGrid.Views

Public Class ucSF240
    ''' <summary>
    ''' Set only by the constructor. It is used in both web service calls and as the layout
    ''' handler's owner.
    ''' </summary>
    Dim strMachine_id As String = ""
    Dim strEntered_warehouse As String = ""
    <System.Runtime.InteropServices.DllImport("kernel32", setlasterror:=True)>
    Public Shared Function Wow64DisableWow64FsRedirection(ByRef oldvalue As Long) As Boolean
    End Function
    <System.Runtime.InteropServices.DllImport("kernel32", setlasterror:=True)>
    Public Shared Function Wow64EnableWow64FsRedirection(ByRef oldvalue As Long) As Boolean
    End Function
    Private WithEvents lhLayout_handler As Layout_Handler
    Dim osk As String = "C:\Windows\System32\osk.exe"
    Public pOSK As Process = Nothing
    ''' <summary>
    ''' The host reads this after its form closes. It is empty after Cancel and holds the trimmed
    ''' text after OK, even when the service call fails.
    ''' </summary>
    Public return_value As String = ""
    Dim posk_id As Long
    Dim keyboard_language As String = ""
    Dim ttTable As New Translate_Tables

    Public Property keyboardLanguage As String
        Get
            Return keyboard_language
        End Get
        Set(ByVal value As String)
            keyboard_language = value
        End Set
    End Property
    Public Sub New(machine_id As String)
        MyBase.New

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        strMachine_id = machine_id
        ' Must run before initialize_grid, which translates every column caption through ttTable.
        ttTable.load_translation()

        translate_form()

        initialize_grid()
        initialize_layout_handler()

    End Sub
    Private Sub translate_form()
        Try
            ' Any failure is swallowed, so the buttons then keep their designer text.
            btnCancel.Text = tlFensavo.Tl(484) 'Cancel
            btnOk.Text = tlFensavo.Tl(1514)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub initialize_layout_handler()
        Try
            lhLayout_handler = New Layout_Handler(gcSF240)
            lhLayout_handler.Owner = strMachine_id
            lhLayout_handler.function_name = "SF240"
            lhLayout_handler.custom_overview_menu_name = "table"
            lhLayout_handler.Show_Layout = False
        Catch ex As Exception
            logg("Errors occurred in ucSF240, initialize_layout_handler, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub initialize_grid()
        Dim ds As New DataSet
        Try

            ds = objws.fensavo_get_SF240_alternatives(StrCompany_id, StrCompany_key, strMachine_id)
            ' If the dataset is not valid, the grid stays unbound and nothing is logged.
            If ds_is_valid(ds) Then
                gcSF240.DataSource = ds.Tables(0)
                For Each objColumn As DevExpress.XtraGrid.Columns.GridColumn In gvGridview.Columns
                    Select Case objColumn.Name
                        ' Columns are matched by Name for hiding, but captions are translated by
                        ' FieldName. Hidden columns get a caption too.
                        Case "colrecord_no", "colcompany_id", "colmachine_id" 'Hide uneccessary columns
                            objColumn.Visible = False
                        Case Else
                            objColumn.Visible = True
                    End Select
                    objColumn.Caption = ttTable.translate(objColumn.FieldName)
                Next objColumn
            End If
        Catch ex As Exception
            logg("Errors occurred in ucSF240, initalize_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub GridView1_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvGridview.RowClick
        Try
            If e.RowHandle <> -1 Then
                ' A DBNull or missing cell gives an empty text.
                txtWarehouse.Text = Convert.ToString(gvGridview.GetRowCellValue(e.RowHandle, "storage_area"))
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtWarehouse_Click(sender As Object, e As EventArgs) Handles txtWarehouse.Click
        Keyboard_Show()
    End Sub
    Public Sub Keyboard_Show()
        Dim answer As String = ""

        Try
            Dim frmKeyboard As New frmKeyboard

            ' keyboard_language is empty unless the host set keyboardLanguage before the text box
            ' was clicked.
            frmKeyboard.show_input_form(answer, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", tlFensavo.Tl(5208), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, keyboard_language, False)
            txtWarehouse.Text = answer
        Catch ex As Exception
            logg("Exception occurred in ucSF240, Keyboard_Show, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            ' return_value is assigned before the service call, so the host sees the typed value
            ' even if the call throws.
            return_value = Trim(txtWarehouse.Text)
            ' UCase makes the check case-insensitive: a reply of "ok" counts as success, and any
            ' other reply shows the message.
            Dim result As String = UCase(objws.fensavo_create_sf240_record(StrCompany_id, StrCompany_key, strMachine_id, return_value))
            If result <> "OK" Then
                show_three_second_message(tlFensavo.Tl(4065), Me, Nothing, 5)
            End If

        Catch ex As Exception
            logg("Exception occurred in ucSF240, btnOk_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally

            ' Runs on success, a failed reply, or an exception alike. ParentForm is Nothing if the
            ' control is not hosted in a form.
            ParentForm.Close()

        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' An OK with a blank text box also leaves return_value empty, so the host cannot tell it
        ' apart from Cancel by this value alone.
        return_value = ""
        ParentForm.Close()
    End Sub

    Private Sub ucSF240_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

    End Sub

    Private Sub ucSF240_LostFocus(sender As Object, e As EventArgs) Handles MyBase.LostFocus

    End Sub
End Class
