Partial Class fensavo_report_operation_card_analysis
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery5 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim ComponentResourceManager As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(fensavo_report_operation_card_analysis))
        Dim SelectQuery6 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column42 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression42 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression43 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column44 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression44 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column45 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression45 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column46 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression46 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column47 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression47 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column48 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression48 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column49 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression49 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column50 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression50 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column51 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression51 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column52 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression52 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column53 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression53 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column54 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression54 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column55 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression55 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column56 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression56 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column57 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression57 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column58 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression58 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column59 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression59 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column60 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression60 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column61 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression61 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column62 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression62 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column63 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression63 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column64 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression64 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column65 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression65 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column66 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression66 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column67 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression67 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column68 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression68 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column69 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression69 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column70 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression70 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column71 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression71 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column72 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression72 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column73 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression73 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column74 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression74 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column75 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression75 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column76 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression76 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column77 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression77 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column78 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression78 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column79 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression79 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column80 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression80 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column81 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression81 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column82 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression82 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column83 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression83 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column84 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression84 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column85 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression85 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column86 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression86 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column87 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression87 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column88 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression88 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column89 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression89 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column90 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression90 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column91 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression91 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column92 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression92 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column93 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression93 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column94 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression94 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column95 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression95 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column96 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression96 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column97 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression97 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column98 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression98 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column99 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression99 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column100 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression100 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column101 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression101 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column102 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression102 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column103 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression103 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column104 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression104 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column105 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression105 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column106 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression106 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column107 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression107 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column108 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression108 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column109 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression109 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column110 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression110 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column111 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression111 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column112 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression112 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column113 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression113 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column114 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression114 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column115 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression115 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column116 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression116 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column117 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression117 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column118 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression118 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column119 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression119 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column120 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression120 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column121 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression121 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column122 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression122 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column123 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression123 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column124 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression124 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column125 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression125 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column126 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression126 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column127 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression127 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column128 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression128 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column129 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression129 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column130 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression130 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column131 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression131 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column132 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression132 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.SqlDataSource3 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel75 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlannedEndTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlannedStartTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOp_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWork_order = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_start_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_end_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCustomer_order_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPart_info23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtherInfo20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCustomer_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTolerance = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTarget_value = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSpecification = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_info4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPlanned_qty_order = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblPlanned_qty_rolls = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNr_of_rolls = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNr_of_pallets = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_qty_pallets = New DevExpress.XtraReports.UI.XRLabel()
        Me.CalculatedField1 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20})
        Me.Detail.HeightF = 23.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[text]")})
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel20.Multiline = True
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(743.0!, 23.0!)
        Me.XrLabel20.Text = "XrLabel20"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 11.95833!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 19.05203!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "report_op_card_analysis_materials"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "record_no"
        Table3.Name = "planned_material_data"
        ColumnExpression1.Table = Table3
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "company_id"
        ColumnExpression2.Table = Table3
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "card_no"
        ColumnExpression3.Table = Table3
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "line_no"
        ColumnExpression4.Table = Table3
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "material_no"
        ColumnExpression5.Table = Table3
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "material_desc"
        ColumnExpression6.Table = Table3
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "material_unit"
        ColumnExpression7.Table = Table3
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "material_revision"
        ColumnExpression8.Table = Table3
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "material_trace"
        ColumnExpression9.Table = Table3
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "material_planned_qty"
        ColumnExpression10.Table = Table3
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "material_used_qty"
        ColumnExpression11.Table = Table3
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "material_balance"
        ColumnExpression12.Table = Table3
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "location"
        ColumnExpression13.Table = Table3
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "planned_qty"
        ColumnExpression14.Table = Table3
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "work_order_no"
        ColumnExpression15.Table = Table3
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "to_op_no"
        ColumnExpression16.Table = Table3
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "record_updated"
        ColumnExpression17.Table = Table3
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "ManufactOrderLineNo"
        ColumnExpression18.Table = Table3
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "ComponentLineNo"
        ColumnExpression19.Table = Table3
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "line_no1"
        ColumnExpression20.Table = Table3
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "text"
        ColumnExpression21.Table = Table3
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "ManufactOrderNo"
        ColumnExpression22.Table = Table3
        Column22.Expression = ColumnExpression22
        SelectQuery5.Columns.Add(Column1)
        SelectQuery5.Columns.Add(Column2)
        SelectQuery5.Columns.Add(Column3)
        SelectQuery5.Columns.Add(Column4)
        SelectQuery5.Columns.Add(Column5)
        SelectQuery5.Columns.Add(Column6)
        SelectQuery5.Columns.Add(Column7)
        SelectQuery5.Columns.Add(Column8)
        SelectQuery5.Columns.Add(Column9)
        SelectQuery5.Columns.Add(Column10)
        SelectQuery5.Columns.Add(Column11)
        SelectQuery5.Columns.Add(Column12)
        SelectQuery5.Columns.Add(Column13)
        SelectQuery5.Columns.Add(Column14)
        SelectQuery5.Columns.Add(Column15)
        SelectQuery5.Columns.Add(Column16)
        SelectQuery5.Columns.Add(Column17)
        SelectQuery5.Columns.Add(Column18)
        SelectQuery5.Columns.Add(Column19)
        SelectQuery5.Columns.Add(Column20)
        SelectQuery5.Columns.Add(Column21)
        SelectQuery5.Columns.Add(Column22)
        CType(SelectQuery5, DevExpress.DataAccess.Sql.SqlQuery).Name = "planned_material_data"
        SelectQuery5.Tables.Add(Table3)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery5})
        Me.SqlDataSource1.ResultSchemaSerializable = ComponentResourceManager.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'SqlDataSource3
        '
        Me.SqlDataSource3.ConnectionName = "report_op_card_analysis_op_card2"
        Me.SqlDataSource3.Name = "SqlDataSource3"
        ColumnExpression23.ColumnName = "record_no"
        Table4.Name = "planned_work_order_data"
        ColumnExpression23.Table = Table4
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "company_id"
        ColumnExpression24.Table = Table4
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "work_order_no"
        ColumnExpression25.Table = Table4
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "card_no"
        ColumnExpression26.Table = Table4
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "tool_id"
        ColumnExpression27.Table = Table4
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "machine_id"
        ColumnExpression28.Table = Table4
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "part_no"
        ColumnExpression29.Table = Table4
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "part_description"
        ColumnExpression30.Table = Table4
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "insatser"
        ColumnExpression31.Table = Table4
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "planned_op_qty"
        ColumnExpression32.Table = Table4
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "remaining_op_qty"
        ColumnExpression33.Table = Table4
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "planned_start_time"
        ColumnExpression34.Table = Table4
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "planned_end_time"
        ColumnExpression35.Table = Table4
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "watch_qty"
        ColumnExpression36.Table = Table4
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "quality_qty"
        ColumnExpression37.Table = Table4
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "op_pack_qty"
        ColumnExpression38.Table = Table4
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "plan_cycle_time"
        ColumnExpression39.Table = Table4
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "produced_op_qty"
        ColumnExpression40.Table = Table4
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "priority"
        ColumnExpression41.Table = Table4
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "planned_setup_time"
        ColumnExpression42.Table = Table4
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "capacity_factor"
        ColumnExpression43.Table = Table4
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "op_number"
        ColumnExpression44.Table = Table4
        Column44.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "scrap_op_qty"
        ColumnExpression45.Table = Table4
        Column45.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "revision"
        ColumnExpression46.Table = Table4
        Column46.Expression = ColumnExpression46
        ColumnExpression47.ColumnName = "max_op_qty"
        ColumnExpression47.Table = Table4
        Column47.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "goods_location"
        ColumnExpression48.Table = Table4
        Column48.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "prev_op_qty"
        ColumnExpression49.Table = Table4
        Column49.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "palett_type_raw"
        ColumnExpression50.Table = Table4
        Column50.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "palett_type_finished"
        ColumnExpression51.Table = Table4
        Column51.Expression = ColumnExpression51
        ColumnExpression52.ColumnName = "prev_op_card_no"
        ColumnExpression52.Table = Table4
        Column52.Expression = ColumnExpression52
        ColumnExpression53.ColumnName = "unit_qty"
        ColumnExpression53.Table = Table4
        Column53.Expression = ColumnExpression53
        ColumnExpression54.ColumnName = "mother_tool_id"
        ColumnExpression54.Table = Table4
        Column54.Expression = ColumnExpression54
        ColumnExpression55.ColumnName = "unit_cost"
        ColumnExpression55.Table = Table4
        Column55.Expression = ColumnExpression55
        ColumnExpression56.ColumnName = "unit_weight"
        ColumnExpression56.Table = Table4
        Column56.Expression = ColumnExpression56
        ColumnExpression57.ColumnName = "updated_planning"
        ColumnExpression57.Table = Table4
        Column57.Expression = ColumnExpression57
        ColumnExpression58.ColumnName = "unit"
        ColumnExpression58.Table = Table4
        Column58.Expression = ColumnExpression58
        ColumnExpression59.ColumnName = "planned_setup_time_unit"
        ColumnExpression59.Table = Table4
        Column59.Expression = ColumnExpression59
        ColumnExpression60.ColumnName = "planned_setup_time_man"
        ColumnExpression60.Table = Table4
        Column60.Expression = ColumnExpression60
        ColumnExpression61.ColumnName = "planned_setup_time_man_unit"
        ColumnExpression61.Table = Table4
        Column61.Expression = ColumnExpression61
        ColumnExpression62.ColumnName = "planned_unit_time_man"
        ColumnExpression62.Table = Table4
        Column62.Expression = ColumnExpression62
        ColumnExpression63.ColumnName = "planned_unit_time_man_unit"
        ColumnExpression63.Table = Table4
        Column63.Expression = ColumnExpression63
        ColumnExpression64.ColumnName = "planned_unit_time"
        ColumnExpression64.Table = Table4
        Column64.Expression = ColumnExpression64
        ColumnExpression65.ColumnName = "planned_unit_time_unit"
        ColumnExpression65.Table = Table4
        Column65.Expression = ColumnExpression65
        ColumnExpression66.ColumnName = "SAP_capacity_factor_2"
        ColumnExpression66.Table = Table4
        Column66.Expression = ColumnExpression66
        ColumnExpression67.ColumnName = "SAP_capacity_factor_3"
        ColumnExpression67.Table = Table4
        Column67.Expression = ColumnExpression67
        ColumnExpression68.ColumnName = "SAP_capacity_factor_4"
        ColumnExpression68.Table = Table4
        Column68.Expression = ColumnExpression68
        ColumnExpression69.ColumnName = "IDOC_document_no"
        ColumnExpression69.Table = Table4
        Column69.Expression = ColumnExpression69
        ColumnExpression70.ColumnName = "IDOC_document_ver"
        ColumnExpression70.Table = Table4
        Column70.Expression = ColumnExpression70
        ColumnExpression71.ColumnName = "IDOC_document_comment"
        ColumnExpression71.Table = Table4
        Column71.Expression = ColumnExpression71
        ColumnExpression72.ColumnName = "IDOC_document_load_date"
        ColumnExpression72.Table = Table4
        Column72.Expression = ColumnExpression72
        ColumnExpression73.ColumnName = "IDOC_document_quality"
        ColumnExpression73.Table = Table4
        Column73.Expression = ColumnExpression73
        ColumnExpression74.ColumnName = "man_factor_setup"
        ColumnExpression74.Table = Table4
        Column74.Expression = ColumnExpression74
        ColumnExpression75.ColumnName = "man_factor_run"
        ColumnExpression75.Table = Table4
        Column75.Expression = ColumnExpression75
        ColumnExpression76.ColumnName = "part_type_id"
        ColumnExpression76.Table = Table4
        Column76.Expression = ColumnExpression76
        ColumnExpression77.ColumnName = "last_op"
        ColumnExpression77.Table = Table4
        Column77.Expression = ColumnExpression77
        ColumnExpression78.ColumnName = "alternative_unit_recalc_factor"
        ColumnExpression78.Table = Table4
        Column78.Expression = ColumnExpression78
        ColumnExpression79.ColumnName = "customer_name"
        ColumnExpression79.Table = Table4
        Column79.Expression = ColumnExpression79
        ColumnExpression80.ColumnName = "customer_part_no"
        ColumnExpression80.Table = Table4
        Column80.Expression = ColumnExpression80
        ColumnExpression81.ColumnName = "customer_order_no"
        ColumnExpression81.Table = Table4
        Column81.Expression = ColumnExpression81
        ColumnExpression82.ColumnName = "other_info_1"
        ColumnExpression82.Table = Table4
        Column82.Expression = ColumnExpression82
        ColumnExpression83.ColumnName = "other_info_2"
        ColumnExpression83.Table = Table4
        Column83.Expression = ColumnExpression83
        ColumnExpression84.ColumnName = "other_info_3"
        ColumnExpression84.Table = Table4
        Column84.Expression = ColumnExpression84
        ColumnExpression85.ColumnName = "other_info_4"
        ColumnExpression85.Table = Table4
        Column85.Expression = ColumnExpression85
        ColumnExpression86.ColumnName = "other_info_5"
        ColumnExpression86.Table = Table4
        Column86.Expression = ColumnExpression86
        ColumnExpression87.ColumnName = "other_info_6"
        ColumnExpression87.Table = Table4
        Column87.Expression = ColumnExpression87
        ColumnExpression88.ColumnName = "other_info_7"
        ColumnExpression88.Table = Table4
        Column88.Expression = ColumnExpression88
        ColumnExpression89.ColumnName = "other_info_8"
        ColumnExpression89.Table = Table4
        Column89.Expression = ColumnExpression89
        ColumnExpression90.ColumnName = "other_info_9"
        ColumnExpression90.Table = Table4
        Column90.Expression = ColumnExpression90
        ColumnExpression91.ColumnName = "other_info_10"
        ColumnExpression91.Table = Table4
        Column91.Expression = ColumnExpression91
        ColumnExpression92.ColumnName = "part_info1"
        ColumnExpression92.Table = Table4
        Column92.Expression = ColumnExpression92
        ColumnExpression93.ColumnName = "part_info2"
        ColumnExpression93.Table = Table4
        Column93.Expression = ColumnExpression93
        ColumnExpression94.ColumnName = "part_info3"
        ColumnExpression94.Table = Table4
        Column94.Expression = ColumnExpression94
        ColumnExpression95.ColumnName = "part_info4"
        ColumnExpression95.Table = Table4
        Column95.Expression = ColumnExpression95
        ColumnExpression96.ColumnName = "part_info5"
        ColumnExpression96.Table = Table4
        Column96.Expression = ColumnExpression96
        ColumnExpression97.ColumnName = "part_info6"
        ColumnExpression97.Table = Table4
        Column97.Expression = ColumnExpression97
        ColumnExpression98.ColumnName = "part_info7"
        ColumnExpression98.Table = Table4
        Column98.Expression = ColumnExpression98
        ColumnExpression99.ColumnName = "part_info8"
        ColumnExpression99.Table = Table4
        Column99.Expression = ColumnExpression99
        ColumnExpression100.ColumnName = "part_info9"
        ColumnExpression100.Table = Table4
        Column100.Expression = ColumnExpression100
        ColumnExpression101.ColumnName = "part_info10"
        ColumnExpression101.Table = Table4
        Column101.Expression = ColumnExpression101
        ColumnExpression102.ColumnName = "ManufactOrderLineNo"
        ColumnExpression102.Table = Table4
        Column102.Expression = ColumnExpression102
        ColumnExpression103.ColumnName = "part_info11"
        ColumnExpression103.Table = Table4
        Column103.Expression = ColumnExpression103
        ColumnExpression104.ColumnName = "part_info12"
        ColumnExpression104.Table = Table4
        Column104.Expression = ColumnExpression104
        ColumnExpression105.ColumnName = "part_info13"
        ColumnExpression105.Table = Table4
        Column105.Expression = ColumnExpression105
        ColumnExpression106.ColumnName = "part_info14"
        ColumnExpression106.Table = Table4
        Column106.Expression = ColumnExpression106
        ColumnExpression107.ColumnName = "part_info15"
        ColumnExpression107.Table = Table4
        Column107.Expression = ColumnExpression107
        ColumnExpression108.ColumnName = "part_info16"
        ColumnExpression108.Table = Table4
        Column108.Expression = ColumnExpression108
        ColumnExpression109.ColumnName = "part_info17"
        ColumnExpression109.Table = Table4
        Column109.Expression = ColumnExpression109
        ColumnExpression110.ColumnName = "part_info18"
        ColumnExpression110.Table = Table4
        Column110.Expression = ColumnExpression110
        ColumnExpression111.ColumnName = "part_info19"
        ColumnExpression111.Table = Table4
        Column111.Expression = ColumnExpression111
        ColumnExpression112.ColumnName = "part_info20"
        ColumnExpression112.Table = Table4
        Column112.Expression = ColumnExpression112
        ColumnExpression113.ColumnName = "part_info21"
        ColumnExpression113.Table = Table4
        Column113.Expression = ColumnExpression113
        ColumnExpression114.ColumnName = "part_info22"
        ColumnExpression114.Table = Table4
        Column114.Expression = ColumnExpression114
        ColumnExpression115.ColumnName = "part_info23"
        ColumnExpression115.Table = Table4
        Column115.Expression = ColumnExpression115
        ColumnExpression116.ColumnName = "part_info24"
        ColumnExpression116.Table = Table4
        Column116.Expression = ColumnExpression116
        ColumnExpression117.ColumnName = "part_info25"
        ColumnExpression117.Table = Table4
        Column117.Expression = ColumnExpression117
        ColumnExpression118.ColumnName = "other_info_11"
        ColumnExpression118.Table = Table4
        Column118.Expression = ColumnExpression118
        ColumnExpression119.ColumnName = "other_info_12"
        ColumnExpression119.Table = Table4
        Column119.Expression = ColumnExpression119
        ColumnExpression120.ColumnName = "other_info_13"
        ColumnExpression120.Table = Table4
        Column120.Expression = ColumnExpression120
        ColumnExpression121.ColumnName = "other_info_14"
        ColumnExpression121.Table = Table4
        Column121.Expression = ColumnExpression121
        ColumnExpression122.ColumnName = "other_info_15"
        ColumnExpression122.Table = Table4
        Column122.Expression = ColumnExpression122
        ColumnExpression123.ColumnName = "other_info_16"
        ColumnExpression123.Table = Table4
        Column123.Expression = ColumnExpression123
        ColumnExpression124.ColumnName = "other_info_17"
        ColumnExpression124.Table = Table4
        Column124.Expression = ColumnExpression124
        ColumnExpression125.ColumnName = "other_info_18"
        ColumnExpression125.Table = Table4
        Column125.Expression = ColumnExpression125
        ColumnExpression126.ColumnName = "other_info_19"
        ColumnExpression126.Table = Table4
        Column126.Expression = ColumnExpression126
        ColumnExpression127.ColumnName = "other_info_20"
        ColumnExpression127.Table = Table4
        Column127.Expression = ColumnExpression127
        ColumnExpression128.ColumnName = "text_type"
        ColumnExpression128.Table = Table4
        Column128.Expression = ColumnExpression128
        ColumnExpression129.ColumnName = "line_no"
        ColumnExpression129.Table = Table4
        Column129.Expression = ColumnExpression129
        ColumnExpression130.ColumnName = "text"
        ColumnExpression130.Table = Table4
        Column130.Expression = ColumnExpression130
        ColumnExpression131.ColumnName = "ManufactOrderNo"
        ColumnExpression131.Table = Table4
        Column131.Expression = ColumnExpression131
        ColumnExpression132.ColumnName = "ManufactOrderRow"
        ColumnExpression132.Table = Table4
        Column132.Expression = ColumnExpression132
        SelectQuery6.Columns.Add(Column23)
        SelectQuery6.Columns.Add(Column24)
        SelectQuery6.Columns.Add(Column25)
        SelectQuery6.Columns.Add(Column26)
        SelectQuery6.Columns.Add(Column27)
        SelectQuery6.Columns.Add(Column28)
        SelectQuery6.Columns.Add(Column29)
        SelectQuery6.Columns.Add(Column30)
        SelectQuery6.Columns.Add(Column31)
        SelectQuery6.Columns.Add(Column32)
        SelectQuery6.Columns.Add(Column33)
        SelectQuery6.Columns.Add(Column34)
        SelectQuery6.Columns.Add(Column35)
        SelectQuery6.Columns.Add(Column36)
        SelectQuery6.Columns.Add(Column37)
        SelectQuery6.Columns.Add(Column38)
        SelectQuery6.Columns.Add(Column39)
        SelectQuery6.Columns.Add(Column40)
        SelectQuery6.Columns.Add(Column41)
        SelectQuery6.Columns.Add(Column42)
        SelectQuery6.Columns.Add(Column43)
        SelectQuery6.Columns.Add(Column44)
        SelectQuery6.Columns.Add(Column45)
        SelectQuery6.Columns.Add(Column46)
        SelectQuery6.Columns.Add(Column47)
        SelectQuery6.Columns.Add(Column48)
        SelectQuery6.Columns.Add(Column49)
        SelectQuery6.Columns.Add(Column50)
        SelectQuery6.Columns.Add(Column51)
        SelectQuery6.Columns.Add(Column52)
        SelectQuery6.Columns.Add(Column53)
        SelectQuery6.Columns.Add(Column54)
        SelectQuery6.Columns.Add(Column55)
        SelectQuery6.Columns.Add(Column56)
        SelectQuery6.Columns.Add(Column57)
        SelectQuery6.Columns.Add(Column58)
        SelectQuery6.Columns.Add(Column59)
        SelectQuery6.Columns.Add(Column60)
        SelectQuery6.Columns.Add(Column61)
        SelectQuery6.Columns.Add(Column62)
        SelectQuery6.Columns.Add(Column63)
        SelectQuery6.Columns.Add(Column64)
        SelectQuery6.Columns.Add(Column65)
        SelectQuery6.Columns.Add(Column66)
        SelectQuery6.Columns.Add(Column67)
        SelectQuery6.Columns.Add(Column68)
        SelectQuery6.Columns.Add(Column69)
        SelectQuery6.Columns.Add(Column70)
        SelectQuery6.Columns.Add(Column71)
        SelectQuery6.Columns.Add(Column72)
        SelectQuery6.Columns.Add(Column73)
        SelectQuery6.Columns.Add(Column74)
        SelectQuery6.Columns.Add(Column75)
        SelectQuery6.Columns.Add(Column76)
        SelectQuery6.Columns.Add(Column77)
        SelectQuery6.Columns.Add(Column78)
        SelectQuery6.Columns.Add(Column79)
        SelectQuery6.Columns.Add(Column80)
        SelectQuery6.Columns.Add(Column81)
        SelectQuery6.Columns.Add(Column82)
        SelectQuery6.Columns.Add(Column83)
        SelectQuery6.Columns.Add(Column84)
        SelectQuery6.Columns.Add(Column85)
        SelectQuery6.Columns.Add(Column86)
        SelectQuery6.Columns.Add(Column87)
        SelectQuery6.Columns.Add(Column88)
        SelectQuery6.Columns.Add(Column89)
        SelectQuery6.Columns.Add(Column90)
        SelectQuery6.Columns.Add(Column91)
        SelectQuery6.Columns.Add(Column92)
        SelectQuery6.Columns.Add(Column93)
        SelectQuery6.Columns.Add(Column94)
        SelectQuery6.Columns.Add(Column95)
        SelectQuery6.Columns.Add(Column96)
        SelectQuery6.Columns.Add(Column97)
        SelectQuery6.Columns.Add(Column98)
        SelectQuery6.Columns.Add(Column99)
        SelectQuery6.Columns.Add(Column100)
        SelectQuery6.Columns.Add(Column101)
        SelectQuery6.Columns.Add(Column102)
        SelectQuery6.Columns.Add(Column103)
        SelectQuery6.Columns.Add(Column104)
        SelectQuery6.Columns.Add(Column105)
        SelectQuery6.Columns.Add(Column106)
        SelectQuery6.Columns.Add(Column107)
        SelectQuery6.Columns.Add(Column108)
        SelectQuery6.Columns.Add(Column109)
        SelectQuery6.Columns.Add(Column110)
        SelectQuery6.Columns.Add(Column111)
        SelectQuery6.Columns.Add(Column112)
        SelectQuery6.Columns.Add(Column113)
        SelectQuery6.Columns.Add(Column114)
        SelectQuery6.Columns.Add(Column115)
        SelectQuery6.Columns.Add(Column116)
        SelectQuery6.Columns.Add(Column117)
        SelectQuery6.Columns.Add(Column118)
        SelectQuery6.Columns.Add(Column119)
        SelectQuery6.Columns.Add(Column120)
        SelectQuery6.Columns.Add(Column121)
        SelectQuery6.Columns.Add(Column122)
        SelectQuery6.Columns.Add(Column123)
        SelectQuery6.Columns.Add(Column124)
        SelectQuery6.Columns.Add(Column125)
        SelectQuery6.Columns.Add(Column126)
        SelectQuery6.Columns.Add(Column127)
        SelectQuery6.Columns.Add(Column128)
        SelectQuery6.Columns.Add(Column129)
        SelectQuery6.Columns.Add(Column130)
        SelectQuery6.Columns.Add(Column131)
        SelectQuery6.Columns.Add(Column132)
        CType(SelectQuery6, DevExpress.DataAccess.Sql.SqlQuery).Name = "planned_work_order_data"
        SelectQuery6.Tables.Add(Table4)
        Me.SqlDataSource3.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery6})
        Me.SqlDataSource3.ResultSchemaSerializable = ComponentResourceManager.GetString("SqlDataSource3.ResultSchemaSerializable")
        '
        'XrLabel56
        '
        Me.XrLabel56.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_2]")})
        Me.XrLabel56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(590.6199!, 62.41617!)
        Me.XrLabel56.Multiline = True
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(162.3798!, 18.6665!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.Text = "XrLabel7"
        '
        'XrLabel57
        '
        Me.XrLabel57.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_3]")})
        Me.XrLabel57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(590.6202!, 81.08285!)
        Me.XrLabel57.Multiline = True
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(162.3785!, 18.6665!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.Text = "XrLabel8"
        '
        'XrLabel58
        '
        Me.XrLabel58.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_4]")})
        Me.XrLabel58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(590.6202!, 99.74905!)
        Me.XrLabel58.Multiline = True
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(162.3785!, 18.66644!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.Text = "XrLabel11"
        '
        'XrLabel59
        '
        Me.XrLabel59.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_5]")})
        Me.XrLabel59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(590.6203!, 118.4156!)
        Me.XrLabel59.Multiline = True
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(162.3799!, 18.6665!)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.Text = "XrLabel12"
        '
        'XrLabel60
        '
        Me.XrLabel60.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_6]")})
        Me.XrLabel60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(590.6191!, 137.0821!)
        Me.XrLabel60.Multiline = True
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(162.379!, 18.66652!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "XrLabel13"
        '
        'XrLabel61
        '
        Me.XrLabel61.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_7]")})
        Me.XrLabel61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(590.6196!, 155.7488!)
        Me.XrLabel61.Multiline = True
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(162.3784!, 18.6665!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.Text = "XrLabel14"
        '
        'XrLabel62
        '
        Me.XrLabel62.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_8]")})
        Me.XrLabel62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(590.6191!, 174.4153!)
        Me.XrLabel62.Multiline = True
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(162.3801!, 18.6665!)
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.Text = "XrLabel15"
        '
        'XrLabel63
        '
        Me.XrLabel63.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_9]")})
        Me.XrLabel63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(590.6196!, 193.082!)
        Me.XrLabel63.Multiline = True
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(162.3796!, 18.6665!)
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.Text = "XrLabel16"
        '
        'XrLabel64
        '
        Me.XrLabel64.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_10]")})
        Me.XrLabel64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(590.6191!, 211.7484!)
        Me.XrLabel64.Multiline = True
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(162.379!, 18.66644!)
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.Text = "XrLabel17"
        '
        'lblOtherInfo1
        '
        Me.lblOtherInfo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo1.LocationFloat = New DevExpress.Utils.PointFloat(408.3334!, 43.74981!)
        Me.lblOtherInfo1.Multiline = True
        Me.lblOtherInfo1.Name = "lblOtherInfo1"
        Me.lblOtherInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo1.SizeF = New System.Drawing.SizeF(182.2867!, 18.66652!)
        Me.lblOtherInfo1.StylePriority.UseFont = False
        Me.lblOtherInfo1.Text = "lblotherinfo"
        '
        'lblOtherInfo2
        '
        Me.lblOtherInfo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo2.LocationFloat = New DevExpress.Utils.PointFloat(408.3334!, 62.4163!)
        Me.lblOtherInfo2.Multiline = True
        Me.lblOtherInfo2.Name = "lblOtherInfo2"
        Me.lblOtherInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo2.SizeF = New System.Drawing.SizeF(182.2867!, 18.66653!)
        Me.lblOtherInfo2.StylePriority.UseFont = False
        Me.lblOtherInfo2.Text = "lblotherinfo"
        '
        'lblOtherInfo3
        '
        Me.lblOtherInfo3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo3.LocationFloat = New DevExpress.Utils.PointFloat(408.3333!, 81.08275!)
        Me.lblOtherInfo3.Multiline = True
        Me.lblOtherInfo3.Name = "lblOtherInfo3"
        Me.lblOtherInfo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo3.SizeF = New System.Drawing.SizeF(182.2867!, 18.6665!)
        Me.lblOtherInfo3.StylePriority.UseFont = False
        Me.lblOtherInfo3.Text = "lblPart_info1"
        '
        'lblOtherInfo4
        '
        Me.lblOtherInfo4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo4.LocationFloat = New DevExpress.Utils.PointFloat(408.3335!, 99.74935!)
        Me.lblOtherInfo4.Multiline = True
        Me.lblOtherInfo4.Name = "lblOtherInfo4"
        Me.lblOtherInfo4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo4.SizeF = New System.Drawing.SizeF(182.2867!, 18.66644!)
        Me.lblOtherInfo4.StylePriority.UseFont = False
        Me.lblOtherInfo4.Text = "lblPart_info1"
        '
        'lblOtherInfo5
        '
        Me.lblOtherInfo5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo5.LocationFloat = New DevExpress.Utils.PointFloat(408.3335!, 118.4159!)
        Me.lblOtherInfo5.Multiline = True
        Me.lblOtherInfo5.Name = "lblOtherInfo5"
        Me.lblOtherInfo5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo5.SizeF = New System.Drawing.SizeF(182.2856!, 18.66653!)
        Me.lblOtherInfo5.StylePriority.UseFont = False
        Me.lblOtherInfo5.Text = "lblPart_info1"
        '
        'lblOtherInfo6
        '
        Me.lblOtherInfo6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo6.LocationFloat = New DevExpress.Utils.PointFloat(408.3329!, 137.0823!)
        Me.lblOtherInfo6.Multiline = True
        Me.lblOtherInfo6.Name = "lblOtherInfo6"
        Me.lblOtherInfo6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo6.SizeF = New System.Drawing.SizeF(182.2861!, 18.6665!)
        Me.lblOtherInfo6.StylePriority.UseFont = False
        Me.lblOtherInfo6.Text = "lblPart_info1"
        '
        'lblOtherInfo7
        '
        Me.lblOtherInfo7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo7.LocationFloat = New DevExpress.Utils.PointFloat(408.3336!, 155.7487!)
        Me.lblOtherInfo7.Multiline = True
        Me.lblOtherInfo7.Name = "lblOtherInfo7"
        Me.lblOtherInfo7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo7.SizeF = New System.Drawing.SizeF(182.2856!, 18.6665!)
        Me.lblOtherInfo7.StylePriority.UseFont = False
        Me.lblOtherInfo7.Text = "lblPart_info1"
        '
        'lblOtherInfo8
        '
        Me.lblOtherInfo8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo8.LocationFloat = New DevExpress.Utils.PointFloat(408.3325!, 174.4153!)
        Me.lblOtherInfo8.Multiline = True
        Me.lblOtherInfo8.Name = "lblOtherInfo8"
        Me.lblOtherInfo8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo8.SizeF = New System.Drawing.SizeF(182.2861!, 18.6665!)
        Me.lblOtherInfo8.StylePriority.UseFont = False
        Me.lblOtherInfo8.Text = "lblPart_info1"
        '
        'lblOtherInfo9
        '
        Me.lblOtherInfo9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo9.LocationFloat = New DevExpress.Utils.PointFloat(408.3336!, 193.0817!)
        Me.lblOtherInfo9.Multiline = True
        Me.lblOtherInfo9.Name = "lblOtherInfo9"
        Me.lblOtherInfo9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo9.SizeF = New System.Drawing.SizeF(182.2856!, 18.6665!)
        Me.lblOtherInfo9.StylePriority.UseFont = False
        Me.lblOtherInfo9.Text = "lblPart_info1"
        '
        'lblOtherInfo10
        '
        Me.lblOtherInfo10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo10.LocationFloat = New DevExpress.Utils.PointFloat(408.3325!, 211.7484!)
        Me.lblOtherInfo10.Multiline = True
        Me.lblOtherInfo10.Name = "lblOtherInfo10"
        Me.lblOtherInfo10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo10.SizeF = New System.Drawing.SizeF(182.2867!, 18.66647!)
        Me.lblOtherInfo10.StylePriority.UseFont = False
        Me.lblOtherInfo10.Text = "lblPart_info1"
        '
        'XrLabel75
        '
        Me.XrLabel75.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_1]")})
        Me.XrLabel75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(590.6201!, 43.74969!)
        Me.XrLabel75.Multiline = True
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel75.SizeF = New System.Drawing.SizeF(162.3796!, 18.66652!)
        Me.XrLabel75.StylePriority.UseFont = False
        Me.XrLabel75.Text = "XrLabel6"
        '
        'XrLabel23
        '
        Me.XrLabel23.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info12]")})
        Me.XrLabel23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(259.1967!, 137.0822!)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(59.16257!, 18.6665!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "XrLabel7"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel24
        '
        Me.XrLabel24.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info13]")})
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(330.2079!, 137.0822!)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(59.94312!, 18.6665!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "XrLabel8"
        '
        'XrLabel28
        '
        Me.XrLabel28.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info14]")})
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(259.1972!, 174.4153!)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(59.16254!, 18.66647!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "XrLabel11"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel29
        '
        Me.XrLabel29.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info15]")})
        Me.XrLabel29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(330.5987!, 174.4153!)
        Me.XrLabel29.Multiline = True
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(59.5528!, 18.6665!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "XrLabel12"
        '
        'XrLabel30
        '
        Me.XrLabel30.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info16]")})
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(259.1967!, 62.4163!)
        Me.XrLabel30.Multiline = True
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(59.55292!, 18.6665!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "XrLabel13"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel31
        '
        Me.XrLabel31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info17]")})
        Me.XrLabel31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(330.5982!, 62.41643!)
        Me.XrLabel31.Multiline = True
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(59.55283!, 18.6665!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.Text = "XrLabel14"
        '
        'XrLabel32
        '
        Me.XrLabel32.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info18]")})
        Me.XrLabel32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(259.1967!, 81.08285!)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(59.55292!, 18.6665!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "XrLabel15"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel33
        '
        Me.XrLabel33.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info19]")})
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(330.5983!, 81.08265!)
        Me.XrLabel33.Multiline = True
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(59.55276!, 18.6665!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "XrLabel16"
        '
        'XrLabel34
        '
        Me.XrLabel34.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info20]")})
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(175.2958!, 211.748!)
        Me.XrLabel34.Multiline = True
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(155.3031!, 18.6665!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "XrLabel17"
        '
        'lblPart_info20
        '
        Me.lblPart_info20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info20.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 211.7483!)
        Me.lblPart_info20.Multiline = True
        Me.lblPart_info20.Name = "lblPart_info20"
        Me.lblPart_info20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info20.SizeF = New System.Drawing.SizeF(175.2954!, 18.6665!)
        Me.lblPart_info20.StylePriority.UseFont = False
        Me.lblPart_info20.Text = "Artikelinformation25"
        '
        'XrLabel21
        '
        Me.XrLabel21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_end_time]")})
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(465.6039!, 352.9972!)
        Me.XrLabel21.Multiline = True
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(158.3498!, 23.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "XrLabel3"
        Me.XrLabel21.TextFormatString = "{0:yy-MM-dd HH:mm:ss}"
        '
        'XrLabel22
        '
        Me.XrLabel22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_start_time]")})
        Me.XrLabel22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(297.9123!, 352.9977!)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(167.6917!, 23.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "XrLabel4"
        Me.XrLabel22.TextFormatString = "{0:yy-MM-dd HH:mm:ss}"
        '
        'lblPlannedEndTime
        '
        Me.lblPlannedEndTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlannedEndTime.LocationFloat = New DevExpress.Utils.PointFloat(465.6039!, 329.9972!)
        Me.lblPlannedEndTime.Multiline = True
        Me.lblPlannedEndTime.Name = "lblPlannedEndTime"
        Me.lblPlannedEndTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlannedEndTime.SizeF = New System.Drawing.SizeF(158.3498!, 23.0!)
        Me.lblPlannedEndTime.StylePriority.UseFont = False
        Me.lblPlannedEndTime.Text = "planned end time"
        '
        'lblPlannedStartTime
        '
        Me.lblPlannedStartTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlannedStartTime.LocationFloat = New DevExpress.Utils.PointFloat(297.9123!, 329.9975!)
        Me.lblPlannedStartTime.Multiline = True
        Me.lblPlannedStartTime.Name = "lblPlannedStartTime"
        Me.lblPlannedStartTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlannedStartTime.SizeF = New System.Drawing.SizeF(167.6917!, 23.0!)
        Me.lblPlannedStartTime.StylePriority.UseFont = False
        Me.lblPlannedStartTime.Text = "planned start time"
        '
        'lblOp_no
        '
        Me.lblOp_no.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOp_no.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 329.998!)
        Me.lblOp_no.Multiline = True
        Me.lblOp_no.Name = "lblOp_no"
        Me.lblOp_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOp_no.SizeF = New System.Drawing.SizeF(123.6582!, 23.0!)
        Me.lblOp_no.StylePriority.UseFont = False
        Me.lblOp_no.Text = "op_no"
        '
        'XrLabel18
        '
        Me.XrLabel18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[op_number]")})
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 352.9977!)
        Me.XrLabel18.Multiline = True
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(123.6582!, 23.00009!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_id.LocationFloat = New DevExpress.Utils.PointFloat(123.6582!, 329.9976!)
        Me.lblMachine_id.Multiline = True
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_id.SizeF = New System.Drawing.SizeF(174.254!, 23.0!)
        Me.lblMachine_id.StylePriority.UseFont = False
        Me.lblMachine_id.Text = "machine_id"
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(123.6582!, 352.9977!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(174.254!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 327.9139!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(753.0!, 2.083344!)
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info1]")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(175.2951!, 43.74981!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(83.90154!, 18.66652!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextFormatString = "{0:0.00}"
        '
        'lblPart_info10
        '
        Me.lblPart_info10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info10.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 193.0818!)
        Me.lblPart_info10.Multiline = True
        Me.lblPart_info10.Name = "lblPart_info10"
        Me.lblPart_info10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info10.SizeF = New System.Drawing.SizeF(175.2954!, 18.6665!)
        Me.lblPart_info10.StylePriority.UseFont = False
        Me.lblPart_info10.Text = "Artikelinformation25"
        '
        'lblPart_info6
        '
        Me.lblPart_info6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.0822!)
        Me.lblPart_info6.Multiline = True
        Me.lblPart_info6.Name = "lblPart_info6"
        Me.lblPart_info6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info6.SizeF = New System.Drawing.SizeF(175.2954!, 18.6665!)
        Me.lblPart_info6.StylePriority.UseFont = False
        Me.lblPart_info6.Text = "Artikelinformation25"
        '
        'lblPart_info5
        '
        Me.lblPart_info5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 118.4157!)
        Me.lblPart_info5.Multiline = True
        Me.lblPart_info5.Name = "lblPart_info5"
        Me.lblPart_info5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info5.SizeF = New System.Drawing.SizeF(175.2954!, 18.66653!)
        Me.lblPart_info5.StylePriority.UseFont = False
        Me.lblPart_info5.Text = "Artikelinformation25"
        '
        'lblPart_info3
        '
        Me.lblPart_info3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.08285!)
        Me.lblPart_info3.Multiline = True
        Me.lblPart_info3.Name = "lblPart_info3"
        Me.lblPart_info3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info3.SizeF = New System.Drawing.SizeF(175.2954!, 18.6665!)
        Me.lblPart_info3.StylePriority.UseFont = False
        Me.lblPart_info3.Text = "Artikelinformation25"
        '
        'lblPart_info2
        '
        Me.lblPart_info2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 62.4163!)
        Me.lblPart_info2.Multiline = True
        Me.lblPart_info2.Name = "lblPart_info2"
        Me.lblPart_info2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info2.SizeF = New System.Drawing.SizeF(175.2954!, 18.6665!)
        Me.lblPart_info2.StylePriority.UseFont = False
        Me.lblPart_info2.Text = "Artikelinformation25"
        '
        'lblPart_info1
        '
        Me.lblPart_info1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 43.74981!)
        Me.lblPart_info1.Multiline = True
        Me.lblPart_info1.Name = "lblPart_info1"
        Me.lblPart_info1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info1.SizeF = New System.Drawing.SizeF(175.2954!, 18.66653!)
        Me.lblPart_info1.StylePriority.UseFont = False
        Me.lblPart_info1.Text = "Artikelinformation25"
        '
        'XrLabel17
        '
        Me.XrLabel17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info10]")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(175.2959!, 193.0818!)
        Me.XrLabel17.Multiline = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(155.3035!, 18.6665!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "XrLabel17"
        '
        'XrLabel14
        '
        Me.XrLabel14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info8]")})
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(175.2956!, 174.4153!)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(83.90154!, 18.6665!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "XrLabel14"
        '
        'XrLabel13
        '
        Me.XrLabel13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info6]")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(175.2951!, 137.0821!)
        Me.XrLabel13.Multiline = True
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(83.9015!, 18.66653!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel12
        '
        Me.XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info5]")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(175.2951!, 118.4157!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(83.90149!, 18.6665!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel8
        '
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info3]")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(175.2951!, 81.08285!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(83.9015!, 18.6665!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel7
        '
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([part_info2])")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(175.2951!, 62.4163!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(83.90154!, 18.66652!)
        Me.XrLabel7.StylePriority.UseFont = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel7.Summary = XrSummary1
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextFormatString = "{0:0.00}"
        '
        'XrLabel10
        '
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_op_qty]")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(624.9955!, 352.9977!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(118.0004!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPlanned_qty
        '
        Me.lblPlanned_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_qty.LocationFloat = New DevExpress.Utils.PointFloat(624.9955!, 329.9972!)
        Me.lblPlanned_qty.Multiline = True
        Me.lblPlanned_qty.Name = "lblPlanned_qty"
        Me.lblPlanned_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_qty.SizeF = New System.Drawing.SizeF(118.0004!, 23.0!)
        Me.lblPlanned_qty.StylePriority.UseFont = False
        Me.lblPlanned_qty.StylePriority.UseTextAlignment = False
        Me.lblPlanned_qty.Text = "planned_qty"
        Me.lblPlanned_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblWork_order
        '
        Me.lblWork_order.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblWork_order.Multiline = True
        Me.lblWork_order.Name = "lblWork_order"
        Me.lblWork_order.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWork_order.SizeF = New System.Drawing.SizeF(361.2501!, 35.75035!)
        Me.lblWork_order.StylePriority.UseFont = False
        Me.lblWork_order.StylePriority.UseTextAlignment = False
        Me.lblWork_order.Text = "lblWork_order"
        Me.lblWork_order.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[work_order_no]")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(361.2501!, 0.0!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(391.7499!, 35.75037!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'lblPlanned_start_time
        '
        Me.lblPlanned_start_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_start_time.LocationFloat = New DevExpress.Utils.PointFloat(287.4994!, 35.75036!)
        Me.lblPlanned_start_time.Multiline = True
        Me.lblPlanned_start_time.Name = "lblPlanned_start_time"
        Me.lblPlanned_start_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_start_time.SizeF = New System.Drawing.SizeF(169.1931!, 23.0!)
        Me.lblPlanned_start_time.StylePriority.UseFont = False
        Me.lblPlanned_start_time.Text = "planned start time"
        '
        'lblPlanned_end_time
        '
        Me.lblPlanned_end_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_end_time.LocationFloat = New DevExpress.Utils.PointFloat(287.4994!, 81.75036!)
        Me.lblPlanned_end_time.Multiline = True
        Me.lblPlanned_end_time.Name = "lblPlanned_end_time"
        Me.lblPlanned_end_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_end_time.SizeF = New System.Drawing.SizeF(169.1931!, 23.0!)
        Me.lblPlanned_end_time.StylePriority.UseFont = False
        Me.lblPlanned_end_time.Text = "planned end time"
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_start_time]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(287.4994!, 58.75063!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(169.1931!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextFormatString = "{0:yy-MM-dd HH:mm:ss}"
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_end_time]")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(287.4994!, 104.7506!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(169.1931!, 22.99946!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextFormatString = "{0:yy-MM-dd HH:mm:ss}"
        '
        'XrLabel9
        '
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_description]")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 81.75062!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(287.499!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "XrLabel9"
        '
        'lblPart_no
        '
        Me.lblPart_no.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 35.75032!)
        Me.lblPart_no.Multiline = True
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no.SizeF = New System.Drawing.SizeF(287.4994!, 23.0!)
        Me.lblPart_no.Text = "lblPart_no"
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_no]")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 58.75034!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(287.4994!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 22.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(753.0!, 2.083332!)
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.00006!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(566.6501!, 23.00001!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0005245209!, 61.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(753.0!, 2.083336!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(692.6501!, 37.99998!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(60.34991!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(175.2953!, 1.458311!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(391.3548!, 36.54168!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Operationskort"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(618.6182!, 1.458311!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(134.3798!, 17.79165!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCustomer_order_no, Me.XrLabel38, Me.XrLine6, Me.lblPart_info23, Me.XrLabel35, Me.lblOtherInfo11, Me.XrLabel40, Me.lblPart_info7, Me.XrLabel39, Me.XrLabel15, Me.lblCustomer_no, Me.lblOp_no, Me.XrLabel54, Me.lblOtherInfo20, Me.XrLine5, Me.lblCustomer_name, Me.XrLabel37, Me.XrLabel27, Me.XrLabel26, Me.XrLabel25, Me.XrLabel19, Me.lblTolerance, Me.lblTarget_value, Me.lblSpecification, Me.XrLabel55, Me.lblPart_info22, Me.XrLabel56, Me.XrLabel57, Me.XrLabel58, Me.XrLabel59, Me.XrLabel60, Me.XrLabel61, Me.XrLabel62, Me.XrLabel63, Me.XrLabel64, Me.lblOtherInfo1, Me.lblOtherInfo2, Me.lblOtherInfo3, Me.lblOtherInfo4, Me.lblOtherInfo5, Me.lblOtherInfo6, Me.lblOtherInfo7, Me.lblOtherInfo8, Me.lblOtherInfo9, Me.lblOtherInfo10, Me.XrLabel75, Me.XrLabel23, Me.XrLabel24, Me.XrLabel28, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.XrLabel33, Me.XrLabel34, Me.lblPart_info20, Me.XrLabel21, Me.XrLabel22, Me.lblPlannedEndTime, Me.lblPlannedStartTime, Me.XrLabel18, Me.lblMachine_id, Me.XrLabel2, Me.XrLine3, Me.XrLabel6, Me.lblPart_info10, Me.lblPart_info8, Me.lblPart_info6, Me.lblPart_info5, Me.lblPart_info4, Me.lblPart_info3, Me.lblPart_info2, Me.lblPart_info1, Me.XrLabel17, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel8, Me.XrLabel7, Me.XrLabel10, Me.lblPlanned_qty, Me.XrLine2})
        Me.GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("work_order_no", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderBand1.HeightF = 375.9978!
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        '
        'lblCustomer_order_no
        '
        Me.lblCustomer_order_no.LocationFloat = New DevExpress.Utils.PointFloat(543.4576!, 0.0!)
        Me.lblCustomer_order_no.Multiline = True
        Me.lblCustomer_order_no.Name = "lblCustomer_order_no"
        Me.lblCustomer_order_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_order_no.SizeF = New System.Drawing.SizeF(118.9106!, 23.0!)
        Me.lblCustomer_order_no.Text = "customer order no"
        '
        'XrLabel38
        '
        Me.XrLabel38.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[customer_order_no]")})
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(662.3682!, 0.0!)
        Me.XrLabel38.Multiline = True
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(89.90381!, 23.0!)
        Me.XrLabel38.Text = "XrLabel15"
        '
        'XrLine6
        '
        Me.XrLine6.LineWidth = 2
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 288.4976!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(753.0!, 2.083313!)
        '
        'lblPart_info23
        '
        Me.lblPart_info23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 290.5809!)
        Me.lblPart_info23.Multiline = True
        Me.lblPart_info23.Name = "lblPart_info23"
        Me.lblPart_info23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info23.SizeF = New System.Drawing.SizeF(752.9999!, 18.66653!)
        Me.lblPart_info23.StylePriority.UseFont = False
        Me.lblPart_info23.Text = "lblOther_info20"
        '
        'XrLabel35
        '
        Me.XrLabel35.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info23]")})
        Me.XrLabel35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 309.2474!)
        Me.XrLabel35.Multiline = True
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(752.9978!, 18.6665!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.Text = "XrLabel7"
        '
        'lblOtherInfo11
        '
        Me.lblOtherInfo11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo11.LocationFloat = New DevExpress.Utils.PointFloat(408.3336!, 230.4149!)
        Me.lblOtherInfo11.Multiline = True
        Me.lblOtherInfo11.Name = "lblOtherInfo11"
        Me.lblOtherInfo11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo11.SizeF = New System.Drawing.SizeF(182.2867!, 18.66647!)
        Me.lblOtherInfo11.StylePriority.UseFont = False
        Me.lblOtherInfo11.Text = "lblPart_info1"
        '
        'XrLabel40
        '
        Me.XrLabel40.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_11]")})
        Me.XrLabel40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(590.6202!, 230.4149!)
        Me.XrLabel40.Multiline = True
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(162.379!, 18.66644!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.Text = "XrLabel17"
        '
        'lblPart_info7
        '
        Me.lblPart_info7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 155.7487!)
        Me.lblPart_info7.Multiline = True
        Me.lblPart_info7.Name = "lblPart_info7"
        Me.lblPart_info7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info7.SizeF = New System.Drawing.SizeF(175.2955!, 18.6665!)
        Me.lblPart_info7.StylePriority.UseFont = False
        Me.lblPart_info7.Text = "Artikelinformation7"
        '
        'XrLabel39
        '
        Me.XrLabel39.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info7]")})
        Me.XrLabel39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(175.2955!, 155.7489!)
        Me.XrLabel39.Multiline = True
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(155.303!, 18.6665!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "XrLabel7"
        '
        'XrLabel15
        '
        Me.XrLabel15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_12]")})
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(405.76!, 0.0!)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(133.6538!, 23.0!)
        Me.XrLabel15.Text = "XrLabel15"
        '
        'lblCustomer_no
        '
        Me.lblCustomer_no.LocationFloat = New DevExpress.Utils.PointFloat(330.5994!, 0.0!)
        Me.lblCustomer_no.Multiline = True
        Me.lblCustomer_no.Name = "lblCustomer_no"
        Me.lblCustomer_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_no.SizeF = New System.Drawing.SizeF(75.16051!, 23.0!)
        Me.lblCustomer_no.Text = "customer no"
        '
        'XrLabel54
        '
        Me.XrLabel54.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[other_info_20]")})
        Me.XrLabel54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 269.8311!)
        Me.XrLabel54.Multiline = True
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(752.9978!, 18.6665!)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.Text = "XrLabel7"
        '
        'lblOtherInfo20
        '
        Me.lblOtherInfo20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherInfo20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 251.1646!)
        Me.lblOtherInfo20.Multiline = True
        Me.lblOtherInfo20.Name = "lblOtherInfo20"
        Me.lblOtherInfo20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtherInfo20.SizeF = New System.Drawing.SizeF(752.9999!, 18.66653!)
        Me.lblOtherInfo20.StylePriority.UseFont = False
        Me.lblOtherInfo20.Text = "lblOther_info20"
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0005086263!, 249.0813!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(753.0!, 2.083313!)
        '
        'lblCustomer_name
        '
        Me.lblCustomer_name.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCustomer_name.Multiline = True
        Me.lblCustomer_name.Name = "lblCustomer_name"
        Me.lblCustomer_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_name.SizeF = New System.Drawing.SizeF(75.16051!, 23.0!)
        Me.lblCustomer_name.Text = "customer name"
        '
        'XrLabel37
        '
        Me.XrLabel37.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[customer_name]")})
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(75.16051!, 0.0!)
        Me.XrLabel37.Multiline = True
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(255.4389!, 23.0!)
        Me.XrLabel37.Text = "XrLabel37"
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(318.7501!, 174.4153!)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(11.8486!, 18.6665!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "-"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(318.3594!, 137.0821!)
        Me.XrLabel26.Multiline = True
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(11.8486!, 18.6665!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "-"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(318.7496!, 81.08265!)
        Me.XrLabel25.Multiline = True
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(11.8486!, 18.6665!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "-"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(318.7496!, 62.4163!)
        Me.XrLabel19.Multiline = True
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(11.8486!, 18.6665!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "-"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTolerance
        '
        Me.lblTolerance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTolerance.LocationFloat = New DevExpress.Utils.PointFloat(259.1971!, 25.08332!)
        Me.lblTolerance.Multiline = True
        Me.lblTolerance.Name = "lblTolerance"
        Me.lblTolerance.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTolerance.SizeF = New System.Drawing.SizeF(130.9543!, 18.66652!)
        Me.lblTolerance.StylePriority.UseFont = False
        Me.lblTolerance.StylePriority.UseTextAlignment = False
        Me.lblTolerance.Text = "Tolerans"
        Me.lblTolerance.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTarget_value
        '
        Me.lblTarget_value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_value.LocationFloat = New DevExpress.Utils.PointFloat(175.2954!, 25.08329!)
        Me.lblTarget_value.Multiline = True
        Me.lblTarget_value.Name = "lblTarget_value"
        Me.lblTarget_value.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTarget_value.SizeF = New System.Drawing.SizeF(83.90173!, 18.66652!)
        Me.lblTarget_value.StylePriority.UseFont = False
        Me.lblTarget_value.StylePriority.UseTextAlignment = False
        Me.lblTarget_value.Text = "Target Value"
        Me.lblTarget_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSpecification
        '
        Me.lblSpecification.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecification.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.08329!)
        Me.lblSpecification.Multiline = True
        Me.lblSpecification.Name = "lblSpecification"
        Me.lblSpecification.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecification.SizeF = New System.Drawing.SizeF(175.2954!, 18.66652!)
        Me.lblSpecification.StylePriority.UseFont = False
        Me.lblSpecification.StylePriority.UseTextAlignment = False
        Me.lblSpecification.Text = "Specification"
        Me.lblSpecification.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel55
        '
        Me.XrLabel55.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info22]")})
        Me.XrLabel55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(175.2964!, 230.4149!)
        Me.XrLabel55.Multiline = True
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(155.303!, 18.6665!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "XrLabel7"
        '
        'lblPart_info22
        '
        Me.lblPart_info22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info22.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 230.4148!)
        Me.lblPart_info22.Multiline = True
        Me.lblPart_info22.Name = "lblPart_info22"
        Me.lblPart_info22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info22.SizeF = New System.Drawing.SizeF(175.2955!, 18.6665!)
        Me.lblPart_info22.StylePriority.UseFont = False
        Me.lblPart_info22.Text = "lblPart_info1"
        '
        'lblPart_info8
        '
        Me.lblPart_info8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info8.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 174.4153!)
        Me.lblPart_info8.Multiline = True
        Me.lblPart_info8.Name = "lblPart_info8"
        Me.lblPart_info8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info8.SizeF = New System.Drawing.SizeF(175.2954!, 18.6665!)
        Me.lblPart_info8.StylePriority.UseFont = False
        Me.lblPart_info8.Text = "Artikelinformation25"
        '
        'lblPart_info4
        '
        Me.lblPart_info4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_info4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 99.74935!)
        Me.lblPart_info4.Multiline = True
        Me.lblPart_info4.Name = "lblPart_info4"
        Me.lblPart_info4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_info4.SizeF = New System.Drawing.SizeF(175.2954!, 18.66644!)
        Me.lblPart_info4.StylePriority.UseFont = False
        Me.lblPart_info4.Text = "Artikelinformation25"
        '
        'XrLabel11
        '
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info4]")})
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(175.2951!, 99.74935!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(83.90154!, 18.66644!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0004768372!, 127.7501!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(753.0!, 2.083336!)
        '
        'lblPlanned_qty_order
        '
        Me.lblPlanned_qty_order.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_qty_order.LocationFloat = New DevExpress.Utils.PointFloat(609.8177!, 35.75007!)
        Me.lblPlanned_qty_order.Multiline = True
        Me.lblPlanned_qty_order.Name = "lblPlanned_qty_order"
        Me.lblPlanned_qty_order.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_qty_order.SizeF = New System.Drawing.SizeF(143.1827!, 23.0!)
        Me.lblPlanned_qty_order.StylePriority.UseFont = False
        Me.lblPlanned_qty_order.StylePriority.UseTextAlignment = False
        Me.lblPlanned_qty_order.Text = "planned_qty"
        Me.lblPlanned_qty_order.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel36
        '
        Me.XrLabel36.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_op_qty]")})
        Me.XrLabel36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(609.8177!, 58.7501!)
        Me.XrLabel36.Multiline = True
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(143.1827!, 23.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "XrLabel10"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblCompany, Me.XrLine1, Me.XrPageInfo1, Me.lblCreated_date, Me.lblTitle})
        Me.ReportHeader.HeightF = 63.16665!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPlanned_qty_rolls, Me.lblNr_of_rolls, Me.lblNr_of_pallets, Me.lblPlanned_qty_pallets, Me.XrLine4, Me.lblPlanned_qty_order, Me.XrLabel36, Me.XrLabel1, Me.XrLabel5, Me.lblPlanned_start_time, Me.lblPlanned_end_time, Me.XrLabel4, Me.XrLabel3, Me.XrLabel9, Me.lblPart_no, Me.lblWork_order})
        Me.PageHeader.HeightF = 129.8335!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblPlanned_qty_rolls
        '
        Me.lblPlanned_qty_rolls.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_qty_rolls.LocationFloat = New DevExpress.Utils.PointFloat(466.6346!, 81.75065!)
        Me.lblPlanned_qty_rolls.Multiline = True
        Me.lblPlanned_qty_rolls.Name = "lblPlanned_qty_rolls"
        Me.lblPlanned_qty_rolls.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_qty_rolls.SizeF = New System.Drawing.SizeF(143.1828!, 23.0!)
        Me.lblPlanned_qty_rolls.StylePriority.UseFont = False
        Me.lblPlanned_qty_rolls.StylePriority.UseTextAlignment = False
        Me.lblPlanned_qty_rolls.Text = "planned_qty"
        Me.lblPlanned_qty_rolls.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNr_of_rolls
        '
        Me.lblNr_of_rolls.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([CalculatedField1])")})
        Me.lblNr_of_rolls.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNr_of_rolls.LocationFloat = New DevExpress.Utils.PointFloat(466.6346!, 104.7506!)
        Me.lblNr_of_rolls.Multiline = True
        Me.lblNr_of_rolls.Name = "lblNr_of_rolls"
        Me.lblNr_of_rolls.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNr_of_rolls.SizeF = New System.Drawing.SizeF(143.1828!, 22.99945!)
        Me.lblNr_of_rolls.StylePriority.UseFont = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblNr_of_rolls.Summary = XrSummary2
        Me.lblNr_of_rolls.Text = "XrLabel10"
        Me.lblNr_of_rolls.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNr_of_pallets
        '
        Me.lblNr_of_pallets.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([CalculatedField1])")})
        Me.lblNr_of_pallets.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNr_of_pallets.LocationFloat = New DevExpress.Utils.PointFloat(609.8174!, 104.7501!)
        Me.lblNr_of_pallets.Multiline = True
        Me.lblNr_of_pallets.Name = "lblNr_of_pallets"
        Me.lblNr_of_pallets.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNr_of_pallets.SizeF = New System.Drawing.SizeF(143.1828!, 23.0!)
        Me.lblNr_of_pallets.StylePriority.UseFont = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblNr_of_pallets.Summary = XrSummary3
        Me.lblNr_of_pallets.Text = "XrLabel10"
        Me.lblNr_of_pallets.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPlanned_qty_pallets
        '
        Me.lblPlanned_qty_pallets.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_qty_pallets.LocationFloat = New DevExpress.Utils.PointFloat(609.8174!, 81.75011!)
        Me.lblPlanned_qty_pallets.Multiline = True
        Me.lblPlanned_qty_pallets.Name = "lblPlanned_qty_pallets"
        Me.lblPlanned_qty_pallets.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_qty_pallets.SizeF = New System.Drawing.SizeF(143.1828!, 23.0!)
        Me.lblPlanned_qty_pallets.StylePriority.UseFont = False
        Me.lblPlanned_qty_pallets.StylePriority.UseTextAlignment = False
        Me.lblPlanned_qty_pallets.Text = "planned_qty"
        Me.lblPlanned_qty_pallets.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CalculatedField1
        '
        Me.CalculatedField1.DataMember = "planned_work_order_data"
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
        'fensavo_report_operation_card_analysis
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportFooter, Me.GroupHeaderBand1, Me.ReportHeader, Me.PageHeader})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.CalculatedField1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1, Me.SqlDataSource3})
        Me.DataMember = "planned_work_order_data"
        Me.DataSource = Me.SqlDataSource3
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(47, 27, 12, 19)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
