' Shows, in a grid, the operations list that the web service returns for one card and machine. The
' constructor stores the card and machine, then sets up the layout handler and size persistence,
' translates captions and loads the grid, in that order. Each step logs its own errors instead of
' raising them. Closing saves the control's size and location, then closes and disposes the parent
' form. The parent can read those saved values back through the two adjust functions.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucSF291
    Private ds_Data_source As New DataSet
    Public Property pCard_no As String
    Public Property pMachine_id As String
    Public Property pOwner As String
    ''' <summary>
    ''' Handle grid layout
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Stores size and location under the "ucSF291" name; adjust_parent_size and
    ''' adjust_parent_location read it, and the close button writes it.
    ''' </summary>
    Private objPersistance As New clsFormSizePersistance

    Public Sub New(ByVal card_no As String, ByVal machine_id As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        pCard_no = card_no
        pMachine_id = machine_id
        ' This must run before load_grid, which calls load_settings_to_grid on the handler created
        ' here.
        Call init_component()
        Call translate_form()
        Call load_grid()
    End Sub
    Private Sub init_component()
        Try
            lhLayout_handler = New Layout_Handler(gcOp_list)
            With lhLayout_handler
                .Owner = "ucSF291"
                .function_name = "ucSF291"
                .custom_overview_menu_name = "table"
                ' The default layout path is built from the process's current directory, so it
                ' changes with the directory the program was started from.
                .alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\default_SF291.xml"
            End With
            With objPersistance
                .pForm_name = "ucSF291"
                .pOwner = "ucSF291"
            End With
        Catch ex As Exception
            logg("Errors occurred in ucSF291, init_component, message : " & ex.Message)
        End Try
    End Sub
    Public Function adjust_parent_size() As Point
        ' The saved size comes back as a Point, so callers read the width from X and the height
        ' from Y.
        Return objPersistance.get_saved_size(600, 400)
    End Function
    Public Function adjust_parent_location() As Point
        Return objPersistance.get_saved_location()
    End Function

    Private Sub translate_form()
        Try

            btnClose.Text = tlFensavo.Tl(792)
            lblHeader.Text = tlFensavo.Tl(6102)
        Catch ex As Exception
            logg("Errors occurred in ucSF291, translate_form, message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_grid()
        Try

            'get operations list
            ds_Data_source = objws.fensavo_get_sf291_operationslist(StrCompany_id, StrCompany_key, pMachine_id, pCard_no)
            'check if server responds
            If ds_Data_source.Tables.Contains("call_status") Then
                ' Only the first status row is checked; status "2" shows a message and returns
                ' before the grid's data source is set.
                If ds_Data_source.Tables("call_status").Rows(0).Item("status") = "2" Then
                    show_three_second_message(tlFensavo.Tl(5479), Me)
                    Exit Sub
                End If
            End If
            'dump into grid
            gcOp_list.DataSource = ds_Data_source.Tables(0)
            Dim gvOperations As GridView = gcOp_list.ViewCollection(0)
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvOperations.Columns
                ' Every column starts hidden; the layout settings loaded next decide which ones
                ' show and what their titles are.
                column.Visible = False
            Next
            'make sure grid col title are updated according to eTouch preferences
            lhLayout_handler.load_settings_to_grid()
        Catch ex As Exception
            logg("Errors occurred in ucSF291, load_grid, message : " & ex.Message)
        End Try
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            'save session stuff
            objPersistance.pSave_size = Me.Size
            objPersistance.pSaved_location = Me.Location
            objPersistance.save()
        Catch ex As Exception
        End Try
        ' Any error while saving is swallowed, so the parent form still closes.
        Me.ParentForm.Close()
        Me.ParentForm.Dispose()
    End Sub

End Class
