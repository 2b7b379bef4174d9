Partial Public Class fensavo_report_setup_time_per_tool_2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim query1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_setup_time_per_tool_2))
        Dim query2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim xrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary38 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_note = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_list = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.lblType = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghSettings = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.cfSUP = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfTot_setup_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfUp_time_gross = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfUp_time_net = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfDown_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.ghDetail_description = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.xrlblTool = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetuptype = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblStart_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblFirst_piece = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblEnd_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblNet_up = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblGross = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_up = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_down = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_planned = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_time_consumed = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrlblSetup_note_header = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblTot_for = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSetup_ammount = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSetup_part = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustom_percentage = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSumma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMedel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMedian = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTot_report = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_ammount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_avg = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_median = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.gfSum = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.CalculatedField1 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel6, Me.XrLabel7, Me.XrLabel23, Me.XrLabel24, Me.XrLabel25, Me.XrLabel45, Me.XrLabel46, Me.XrLabel47, Me.XrLabel48, Me.XrLabel49, Me.XrLabel50, Me.XrLabel51, Me.xrlblSetup_note})
        Me.Detail.HeightF = 15.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.tool_id")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(75.92905!, 15.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrTableCell1"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.machine_id")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(75.92905!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(53.01238!, 15.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrTableCell2"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.setup_type_description")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(128.9414!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(51.9707!, 15.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrTableCell3"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.op_start_time", "{0:yy-MM-dd HH:mm}")})
        Me.XrLabel23.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(180.9121!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(91.55405!, 15.0!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UsePadding = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "XrTableCell4"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.op_first_piece_time", "{0:yy-MM-dd HH:mm}")})
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(272.4662!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(103.5335!, 15.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UsePadding = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "XrTableCell5"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.op_end_time", "{0:yy-MM-dd HH:mm}")})
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(375.9997!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(91.0329!, 15.0!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UsePadding = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "XrTableCell6"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net", "{0:0.00}")})
        Me.XrLabel45.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(467.0326!, 0.0!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(79.05405!, 15.0!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UsePadding = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "XrTableCell7"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel46
        '
        Me.XrLabel46.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross", "{0:0.00}")})
        Me.XrLabel46.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(546.0867!, 0.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(73.84576!, 15.0!)
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UsePadding = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "XrTableCell8"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfSUP", "{0:0.0}")})
        Me.XrLabel47.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(619.9324!, 0.0!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(49.88736!, 15.0!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UsePadding = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "XrTableCell9"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time", "{0:0.00}")})
        Me.XrLabel48.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(669.8198!, 0.0!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(67.68011!, 15.0!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UsePadding = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = "XrTableCell10"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time", "{0:0.00}")})
        Me.XrLabel49.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(737.4999!, 0.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(69.59457!, 15.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UsePadding = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "XrTableCell11"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel50
        '
        Me.XrLabel50.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time", "{0:0.00}")})
        Me.XrLabel50.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(807.0945!, 0.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(65.51239!, 15.0!)
        Me.XrLabel50.StylePriority.UseBorders = False
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UsePadding = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = "XrTableCell12"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time", "{0:0.00}")})
        Me.XrLabel51.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(884.0654!, 0.0!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(80.55499!, 15.0!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UsePadding = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        Me.XrLabel51.Text = "XrTableCell13"
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrlblSetup_note
        '
        Me.xrlblSetup_note.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_note.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.setup_note")})
        Me.xrlblSetup_note.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_note.LocationFloat = New DevExpress.Utils.PointFloat(975.0369!, 0.0!)
        Me.xrlblSetup_note.Name = "xrlblSetup_note"
        Me.xrlblSetup_note.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_note.SizeF = New System.Drawing.SizeF(133.963!, 15.0!)
        Me.xrlblSetup_note.StylePriority.UseBorders = False
        Me.xrlblSetup_note.StylePriority.UseFont = False
        Me.xrlblSetup_note.StylePriority.UsePadding = False
        Me.xrlblSetup_note.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_note.Text = "XrTableCell14"
        Me.xrlblSetup_note.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.lblCompany, Me.XrPageInfo1, Me.lblTitle, Me.lblCreated_date, Me.XrLine1})
        Me.PageHeader.HeightF = 99.62498!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(704.208!, 17.79167!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 74.54166!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(1027.15!, 22.99999!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1037.15!, 74.54166!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(61.84998!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(10.00011!, 38.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1089.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "setup time per tool"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(964.6201!, 0.0!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(134.3798!, 17.79167!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54165!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(10.0002!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(365.9995!, 24.99999!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(737.5!, 25.0!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(361.5001!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: ? - ?"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(10.0002!, 25.0!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(365.9998!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDepartment
        '
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(375.9997!, 0.0!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(361.5001!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(737.4996!, 0.0!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(361.5002!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine_list
        '
        Me.lblMachine_list.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine_list.LocationFloat = New DevExpress.Utils.PointFloat(375.9999!, 25.0!)
        Me.lblMachine_list.Name = "lblMachine_list"
        Me.lblMachine_list.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_list.SizeF = New System.Drawing.SizeF(361.5!, 25.0!)
        Me.lblMachine_list.StylePriority.UseFont = False
        Me.lblMachine_list.StylePriority.UseTextAlignment = False
        Me.lblMachine_list.Text = "Maskin: 100 - B200"
        Me.lblMachine_list.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool
        '
        Me.lblTool.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool.LocationFloat = New DevExpress.Utils.PointFloat(10.00041!, 50.0!)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool.SizeF = New System.Drawing.SizeF(365.9995!, 25.0!)
        Me.lblTool.StylePriority.UseFont = False
        Me.lblTool.StylePriority.UseTextAlignment = False
        Me.lblTool.Text = "Verktyg"
        Me.lblTool.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "xmlSchema_setup_per_tool"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        columnExpression1.ColumnName = "company_id"
        table1.Name = "report_setup_history"
        columnExpression1.Table = table1
        column1.Expression = columnExpression1
        columnExpression2.ColumnName = "machine_id"
        columnExpression2.Table = table1
        column2.Expression = columnExpression2
        columnExpression3.ColumnName = "tool_id"
        columnExpression3.Table = table1
        column3.Expression = columnExpression3
        columnExpression4.ColumnName = "card_no"
        columnExpression4.Table = table1
        column4.Expression = columnExpression4
        columnExpression5.ColumnName = "setup_type"
        columnExpression5.Table = table1
        column5.Expression = columnExpression5
        columnExpression6.ColumnName = "setup_type_description"
        columnExpression6.Table = table1
        column6.Expression = columnExpression6
        columnExpression7.ColumnName = "op_start_time"
        columnExpression7.Table = table1
        column7.Expression = columnExpression7
        columnExpression8.ColumnName = "op_first_piece_time"
        columnExpression8.Table = table1
        column8.Expression = columnExpression8
        columnExpression9.ColumnName = "part_no"
        columnExpression9.Table = table1
        column9.Expression = columnExpression9
        columnExpression10.ColumnName = "part_description"
        columnExpression10.Table = table1
        column10.Expression = columnExpression10
        columnExpression11.ColumnName = "planned_setup_time"
        columnExpression11.Table = table1
        column11.Expression = columnExpression11
        columnExpression12.ColumnName = "setup_note"
        columnExpression12.Table = table1
        column12.Expression = columnExpression12
        columnExpression13.ColumnName = "setup_up_time_net"
        columnExpression13.Table = table1
        column13.Expression = columnExpression13
        columnExpression14.ColumnName = "setup_down_time"
        columnExpression14.Table = table1
        column14.Expression = columnExpression14
        columnExpression15.ColumnName = "op_end_time"
        columnExpression15.Table = table1
        column15.Expression = columnExpression15
        columnExpression16.ColumnName = "week_number"
        columnExpression16.Table = table1
        column16.Expression = columnExpression16
        columnExpression17.ColumnName = "up_time_gross"
        columnExpression17.Table = table1
        column17.Expression = columnExpression17
        columnExpression18.ColumnName = "setup_util_grade"
        columnExpression18.Table = table1
        column18.Expression = columnExpression18
        columnExpression19.ColumnName = "normal_time"
        columnExpression19.Table = table1
        column19.Expression = columnExpression19
        columnExpression20.ColumnName = "shift"
        columnExpression20.Table = table1
        column20.Expression = columnExpression20
        query1.Columns.Add(column1)
        query1.Columns.Add(column2)
        query1.Columns.Add(column3)
        query1.Columns.Add(column4)
        query1.Columns.Add(column5)
        query1.Columns.Add(column6)
        query1.Columns.Add(column7)
        query1.Columns.Add(column8)
        query1.Columns.Add(column9)
        query1.Columns.Add(column10)
        query1.Columns.Add(column11)
        query1.Columns.Add(column12)
        query1.Columns.Add(column13)
        query1.Columns.Add(column14)
        query1.Columns.Add(column15)
        query1.Columns.Add(column16)
        query1.Columns.Add(column17)
        query1.Columns.Add(column18)
        query1.Columns.Add(column19)
        query1.Columns.Add(column20)
        query1.Name = "report_setup_history"
        query1.Tables.Add(table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {query1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "xmlSchema_setup_per_tool 1"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        columnExpression21.ColumnName = "company_id"
        table2.Name = "report_setup_history"
        columnExpression21.Table = table2
        column21.Expression = columnExpression21
        columnExpression22.ColumnName = "machine_id"
        columnExpression22.Table = table2
        column22.Expression = columnExpression22
        columnExpression23.ColumnName = "tool_id"
        columnExpression23.Table = table2
        column23.Expression = columnExpression23
        columnExpression24.ColumnName = "card_no"
        columnExpression24.Table = table2
        column24.Expression = columnExpression24
        columnExpression25.ColumnName = "setup_type"
        columnExpression25.Table = table2
        column25.Expression = columnExpression25
        columnExpression26.ColumnName = "setup_type_description"
        columnExpression26.Table = table2
        column26.Expression = columnExpression26
        columnExpression27.ColumnName = "op_start_time"
        columnExpression27.Table = table2
        column27.Expression = columnExpression27
        columnExpression28.ColumnName = "op_first_piece_time"
        columnExpression28.Table = table2
        column28.Expression = columnExpression28
        columnExpression29.ColumnName = "part_no"
        columnExpression29.Table = table2
        column29.Expression = columnExpression29
        columnExpression30.ColumnName = "part_description"
        columnExpression30.Table = table2
        column30.Expression = columnExpression30
        columnExpression31.ColumnName = "planned_setup_time"
        columnExpression31.Table = table2
        column31.Expression = columnExpression31
        columnExpression32.ColumnName = "setup_note"
        columnExpression32.Table = table2
        column32.Expression = columnExpression32
        columnExpression33.ColumnName = "setup_up_time_net"
        columnExpression33.Table = table2
        column33.Expression = columnExpression33
        columnExpression34.ColumnName = "setup_down_time"
        columnExpression34.Table = table2
        column34.Expression = columnExpression34
        columnExpression35.ColumnName = "op_end_time"
        columnExpression35.Table = table2
        column35.Expression = columnExpression35
        columnExpression36.ColumnName = "week_number"
        columnExpression36.Table = table2
        column36.Expression = columnExpression36
        columnExpression37.ColumnName = "up_time_gross"
        columnExpression37.Table = table2
        column37.Expression = columnExpression37
        columnExpression38.ColumnName = "setup_util_grade"
        columnExpression38.Table = table2
        column38.Expression = columnExpression38
        columnExpression39.ColumnName = "normal_time"
        columnExpression39.Table = table2
        column39.Expression = columnExpression39
        columnExpression40.ColumnName = "shift"
        columnExpression40.Table = table2
        column40.Expression = columnExpression40
        query2.Columns.Add(column21)
        query2.Columns.Add(column22)
        query2.Columns.Add(column23)
        query2.Columns.Add(column24)
        query2.Columns.Add(column25)
        query2.Columns.Add(column26)
        query2.Columns.Add(column27)
        query2.Columns.Add(column28)
        query2.Columns.Add(column29)
        query2.Columns.Add(column30)
        query2.Columns.Add(column31)
        query2.Columns.Add(column32)
        query2.Columns.Add(column33)
        query2.Columns.Add(column34)
        query2.Columns.Add(column35)
        query2.Columns.Add(column36)
        query2.Columns.Add(column37)
        query2.Columns.Add(column38)
        query2.Columns.Add(column39)
        query2.Columns.Add(column40)
        query2.Name = "report_setup_history"
        query2.Tables.Add(table2)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {query2})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblType.LocationFloat = New DevExpress.Utils.PointFloat(737.5!, 50.0!)
        Me.lblType.Name = "lblType"
        Me.lblType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblType.SizeF = New System.Drawing.SizeF(361.5002!, 25.0!)
        Me.lblType.StylePriority.UseFont = False
        Me.lblType.StylePriority.UseTextAlignment = False
        Me.lblType.Text = "Type"
        Me.lblType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ghSettings
        '
        Me.ghSettings.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.lblMachine_list, Me.lblZone, Me.lblDepartment, Me.lblCategory, Me.lblShift, Me.lblDate, Me.lblTool, Me.lblType})
        Me.ghSettings.HeightF = 77.08334!
        Me.ghSettings.Level = 2
        Me.ghSettings.Name = "ghSettings"
        '
        'cfSUP
        '
        Me.cfSUP.DataMember = "report_setup_history"
        Me.cfSUP.Expression = "Iif([up_time_gross] > 0,  [cfUp_time_net]/ [cfUp_time_gross], 0)"
        Me.cfSUP.Name = "cfSUP"
        '
        'cfTot_setup_time
        '
        Me.cfTot_setup_time.DataMember = "report_setup_history"
        Me.cfTot_setup_time.Expression = "([setup_up_time_net] + [setup_down_time]) / 3600"
        Me.cfTot_setup_time.Name = "cfTot_setup_time"
        '
        'cfUp_time_gross
        '
        Me.cfUp_time_gross.DataMember = "report_setup_history"
        Me.cfUp_time_gross.Expression = "[up_time_gross]/3600"
        Me.cfUp_time_gross.Name = "cfUp_time_gross"
        '
        'cfUp_time_net
        '
        Me.cfUp_time_net.DataMember = "report_setup_history"
        Me.cfUp_time_net.Expression = "[setup_up_time_net] / 3600"
        Me.cfUp_time_net.Name = "cfUp_time_net"
        '
        'cfDown_time
        '
        Me.cfDown_time.DataMember = "report_setup_history"
        Me.cfDown_time.Expression = "[setup_down_time] / 3600"
        Me.cfDown_time.Name = "cfDown_time"
        '
        'ghDetail_description
        '
        Me.ghDetail_description.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine7, Me.xrlblTool, Me.xrlblMachine, Me.xrlblSetuptype, Me.xrlblStart_time, Me.xrlblFirst_piece, Me.xrlblEnd_time, Me.xrlblNet_up, Me.xrlblGross, Me.xrlblSetup_up, Me.xrlblSetup_down, Me.xrlblSetup_total, Me.xrlblSetup_planned, Me.xrlblSetup_time_consumed, Me.xrlblSetup_note_header})
        Me.ghDetail_description.HeightF = 27.08333!
        Me.ghDetail_description.Level = 1
        Me.ghDetail_description.Name = "ghDetail_description"
        Me.ghDetail_description.RepeatEveryPage = True
        '
        'XrLine7
        '
        Me.XrLine7.LineWidth = 2
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(1109.0!, 2.083334!)
        '
        'xrlblTool
        '
        Me.xrlblTool.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblTool.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblTool.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.xrlblTool.Name = "xrlblTool"
        Me.xrlblTool.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblTool.SizeF = New System.Drawing.SizeF(75.92905!, 25.0!)
        Me.xrlblTool.StylePriority.UseBorders = False
        Me.xrlblTool.StylePriority.UseFont = False
        Me.xrlblTool.Text = "tool"
        '
        'xrlblMachine
        '
        Me.xrlblMachine.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblMachine.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblMachine.LocationFloat = New DevExpress.Utils.PointFloat(75.92905!, 0.0!)
        Me.xrlblMachine.Name = "xrlblMachine"
        Me.xrlblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblMachine.SizeF = New System.Drawing.SizeF(53.01238!, 25.0!)
        Me.xrlblMachine.StylePriority.UseBorders = False
        Me.xrlblMachine.StylePriority.UseFont = False
        Me.xrlblMachine.Text = "machine"
        '
        'xrlblSetuptype
        '
        Me.xrlblSetuptype.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetuptype.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetuptype.LocationFloat = New DevExpress.Utils.PointFloat(128.9414!, 0.0!)
        Me.xrlblSetuptype.Name = "xrlblSetuptype"
        Me.xrlblSetuptype.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetuptype.SizeF = New System.Drawing.SizeF(51.9707!, 25.0!)
        Me.xrlblSetuptype.StylePriority.UseBorders = False
        Me.xrlblSetuptype.StylePriority.UseFont = False
        Me.xrlblSetuptype.Text = "ställtyp"
        '
        'xrlblStart_time
        '
        Me.xrlblStart_time.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblStart_time.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblStart_time.LocationFloat = New DevExpress.Utils.PointFloat(180.9121!, 0.0!)
        Me.xrlblStart_time.Name = "xrlblStart_time"
        Me.xrlblStart_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblStart_time.SizeF = New System.Drawing.SizeF(91.55405!, 25.0!)
        Me.xrlblStart_time.StylePriority.UseBorders = False
        Me.xrlblStart_time.StylePriority.UseFont = False
        Me.xrlblStart_time.StylePriority.UseTextAlignment = False
        Me.xrlblStart_time.Text = "start time"
        Me.xrlblStart_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrlblFirst_piece
        '
        Me.xrlblFirst_piece.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblFirst_piece.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblFirst_piece.LocationFloat = New DevExpress.Utils.PointFloat(272.4662!, 0.0!)
        Me.xrlblFirst_piece.Name = "xrlblFirst_piece"
        Me.xrlblFirst_piece.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblFirst_piece.SizeF = New System.Drawing.SizeF(103.5336!, 25.0!)
        Me.xrlblFirst_piece.StylePriority.UseBorders = False
        Me.xrlblFirst_piece.StylePriority.UseFont = False
        Me.xrlblFirst_piece.StylePriority.UseTextAlignment = False
        Me.xrlblFirst_piece.Text = "GK"
        Me.xrlblFirst_piece.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrlblEnd_time
        '
        Me.xrlblEnd_time.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblEnd_time.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblEnd_time.LocationFloat = New DevExpress.Utils.PointFloat(375.9998!, 0.0!)
        Me.xrlblEnd_time.Name = "xrlblEnd_time"
        Me.xrlblEnd_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblEnd_time.SizeF = New System.Drawing.SizeF(91.03287!, 25.0!)
        Me.xrlblEnd_time.StylePriority.UseBorders = False
        Me.xrlblEnd_time.StylePriority.UseFont = False
        Me.xrlblEnd_time.StylePriority.UseTextAlignment = False
        Me.xrlblEnd_time.Text = "end time"
        Me.xrlblEnd_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrlblNet_up
        '
        Me.xrlblNet_up.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblNet_up.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblNet_up.LocationFloat = New DevExpress.Utils.PointFloat(467.0326!, 0.0!)
        Me.xrlblNet_up.Name = "xrlblNet_up"
        Me.xrlblNet_up.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblNet_up.SizeF = New System.Drawing.SizeF(79.05405!, 25.0!)
        Me.xrlblNet_up.StylePriority.UseBorders = False
        Me.xrlblNet_up.StylePriority.UseFont = False
        Me.xrlblNet_up.StylePriority.UseTextAlignment = False
        Me.xrlblNet_up.Text = "net"
        Me.xrlblNet_up.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrlblGross
        '
        Me.xrlblGross.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblGross.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblGross.LocationFloat = New DevExpress.Utils.PointFloat(546.0868!, 0.0!)
        Me.xrlblGross.Name = "xrlblGross"
        Me.xrlblGross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblGross.SizeF = New System.Drawing.SizeF(73.8457!, 25.0!)
        Me.xrlblGross.StylePriority.UseBorders = False
        Me.xrlblGross.StylePriority.UseFont = False
        Me.xrlblGross.StylePriority.UseTextAlignment = False
        Me.xrlblGross.Text = "gross"
        Me.xrlblGross.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrlblSetup_up
        '
        Me.xrlblSetup_up.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_up.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_up.LocationFloat = New DevExpress.Utils.PointFloat(619.9324!, 0.0!)
        Me.xrlblSetup_up.Name = "xrlblSetup_up"
        Me.xrlblSetup_up.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_up.SizeF = New System.Drawing.SizeF(49.88739!, 25.0!)
        Me.xrlblSetup_up.StylePriority.UseBorders = False
        Me.xrlblSetup_up.StylePriority.UseFont = False
        Me.xrlblSetup_up.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_up.Text = "SUP"
        Me.xrlblSetup_up.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrlblSetup_down
        '
        Me.xrlblSetup_down.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_down.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_down.LocationFloat = New DevExpress.Utils.PointFloat(669.8198!, 0.0!)
        Me.xrlblSetup_down.Name = "xrlblSetup_down"
        Me.xrlblSetup_down.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_down.SizeF = New System.Drawing.SizeF(67.67999!, 25.0!)
        Me.xrlblSetup_down.StylePriority.UseBorders = False
        Me.xrlblSetup_down.StylePriority.UseFont = False
        Me.xrlblSetup_down.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_down.Text = "down time"
        Me.xrlblSetup_down.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrlblSetup_total
        '
        Me.xrlblSetup_total.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_total.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_total.LocationFloat = New DevExpress.Utils.PointFloat(737.4998!, 0.0!)
        Me.xrlblSetup_total.Name = "xrlblSetup_total"
        Me.xrlblSetup_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_total.SizeF = New System.Drawing.SizeF(69.59473!, 25.0!)
        Me.xrlblSetup_total.StylePriority.UseBorders = False
        Me.xrlblSetup_total.StylePriority.UseFont = False
        Me.xrlblSetup_total.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_total.Text = "tot setup"
        Me.xrlblSetup_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrlblSetup_planned
        '
        Me.xrlblSetup_planned.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_planned.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_planned.LocationFloat = New DevExpress.Utils.PointFloat(807.0945!, 0.0!)
        Me.xrlblSetup_planned.Name = "xrlblSetup_planned"
        Me.xrlblSetup_planned.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_planned.SizeF = New System.Drawing.SizeF(65.51239!, 25.0!)
        Me.xrlblSetup_planned.StylePriority.UseBorders = False
        Me.xrlblSetup_planned.StylePriority.UseFont = False
        Me.xrlblSetup_planned.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_planned.Text = "planned setup"
        Me.xrlblSetup_planned.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrlblSetup_time_consumed
        '
        Me.xrlblSetup_time_consumed.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_time_consumed.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_time_consumed.LocationFloat = New DevExpress.Utils.PointFloat(884.0654!, 0.0!)
        Me.xrlblSetup_time_consumed.Name = "xrlblSetup_time_consumed"
        Me.xrlblSetup_time_consumed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_time_consumed.SizeF = New System.Drawing.SizeF(80.55499!, 25.0!)
        Me.xrlblSetup_time_consumed.StylePriority.UseBorders = False
        Me.xrlblSetup_time_consumed.StylePriority.UseFont = False
        Me.xrlblSetup_time_consumed.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_time_consumed.Text = "normal time"
        Me.xrlblSetup_time_consumed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrlblSetup_note_header
        '
        Me.xrlblSetup_note_header.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblSetup_note_header.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.xrlblSetup_note_header.LocationFloat = New DevExpress.Utils.PointFloat(975.0369!, 0.0!)
        Me.xrlblSetup_note_header.Name = "xrlblSetup_note_header"
        Me.xrlblSetup_note_header.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblSetup_note_header.SizeF = New System.Drawing.SizeF(133.963!, 25.0!)
        Me.xrlblSetup_note_header.StylePriority.UseBorders = False
        Me.xrlblSetup_note_header.StylePriority.UseFont = False
        Me.xrlblSetup_note_header.StylePriority.UseTextAlignment = False
        Me.xrlblSetup_note_header.Text = "note"
        Me.xrlblSetup_note_header.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(9.271834E-05!, 5.29819E-05!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 7.375!)
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 9.999974!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1109.0!, 2.083334!)
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1109.0!, 2.083333!)
        '
        'XrLine6
        '
        Me.XrLine6.LineWidth = 2
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.08336!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblTot_for
        '
        Me.lblTot_for.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTot_for.LocationFloat = New DevExpress.Utils.PointFloat(28.94143!, 12.08331!)
        Me.lblTot_for.Name = "lblTot_for"
        Me.lblTot_for.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTot_for.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblTot_for.StylePriority.UseFont = False
        Me.lblTot_for.Text = "lblTot_for"
        '
        'lblSetup_ammount
        '
        Me.lblSetup_ammount.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblSetup_ammount.LocationFloat = New DevExpress.Utils.PointFloat(28.94139!, 35.08332!)
        Me.lblSetup_ammount.Name = "lblSetup_ammount"
        Me.lblSetup_ammount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSetup_ammount.SizeF = New System.Drawing.SizeF(151.9707!, 23.0!)
        Me.lblSetup_ammount.StylePriority.UseFont = False
        Me.lblSetup_ammount.Text = "lblTot_for"
        '
        'lblSetup_part
        '
        Me.lblSetup_part.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblSetup_part.LocationFloat = New DevExpress.Utils.PointFloat(28.94139!, 58.08334!)
        Me.lblSetup_part.Name = "lblSetup_part"
        Me.lblSetup_part.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSetup_part.SizeF = New System.Drawing.SizeF(151.9707!, 23.0!)
        Me.lblSetup_part.StylePriority.UseFont = False
        Me.lblSetup_part.Text = "lblTot_for"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.setup_type_description")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(180.9122!, 35.08332!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        xrSummary1.FormatString = "{0:0}"
        xrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        xrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel1.Summary = xrSummary1
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCustom_percentage
        '
        Me.lblCustom_percentage.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.setup_type")})
        Me.lblCustom_percentage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCustom_percentage.LocationFloat = New DevExpress.Utils.PointFloat(180.9122!, 58.08334!)
        Me.lblCustom_percentage.Name = "lblCustom_percentage"
        Me.lblCustom_percentage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustom_percentage.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblCustom_percentage.StylePriority.UseFont = False
        Me.lblCustom_percentage.StylePriority.UseTextAlignment = False
        xrSummary2.FormatString = "{0:0.00%}"
        xrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        xrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblCustom_percentage.Summary = xrSummary2
        Me.lblCustom_percentage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSumma
        '
        Me.lblSumma.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblSumma.LocationFloat = New DevExpress.Utils.PointFloat(355.5742!, 12.08331!)
        Me.lblSumma.Name = "lblSumma"
        Me.lblSumma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSumma.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblSumma.StylePriority.UseFont = False
        Me.lblSumma.Text = "lblSumma"
        '
        'lblMedel
        '
        Me.lblMedel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblMedel.LocationFloat = New DevExpress.Utils.PointFloat(355.5742!, 35.08332!)
        Me.lblMedel.Name = "lblMedel"
        Me.lblMedel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMedel.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblMedel.StylePriority.UseFont = False
        Me.lblMedel.Text = "lblSumma"
        '
        'lblMedian
        '
        Me.lblMedian.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblMedian.LocationFloat = New DevExpress.Utils.PointFloat(355.5742!, 58.08334!)
        Me.lblMedian.Name = "lblMedian"
        Me.lblMedian.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMedian.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblMedian.StylePriority.UseFont = False
        Me.lblMedian.Text = "lblSumma"
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(467.0326!, 12.08324!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(79.05405!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        xrSummary3.FormatString = "{0:0.00}"
        xrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = xrSummary3
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(467.0326!, 35.08326!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(79.05405!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        xrSummary4.FormatString = "{0:0.00}"
        xrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel4.Summary = xrSummary4
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(467.0327!, 58.08328!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(79.05405!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        xrSummary5.FormatString = "{0:0.00}"
        xrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel5.Summary = xrSummary5
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(807.0945!, 12.08331!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(65.51239!, 23.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        xrSummary6.FormatString = "{0:0.00}"
        xrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = xrSummary6
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time")})
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(807.0945!, 35.08332!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(65.51239!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        xrSummary7.FormatString = "{0:0.00}"
        xrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = xrSummary7
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(807.0945!, 58.08334!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(65.51239!, 23.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        xrSummary8.FormatString = "{0:0.00}"
        xrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel17.Summary = xrSummary8
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(669.8198!, 12.08331!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(67.67987!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        xrSummary9.FormatString = "{0:0.00}"
        xrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = xrSummary9
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(669.8198!, 35.08332!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(67.67987!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        xrSummary10.FormatString = "{0:0.00}"
        xrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = xrSummary10
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time")})
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(669.8198!, 58.08334!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(67.67993!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        xrSummary11.FormatString = "{0:0.00}"
        xrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel11.Summary = xrSummary11
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(737.4999!, 12.08331!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(69.59448!, 23.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        xrSummary12.FormatString = "{0:0.00}"
        xrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = xrSummary12
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(737.5001!, 35.08332!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(69.59442!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        xrSummary13.FormatString = "{0:0.00}"
        xrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel13.Summary = xrSummary13
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time")})
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(737.4999!, 58.08334!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(69.59448!, 23.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        xrSummary14.FormatString = "{0:0.00}"
        xrSummary14.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel14.Summary = xrSummary14
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time")})
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(872.6069!, 12.08324!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(58.33319!, 23.00001!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        xrSummary15.FormatString = "{0:0.00}"
        xrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel18.Summary = xrSummary15
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel19
        '
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time")})
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(872.6069!, 35.08326!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(58.33319!, 23.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        xrSummary16.FormatString = "{0:0.00}"
        xrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel19.Summary = xrSummary16
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel20
        '
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time")})
        Me.XrLabel20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(872.6069!, 58.08328!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(58.33319!, 23.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        xrSummary17.FormatString = "{0:0.00}"
        xrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = xrSummary17
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTot_report
        '
        Me.lblTot_report.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTot_report.LocationFloat = New DevExpress.Utils.PointFloat(28.94133!, 2.083397!)
        Me.lblTot_report.Name = "lblTot_report"
        Me.lblTot_report.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTot_report.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblTot_report.StylePriority.UseFont = False
        Me.lblTot_report.Text = "lblTot_for"
        '
        'lblReport_ammount
        '
        Me.lblReport_ammount.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblReport_ammount.LocationFloat = New DevExpress.Utils.PointFloat(28.94133!, 25.08341!)
        Me.lblReport_ammount.Name = "lblReport_ammount"
        Me.lblReport_ammount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_ammount.SizeF = New System.Drawing.SizeF(151.9707!, 23.0!)
        Me.lblReport_ammount.StylePriority.UseFont = False
        Me.lblReport_ammount.Text = "lblTot_for"
        '
        'XrLabel21
        '
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.setup_type_description")})
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(180.9121!, 25.08341!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        xrSummary18.FormatString = "{0:0}"
        xrSummary18.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        xrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel21.Summary = xrSummary18
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReport_sum
        '
        Me.lblReport_sum.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblReport_sum.LocationFloat = New DevExpress.Utils.PointFloat(355.5742!, 2.083397!)
        Me.lblReport_sum.Name = "lblReport_sum"
        Me.lblReport_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_sum.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblReport_sum.StylePriority.UseFont = False
        Me.lblReport_sum.Text = "lblSumma"
        '
        'lblReport_avg
        '
        Me.lblReport_avg.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblReport_avg.LocationFloat = New DevExpress.Utils.PointFloat(355.5742!, 25.08341!)
        Me.lblReport_avg.Name = "lblReport_avg"
        Me.lblReport_avg.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_avg.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblReport_avg.StylePriority.UseFont = False
        Me.lblReport_avg.Text = "lblSumma"
        '
        'lblReport_median
        '
        Me.lblReport_median.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblReport_median.LocationFloat = New DevExpress.Utils.PointFloat(355.5742!, 48.08343!)
        Me.lblReport_median.Name = "lblReport_median"
        Me.lblReport_median.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_median.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblReport_median.StylePriority.UseFont = False
        Me.lblReport_median.Text = "lblSumma"
        '
        'XrLabel26
        '
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net")})
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(467.0326!, 2.083333!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(79.05417!, 23.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        xrSummary19.FormatString = "{0:0.00}"
        xrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel26.Summary = xrSummary19
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net")})
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(468.0744!, 25.08335!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(78.01251!, 23.0!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        xrSummary20.FormatString = "{0:0.00}"
        xrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel27.Summary = xrSummary20
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel28
        '
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_net")})
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(468.0744!, 48.08337!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(78.01251!, 23.0!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        xrSummary21.FormatString = "{0:0.00}"
        xrSummary21.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel28.Summary = xrSummary21
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel29
        '
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time")})
        Me.XrLabel29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(807.0944!, 2.083333!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(65.51245!, 23.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        xrSummary22.FormatString = "{0:0.00}"
        xrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel29.Summary = xrSummary22
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel30
        '
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time")})
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(807.0946!, 25.08335!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(65.51239!, 23.0!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        xrSummary23.FormatString = "{0:0.00}"
        xrSummary23.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel30.Summary = xrSummary23
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel31
        '
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.planned_setup_time")})
        Me.XrLabel31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(807.0946!, 48.08337!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(65.51239!, 23.00001!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        xrSummary24.FormatString = "{0:0.00}"
        xrSummary24.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel31.Summary = xrSummary24
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel32
        '
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time")})
        Me.XrLabel32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(669.8199!, 2.083333!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(67.67987!, 23.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        xrSummary25.FormatString = "{0:0.00}"
        xrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel32.Summary = xrSummary25
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel33
        '
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time")})
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(669.8199!, 25.08335!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(67.67987!, 23.00001!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        xrSummary26.FormatString = "{0:0.00}"
        xrSummary26.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel33.Summary = xrSummary26
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel34
        '
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfDown_time")})
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(669.8199!, 48.08337!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(67.67987!, 23.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        xrSummary27.FormatString = "{0:0.00}"
        xrSummary27.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel34.Summary = xrSummary27
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel35
        '
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time")})
        Me.XrLabel35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(737.5002!, 2.083397!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(69.59424!, 23.0!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        xrSummary28.FormatString = "{0:0.00}"
        xrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel35.Summary = xrSummary28
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel36
        '
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time")})
        Me.XrLabel36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(737.5004!, 25.08341!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(69.59412!, 23.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        xrSummary29.FormatString = "{0:0.00}"
        xrSummary29.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel36.Summary = xrSummary29
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel37
        '
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfTot_setup_time")})
        Me.XrLabel37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(737.5002!, 48.08343!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(69.59424!, 23.00001!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        xrSummary30.FormatString = "{0:0.00}"
        xrSummary30.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel37.Summary = xrSummary30
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel38
        '
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time")})
        Me.XrLabel38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(872.6069!, 2.083397!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(58.33319!, 23.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        xrSummary31.FormatString = "{0:0.00}"
        xrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel38.Summary = xrSummary31
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel39
        '
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time")})
        Me.XrLabel39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(872.6072!, 25.08341!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(58.33319!, 23.00001!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        xrSummary32.FormatString = "{0:0.00}"
        xrSummary32.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel39.Summary = xrSummary32
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel40
        '
        Me.XrLabel40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.normal_time")})
        Me.XrLabel40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(872.6069!, 48.08343!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(58.33319!, 23.0!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        xrSummary33.FormatString = "{0:0.00}"
        xrSummary33.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel40.Summary = xrSummary33
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(546.0867!, 12.08331!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(73.84576!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        xrSummary34.FormatString = "{0:0.00}"
        xrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel8.Summary = xrSummary34
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel22
        '
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross")})
        Me.XrLabel22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(546.0867!, 35.08332!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(73.84576!, 23.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        xrSummary35.FormatString = "{0:0.00}"
        xrSummary35.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel22.Summary = xrSummary35
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel41
        '
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross")})
        Me.XrLabel41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(546.0867!, 58.08334!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(73.84576!, 23.0!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        xrSummary36.FormatString = "{0:0.00}"
        xrSummary36.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel41.Summary = xrSummary36
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel42
        '
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross")})
        Me.XrLabel42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(546.0869!, 2.083333!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(73.84558!, 23.0!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        xrSummary37.FormatString = "{0:0.00}"
        xrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel42.Summary = xrSummary37
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel43
        '
        Me.XrLabel43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross")})
        Me.XrLabel43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(546.0869!, 25.08335!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(73.84558!, 23.0!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        xrSummary38.FormatString = "{0:0.00}"
        xrSummary38.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        xrSummary38.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel43.Summary = xrSummary38
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel44
        '
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "report_setup_history.cfUp_time_gross")})
        Me.XrLabel44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(546.0869!, 48.08337!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(73.84564!, 23.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        xrSummary39.FormatString = "{0:0.00}"
        xrSummary39.Func = DevExpress.XtraReports.UI.SummaryFunc.Median
        xrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel44.Summary = xrSummary39
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5, Me.XrLabel40, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.XrLabel33, Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.lblReport_median, Me.lblReport_avg, Me.lblReport_sum, Me.XrLabel21, Me.lblReport_ammount, Me.lblTot_report, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42})
        Me.ReportFooter.HeightF = 71.08344!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'gfSum
        '
        Me.gfSum.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.XrLine2, Me.XrLine6, Me.lblTot_for, Me.lblSetup_ammount, Me.lblSetup_part, Me.XrLabel1, Me.lblCustom_percentage, Me.lblSumma, Me.lblMedel, Me.lblMedian, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel18, Me.XrLabel19, Me.XrLabel20, Me.XrLabel8, Me.XrLabel22, Me.XrLabel41})
        Me.gfSum.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.gfSum.HeightF = 83.16669!
        Me.gfSum.KeepTogether = True
        Me.gfSum.Name = "gfSum"
        '
        'CalculatedField1
        '
        Me.CalculatedField1.DataMember = "report_setup_history"
        Me.CalculatedField1.Name = "CalculatedField1"
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.XrPictureBox1.ImageUrl = "images\Fensavo_separerad.png"
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(38.0!, 38.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'fensavo_report_setup_time_per_tool_2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ghSettings, Me.ghDetail_description, Me.ReportFooter, Me.gfSum})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.cfSUP, Me.cfTot_setup_time, Me.cfUp_time_gross, Me.cfUp_time_net, Me.cfDown_time, Me.CalculatedField1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1, Me.SqlDataSource2})
        Me.DataMember = "report_setup_history"
        Me.DataSource = Me.SqlDataSource2
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
