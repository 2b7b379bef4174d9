' Lets a user design report layouts against the company's machine, tool and machine-status data,
' and show a saved layout filled with that data. get_data_set gathers four web-service results
' into one DataSet under fixed table names. The two designer handlers write that DataSet's XML
' schema into a new report_template, so its tables and columns appear as fields while designing.
' The create handler loads a chosen .repx layout, binds the same DataSet, builds the document and
' opens a ribbon preview. Each handler logs any exception instead of letting it escape.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel
Imports System.IO
Imports System.Text

Public Class frmReport_creator
  ''' <summary>
  ''' Each service call returns a DataSet, and only its first table is used. That table is renamed
  ''' so layouts can refer to it by a stable name. It is then copied, because a DataTable can belong
  ''' to only one DataSet.
  ''' </summary>
  Private Function get_data_set() As DataSet
    Dim oDS_as_single As DataSet
    Dim oDS As New DataSet
    '-----------------------------------------------------------------------------
    'get machine list
    oDS_as_single = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
    oDS_as_single.Tables(0).TableName = "machines"
    'add machine list to ds
    oDS.Tables.Add(oDS_as_single.Tables(0).Copy())
    '-----------------------------------------------------------------------------
    'get tool data
    oDS_as_single = objws.fensavo_get_tools(StrCompany_id, StrCompany_key)
    oDS_as_single.Tables(0).TableName = "tools"
    'add list to ds
    oDS.Tables.Add(oDS_as_single.Tables(0).Copy())
    '-----------------------------------------------------------------------------
    'get 100 machine statuses
    oDS_as_single = objws.fensavo_get_machine_status_16_1_89(StrCompany_id, StrCompany_key, "100")
    ' This call and the next differ only in the status argument, "100" or "110". Their tables need
    ' distinct names because a DataSet rejects a second table with the same name.
    oDS_as_single.Tables(0).TableName = "machine_status_100"
    'add to ds
    oDS.Tables.Add(oDS_as_single.Tables(0).Copy())
    '-----------------------------------------------------------------------------
    'get 110 machine statuses
    oDS_as_single = objws.fensavo_get_machine_status_16_1_89(StrCompany_id, StrCompany_key, "110")
    oDS_as_single.Tables(0).TableName = "machine_status_110"
    'add to ds
    oDS.Tables.Add(oDS_as_single.Tables(0).Copy())
    '-----------------------------------------------------------------------------
    Return oDS
  End Function
  Private Sub btnRibbon_designer_Click(sender As Object, e As EventArgs) Handles btnRibbon_designer.Click
    Try
      Dim oReport As New report_template()

      Dim ds_data As DataSet = get_data_set()


      Dim schemaBuilder = New StringBuilder()
      Dim schemaWriter = New StringWriter(schemaBuilder)
      ' The schema is serialized to a string so the designer lists the four tables and their
      ' columns as bindable fields.
      ds_data.WriteXmlSchema(schemaWriter)
      oReport.DataSourceSchema = schemaWriter.ToString()
      ' The ribbon designer also receives the data itself, not just its schema.
      oReport.DataSource = ds_data

      Dim reportDesignTool As ReportDesignTool = New ReportDesignTool(oReport)
      reportDesignTool.ShowRibbonDesigner()
    Catch ex As Exception
      logg("Exception in frmReport_creator - ribbon designer, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  Private Sub btnStandard_designer_Click(sender As Object, e As EventArgs) Handles btnStandard_designer.Click
    Try
      Dim oReport As New report_template()


      Dim ds_data As DataSet = get_data_set()

      Dim schemaBuilder = New StringBuilder()
      Dim schemaWriter = New StringWriter(schemaBuilder)
      ds_data.WriteXmlSchema(schemaWriter)
      oReport.DataSourceSchema = schemaWriter.ToString()

      Dim reportDesignTool As ReportDesignTool = New ReportDesignTool(oReport)
      reportDesignTool.ShowDesigner()
    Catch ex As Exception
      logg("Exception in frmReport_creator - standard designer, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  Private Sub btnCreate_report_Click(sender As Object, e As EventArgs) Handles btnCreate_report.Click
    Try
      Dim fd As OpenFileDialog = New OpenFileDialog()
      fd.Filter = "Rapportfiler | *.repx"
      fd.InitialDirectory = "C:\Users\reportuser\Desktop\fensavo_report_creator"
      fd.ShowDialog()
      ' Cancelling the dialog leaves FileName empty, so nothing is loaded or fetched.
      If String.IsNullOrEmpty(fd.FileName) = False Then
        Dim report As report_template = New report_template()
        report.LoadLayout(fd.FileName)

        Dim ds_data As DataSet = get_data_set()

        ' The layout binds by table name, so it matches only if it was designed against the names
        ' set in get_data_set.
        report.DataSource = ds_data

        ' Assign the data source.

        ' Create a report document.
        report.CreateDocument()

        ' Display the document loaded with data to the Print Preview window.
        Dim ReportPrintTool = New ReportPrintTool(report, False)
        ReportPrintTool.ShowRibbonPreview(UserLookAndFeel.Default)
      End If
    Catch ex As Exception
      logg("Exception in frmReport_creater - create report click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try


  End Sub
End Class
