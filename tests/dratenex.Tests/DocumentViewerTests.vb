' The document viewer of the machine terminal (uceTouch_Documentviewer), opened as ucSF302's
' show_documents opens it (FormFactory.Create with FensavoFactoryDocumentViewer, the selected order
' row and the machine) against the back-end stand-in (a temp copy of its shipped data folder plus
' the rows the test writes): special functions on for the machine (the stand-in answers each the
' same; 296 gives the order's drawing a row), the machine's documents in a base folder
' (get_object_touch_parameters, document_type "1"), and no answer for the manual links
' (get_manually_linked_files). Its grid is Friend, so it is reached by reflection.
Imports System.IO

<Collection("Working folder")>
Public Class DocumentViewerTests
    Implements IDisposable

    Private ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "documentviewer_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly documentFolder As String = Path.Combine(root, "documents")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldMachine As Object = modShared.GetField("strMachine_id").GetValue(Nothing)
    Private ReadOnly oldApp As Object = modStart.GetField("StrApp").GetValue(Nothing)
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private frmList As Form

    Public Sub New()
        CopyShippedData(dataFolder)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_special_function_state.txt"), "true")

        Dim parameters As DataSet = JsonAnswer(0, "OK")
        Dim touch As DataTable = parameters.Tables.Add("object_touch_parameters_view")
        touch.Columns.Add("document_type", GetType(String))
        touch.Columns.Add("document_base_folder", GetType(String))
        touch.Rows.Add("1", documentFolder)
        parameters.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_object_touch_parameters.xml"), XmlWriteMode.WriteSchema)

        Directory.CreateDirectory(documentFolder)
        File.WriteAllText(Path.Combine(documentFolder, "P-100_assembly.pdf"), "%PDF-1.4")
        Directory.SetCurrentDirectory(root)
    End Sub

    <Fact>
    Public Sub Without_manual_links_the_viewer_lists_the_base_folder_pdf_and_the_orders_drawing()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        ' The terminal of machine M1, as the etouch keyword starts it.
        modStart.GetField("StrApp").SetValue(Nothing, "fensavo_etouch")
        modShared.GetField("strMachine_id").SetValue(Nothing, "M1")

        ' The order row as ucSF302's grid holds it.
        Dim orders As New DataTable("start_wo")
        For Each column As String In {"card_no", "part_no", "op_number", "tool_id", "drawing"}
            orders.Columns.Add(column, GetType(String))
        Next
        orders.Rows.Add("C1001", "P-100", "10", "T7", "DRW-100-B")

        frmList = Global.dratenex.FormFactory.Create(New Global.dratenex.FensavoFactoryDocumentViewer(orders.Rows(0), "M1"))
        Dim viewer = CType(CType(frmList, Global.dratenex.frmFactory_form).FensavoUserControl, Global.dratenex.uceTouch_Documentviewer)
        frmList.Show()

        Assert.Contains("function_name=""get_manually_linked_files""", Journal(dataFolder))
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(viewer, "gvDocuments"), DevExpress.XtraGrid.Views.Grid.GridView)
        Dim shown As String() = Enumerable.Range(0, view.RowCount).Select(Function(h) CStr(view.GetRowCellValue(h, "document_text"))).ToArray()
        Assert.Equal({"P-100_assembly.pdf", "DRW-100-B"}, shown)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If frmList IsNot Nothing Then frmList.Dispose()
        modShared.GetField("strMachine_id").SetValue(Nothing, oldMachine)
        modStart.GetField("StrApp").SetValue(Nothing, oldApp)
        EndTest(server, oldFolder, root)
    End Sub

End Class
