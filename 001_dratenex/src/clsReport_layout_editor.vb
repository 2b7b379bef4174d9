' Opens the DevExpress end-user report designer for one report chosen by name, optionally with a
' stored layout, and saves edited layouts back through objws. Edit builds the report with
' GetReport, loads the stored layout bytes when a record number was given, applies an XML data
' source schema and shows the designer. When the design panel loads, a SaveCommandHandler takes
' over save, save-as and closing. A save-as that creates a new record raises NewLayoutSaved, which
' the outer class forwards to its own listeners.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.Native
Imports DevExpress.XtraBars
Public Class clsReport_layout_editor
    Private strReport_name As String
    Private intLayout_record_no As Integer
    Private repReport As XtraReport
    Private mdiController As XRDesignMdiController
    Private strXmlSchema As String = ""

    Public Event NewLayoutSaved(record_no As Integer)


    ''' <summary>
    ''' -1 means no stored layout: Edit skips the layout lookup, and the first save asks for a name
    ''' and creates a new record.
    ''' </summary>
    Public Sub New(strReport_name As String, Optional intLayout_record_no As Integer = -1)
        Me.strReport_name = strReport_name
        Me.intLayout_record_no = intLayout_record_no
    End Sub

    ''' <summary>
    ''' GetReport must run before GetXmlSchema, because for production_report_detailed GetReport
    ''' stores the report's own schema in the strXmlSchema field that GetXmlSchema returns. An
    ''' unknown report name gives Nothing and no designer is shown; any exception is logged and
    ''' nothing opens.
    ''' </summary>
    Public Sub Edit()
        Try
            repReport = GetReport()
            Dim strXmlSchema As String = GetXmlSchema()
            If repReport IsNot Nothing Then
                Dim ds = New DataSet
                If intLayout_record_no <> -1 Then
                    ds = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intLayout_record_no)
                End If
                logg("applying layout")
                ' The layout bytes come from the first row's report_layout column, and the stream
                ' is rewound before LoadLayout reads it.
                If ds_is_valid(ds) Then
                    Dim bytes As Byte() = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("report_layout")), Nothing, ds.Tables(0).Rows(0).Item("report_layout"))
                    Dim stream As New IO.MemoryStream(bytes)
                    stream.Position = 0
                    repReport.LoadLayout(stream)

                End If
                logg("layout applied")
                ' A Nothing or empty schema leaves the report's own DataSourceSchema unchanged.
                If Not String.IsNullOrEmpty(strXmlSchema) Then
                    repReport.DataSourceSchema = strXmlSchema
                End If
                logg("schema applied")
                Dim repView As New ReportDesignTool(repReport)
                mdiController = repView.DesignForm.DesignMdiController
                ' The save handler can only be attached once a design panel exists, so it is added
                ' from this event rather than here.
                AddHandler mdiController.DesignPanelLoaded, AddressOf mdiController_DesignPanelLoaded
                logg("pre-show")
                repView.ShowDesigner()
            End If


        Catch ex As Exception
            logg("Exception in clsReport_layout_editor - Edit, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Maps each known report name to a new report object, and some of them get
    ''' replace_text_with_tags set. Two names share one report class, and any name not listed
    ''' returns Nothing.
    ''' </summary>
    Private Function GetReport() As XtraReport
        Dim rep As XtraReport = Nothing
        Select Case strReport_name
            Case "checklist_numerical_values"
                rep = New fensavo_report_checklist_numerical_values
            Case "log_book_list"
                rep = New fensavo_report_log_book_list2() With {
                        .replace_text_with_tags = True
                        }
            Case "machine_hours_2"
                rep = New fensavo_report_machine_hour_2
            Case "material_reciept"
                rep = New fensavo_report_material_recipt
            Case "oee_per_month"
                rep = New fensavo_report_oee_per_month
            Case "performance_deviation_list"
                rep = New fensavo_report_performance_deviation_list() With {
                .replace_text_with_tags = True
                }
            Case "pallet_flag"
                rep = New fensavo_report_pallet_flag
            Case "production_setting_report"
                rep = New fensavo_report_production_setting() With {
                .replace_text_with_tags = True
                }
            Case "production_report_2"
                rep = New fensavo_report_production_dep_2
            Case "production_report_detailed"
                Dim rep_detailed As New fensavo_report_production_report_detailed
                strXmlSchema = rep_detailed.DataSourceSchema
                rep = rep_detailed
            Case "production_report_machine"
                rep = New fensavo_report_production_report_machine2
            Case "production_report_machine_statistics"
                rep = New fensavo_report_production_report_machine_statistics2
            Case "production_report_part_per_day"
                rep = New fensavo_report_production_report_parts_per_day
            Case "production_report_work_order"
                rep = New fensavo_report_production_report_work_order
            Case "scrap_visualisation"
                rep = New fensavo_report_scrap_visualisation
            Case "stop_list_2"
                rep = New fensavo_report_stop_list_2
            Case "tak_material_2"
                rep = New fensavo_report_data_machine_hour_3
            Case "time_distribution_department_list"
                rep = New fensavo_report_time_per_stopreason_2
            Case "time_distribution_department_list_2"
                rep = New fensavo_report_time_per_stopreason_2
            Case "tool_2"
                rep = New fensavo_report_tool_list_2
        End Select
        Return rep
    End Function
    ''' <summary>
    ''' Only four names get a schema. production_setting_report asks objws, and the other three
    ''' return the strXmlSchema field; for material_reciept and pallet_flag that field must be
    ''' filled by SetXmlSchema before Edit. Every other name, or an exception, gives Nothing.
    ''' </summary>
    Private Function GetXmlSchema() As String
        Try
            Select Case strReport_name
                Case "material_reciept"
                    Return strXmlSchema
                Case "production_setting_report"
                    Return objws.fensavo_get_production_settings_report_data_source_schema(StrCompany_id, StrCompany_key)
                Case "pallet_flag"
                    Return strXmlSchema
                Case "production_report_detailed"
                    Return strXmlSchema
            End Select
        Catch ex As Exception
            logg("Exception in clsReport_layout_editor - GetXmlSchema, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    Public Sub SetXmlSchema(xmlSchema As String)
        strXmlSchema = xmlSchema
    End Sub
    ''' <summary>
    ''' Runs for each design panel and wires in a fresh save handler bound to that panel and to the
    ''' record number known when the editor was created.
    ''' </summary>
    Private Sub mdiController_DesignPanelLoaded(sender As Object, e As DesignerLoadedEventArgs)
        Dim panel As XRDesignPanel = sender
        Dim report_save = New SaveCommandHandler(panel, intLayout_record_no, strReport_name)
        AddHandler report_save.NewLayoutSaved, AddressOf NewLayoutSavedHandler
        panel.AddCommandHandler(report_save)
    End Sub

    Private Sub NewLayoutSavedHandler(record_no As Integer)
        RaiseEvent NewLayoutSaved(record_no)
    End Sub

    ''' <summary>
    ''' Replaces the designer's own save behaviour so that layouts are stored through objws rather
    ''' than written to files.
    ''' </summary>
    Private Class SaveCommandHandler
        Implements ICommandHandler
        Private panel As XRDesignPanel
        Private strReport_name As String
        Private intLayout_record_no As Integer
        Public Sub New(panel As XRDesignPanel, intLayout_record_no As Integer, strReport_name As String)
            Me.panel = panel
            Me.strReport_name = strReport_name
            Me.intLayout_record_no = intLayout_record_no
        End Sub
        Public Event NewLayoutSaved(record_no As Integer)

        ''' <summary>
        ''' Closing the designer also runs Save, so a layout without a record number prompts for a
        ''' name on close.
        ''' </summary>
        Public Sub HandleCommand(command As ReportCommand, args() As Object) Implements ICommandHandler.HandleCommand
            If command = ReportCommand.SaveFile Then
                Save()
            ElseIf command = ReportCommand.SaveFileAs Then
                SaveAs()
            ElseIf command = ReportCommand.Closing Then
                Save()
            End If

        End Sub

        ''' <summary>
        ''' Claims the listed commands by setting useNextHandler to False and returning True; every
        ''' other command passes on to the next handler.
        ''' </summary>
        Public Function CanHandleCommand(command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean Implements ICommandHandler.CanHandleCommand
            useNextHandler = command <> ReportCommand.SaveFile AndAlso command <> ReportCommand.SaveFileAs AndAlso command <> CType(14, ReportCommand) AndAlso command <> ReportCommand.Closing
            Return Not useNextHandler
        End Function

        ''' <summary>
        ''' With no record number this falls back to SaveAs; otherwise it overwrites the existing
        ''' record with the current layout bytes. Only a successful update marks the report as
        ''' saved, so the designer's unsaved-change state stays accurate.
        ''' </summary>
        Private Sub Save()
            Try
                If intLayout_record_no = -1 Then
                    SaveAs()
                Else
                    Dim stream_save As New IO.MemoryStream()
                    panel.Report.SaveLayout(stream_save)
                    stream_save.Position = 0
                    If objws.fensavo_update_devexpress_report_layout(StrCompany_id, StrCompany_key, intLayout_record_no, strReport_name, stream_save.ToArray()) Then
                        panel.ReportState = ReportState.Saved
                        MsgBox("Layout är sparad", MsgBoxStyle.Information, "Layout")
                    Else
                        MsgBox("Misslyckades med att spara layout", MsgBoxStyle.Exclamation, "Layout")
                    End If

                End If
            Catch ex As Exception
                ' Exceptions are logged, and the user is told that the save failed.
                logg("Exception in clsReport_layout_editor - save, message: " & ex.Message)
                MsgBox("Misslyckades med att spara layout", MsgBoxStyle.Exclamation, "Layout")
            End Try

        End Sub
        ''' <summary>
        ''' An empty or cancelled name stops without saving. A returned record number other than -1
        ''' means success, and the number is kept so later Save calls update that record instead of
        ''' creating another. NewLayoutSaved then carries the number to the outer class.
        ''' </summary>
        Private Sub SaveAs()
            Try
                Dim name = DevExpress.XtraEditors.XtraInputBox.Show("Enter layout name", "Layout", "")
                If Not String.IsNullOrEmpty(name) Then

                    Dim stream_save As New IO.MemoryStream()
                    panel.Report.SaveLayout(stream_save)
                    stream_save.Position = 0
                    ' An empty layout stream is not sent, and no message is shown.
                    If stream_save.Length > 0 Then
                        Dim intRecord_no As Integer = -1
                        intRecord_no = objws.fensavo_save_devexpress_report_layout(StrCompany_id, StrCompany_key, name, strReport_name, stream_save.ToArray())
                        If intRecord_no <> -1 Then
                            panel.ReportState = ReportState.Saved
                            Me.intLayout_record_no = intRecord_no
                            RaiseEvent NewLayoutSaved(intRecord_no)
                            MsgBox("Layout är sparad", MsgBoxStyle.Information, "Layout")
                        Else
                            MsgBox("Misslyckades med att spara layout", MsgBoxStyle.Exclamation, "Layout")
                        End If

                    End If
                End If
            Catch ex As Exception
                logg("Exception in clsReport_layout_editor - SaveAs, message: " & ex.Message)
                MsgBox("Misslyckades med att spara layout", MsgBoxStyle.Exclamation, "Layout")
            End Try

        End Sub
    End Class

End Class
