<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucPivotOverview
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl, dit formulier overschrijft de Dispose-methode om de lijst met onderdelen op te schonen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Vereist voor de Windows Form-ontwerper
    Private components As System.ComponentModel.IContainer

    'OPMERKING: De volgende procedure is vereist voor de Windows Form-ontwerper
    'Kan worden aangepast met de Windows Form-ontwerper.  
    'Gebruik de code-editor niet om de procedure te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim PivotGridFormatRule1 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleDataBar1 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim FormatRuleFieldIntersectionSettings1 As DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings = New DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings()
        Dim PivotGridFormatRule2 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleDataBar2 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim FormatRuleFieldIntersectionSettings2 As DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings = New DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings()
        Dim PivotGridFormatRule3 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleDataBar3 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim FormatRuleFieldIntersectionSettings3 As DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings = New DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings()
        Dim PivotGridFormatRule4 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleDataBar4 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim FormatRuleFieldIntersectionSettings4 As DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings = New DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings()
        Dim PivotGridFormatRule5 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleDataBar5 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim FormatRuleFieldIntersectionSettings5 As DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings = New DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings()
        Dim PivotGridFormatRule6 As DevExpress.XtraPivotGrid.PivotGridFormatRule = New DevExpress.XtraPivotGrid.PivotGridFormatRule()
        Dim FormatConditionRuleDataBar6 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim FormatRuleFieldIntersectionSettings6 As DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings = New DevExpress.XtraPivotGrid.FormatRuleFieldIntersectionSettings()
        Dim PivotGridGroup1 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim DataSourceColumnBinding1 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding2 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding3 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding4 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding5 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding6 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding7 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding8 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding9 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding10 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding11 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding12 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding13 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding14 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding15 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding16 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Me.pgcOverview = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fieldExtendedPrice = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldName = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSalesYear = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTrademark = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDiscount = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCylinders = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldHorsepower = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDoors = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBodyStyle = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSalesMonth = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSalesDay = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldModification = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMPGCity = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMPGHighway = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSalesDate = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldModelPrice = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.bgwLoadData = New System.ComponentModel.BackgroundWorker()
        CType(Me.pgcOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pgcOverview
        '
        Me.pgcOverview.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pgcOverview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgcOverview.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldExtendedPrice, Me.fieldName, Me.fieldSalesYear, Me.fieldTrademark, Me.fieldDiscount, Me.fieldCylinders, Me.fieldHorsepower, Me.fieldDoors, Me.fieldBodyStyle, Me.fieldSalesMonth, Me.fieldSalesDay, Me.fieldModification, Me.fieldMPGCity, Me.fieldMPGHighway, Me.fieldSalesDate, Me.fieldModelPrice})
        PivotGridFormatRule1.Name = "Format0"
        FormatConditionRuleDataBar1.Appearance.Options.UseBorderColor = True
        FormatConditionRuleDataBar1.PredefinedName = "Blue Gradient"
        PivotGridFormatRule1.Rule = FormatConditionRuleDataBar1
        PivotGridFormatRule1.Settings = FormatRuleFieldIntersectionSettings1
        PivotGridFormatRule2.Name = "Format1"
        FormatConditionRuleDataBar2.Appearance.Options.UseBorderColor = True
        FormatConditionRuleDataBar2.PredefinedName = "Blue Gradient"
        PivotGridFormatRule2.Rule = FormatConditionRuleDataBar2
        PivotGridFormatRule2.Settings = FormatRuleFieldIntersectionSettings2
        PivotGridFormatRule3.Name = "Format2"
        FormatConditionRuleDataBar3.Appearance.Options.UseBorderColor = True
        FormatConditionRuleDataBar3.PredefinedName = "Blue Gradient"
        PivotGridFormatRule3.Rule = FormatConditionRuleDataBar3
        PivotGridFormatRule3.Settings = FormatRuleFieldIntersectionSettings3
        PivotGridFormatRule4.Name = "Format3"
        FormatConditionRuleDataBar4.Appearance.Options.UseBorderColor = True
        FormatConditionRuleDataBar4.PredefinedName = "Coral Gradient"
        PivotGridFormatRule4.Rule = FormatConditionRuleDataBar4
        PivotGridFormatRule4.Settings = FormatRuleFieldIntersectionSettings4
        PivotGridFormatRule5.Name = "Format4"
        FormatConditionRuleDataBar5.Appearance.Options.UseBorderColor = True
        FormatConditionRuleDataBar5.PredefinedName = "Coral Gradient"
        PivotGridFormatRule5.Rule = FormatConditionRuleDataBar5
        PivotGridFormatRule5.Settings = FormatRuleFieldIntersectionSettings5
        PivotGridFormatRule6.Name = "Format5"
        FormatConditionRuleDataBar6.Appearance.Options.UseBorderColor = True
        FormatConditionRuleDataBar6.PredefinedName = "Coral Gradient"
        PivotGridFormatRule6.Rule = FormatConditionRuleDataBar6
        PivotGridFormatRule6.Settings = FormatRuleFieldIntersectionSettings6
        Me.pgcOverview.FormatRules.Add(PivotGridFormatRule1)
        Me.pgcOverview.FormatRules.Add(PivotGridFormatRule2)
        Me.pgcOverview.FormatRules.Add(PivotGridFormatRule3)
        Me.pgcOverview.FormatRules.Add(PivotGridFormatRule4)
        Me.pgcOverview.FormatRules.Add(PivotGridFormatRule5)
        Me.pgcOverview.FormatRules.Add(PivotGridFormatRule6)
        Me.pgcOverview.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup1})
        Me.pgcOverview.Location = New System.Drawing.Point(0, 0)
        Me.pgcOverview.Margin = New System.Windows.Forms.Padding(0)
        Me.pgcOverview.Name = "pgcOverview"
        Me.pgcOverview.OptionsCustomization.AllowHideFields = DevExpress.XtraPivotGrid.AllowHideFieldsType.Never
        Me.pgcOverview.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.pgcOverview.OptionsLayout.StoreAllOptions = True
        Me.pgcOverview.OptionsLayout.StoreAppearance = True
        Me.pgcOverview.OptionsLayout.StoreFormatRules = True
        Me.pgcOverview.OptionsLayout.StoreLayoutOptions = True
        Me.pgcOverview.OptionsMenu.EnableFormatRulesMenu = True
        Me.pgcOverview.OptionsView.AllowHtmlDrawHeaders = True
        Me.pgcOverview.OptionsView.FilterCriteriaDisplayStyle = DevExpress.XtraEditors.FilterCriteriaDisplayStyle.Visual
        Me.pgcOverview.Size = New System.Drawing.Size(573, 312)
        Me.pgcOverview.TabIndex = 8
        '
        'fieldExtendedPrice
        '
        Me.fieldExtendedPrice.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldExtendedPrice.AreaIndex = 0
        Me.fieldExtendedPrice.Caption = "Extended Price"
        Me.fieldExtendedPrice.CellFormat.FormatString = "c0"
        Me.fieldExtendedPrice.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        DataSourceColumnBinding1.ColumnName = "ModelPrice"
        Me.fieldExtendedPrice.DataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding("[ModelPrice] * (1 - [Discount])")
        Me.fieldExtendedPrice.Name = "fieldExtendedPrice"
        Me.fieldExtendedPrice.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[False]
        Me.fieldExtendedPrice.UnboundFieldName = "fieldExtendedPrice"
        '
        'fieldName
        '
        Me.fieldName.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldName.AreaIndex = 0
        Me.fieldName.Caption = "Name"
        DataSourceColumnBinding2.ColumnName = "Name"
        Me.fieldName.DataBinding = DataSourceColumnBinding2
        Me.fieldName.Name = "fieldName"
        '
        'fieldSalesYear
        '
        Me.fieldSalesYear.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldSalesYear.AreaIndex = 0
        Me.fieldSalesYear.Caption = "Year"
        DataSourceColumnBinding3.ColumnName = "SalesDate"
        DataSourceColumnBinding3.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.fieldSalesYear.DataBinding = DataSourceColumnBinding3
        Me.fieldSalesYear.Name = "fieldSalesYear"
        Me.fieldSalesYear.UnboundFieldName = "fieldSalesYear"
        '
        'fieldTrademark
        '
        Me.fieldTrademark.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTrademark.AreaIndex = 1
        Me.fieldTrademark.Caption = "Trademark"
        DataSourceColumnBinding4.ColumnName = "Trademark"
        Me.fieldTrademark.DataBinding = DataSourceColumnBinding4
        Me.fieldTrademark.Name = "fieldTrademark"
        '
        'fieldDiscount
        '
        Me.fieldDiscount.AreaIndex = 0
        DataSourceColumnBinding5.ColumnName = "Discount"
        Me.fieldDiscount.DataBinding = DataSourceColumnBinding5
        Me.fieldDiscount.Name = "fieldDiscount"
        Me.fieldDiscount.Visible = False
        '
        'fieldCylinders
        '
        Me.fieldCylinders.AreaIndex = 0
        DataSourceColumnBinding6.ColumnName = "Cylinders"
        Me.fieldCylinders.DataBinding = DataSourceColumnBinding6
        Me.fieldCylinders.Name = "fieldCylinders"
        Me.fieldCylinders.Visible = False
        '
        'fieldHorsepower
        '
        Me.fieldHorsepower.AreaIndex = 0
        DataSourceColumnBinding7.ColumnName = "Horsepower"
        Me.fieldHorsepower.DataBinding = DataSourceColumnBinding7
        Me.fieldHorsepower.Name = "fieldHorsepower"
        Me.fieldHorsepower.Visible = False
        '
        'fieldDoors
        '
        Me.fieldDoors.AreaIndex = 1
        DataSourceColumnBinding8.ColumnName = "Doors"
        Me.fieldDoors.DataBinding = DataSourceColumnBinding8
        Me.fieldDoors.Name = "fieldDoors"
        Me.fieldDoors.Visible = False
        '
        'fieldBodyStyle
        '
        Me.fieldBodyStyle.AreaIndex = 0
        DataSourceColumnBinding9.ColumnName = "BodyStyle"
        Me.fieldBodyStyle.DataBinding = DataSourceColumnBinding9
        Me.fieldBodyStyle.Name = "fieldBodyStyle"
        '
        'fieldSalesMonth
        '
        Me.fieldSalesMonth.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldSalesMonth.AreaIndex = 1
        Me.fieldSalesMonth.Caption = "Month"
        DataSourceColumnBinding10.ColumnName = "SalesDate"
        DataSourceColumnBinding10.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.fieldSalesMonth.DataBinding = DataSourceColumnBinding10
        Me.fieldSalesMonth.Name = "fieldSalesMonth"
        '
        'fieldSalesDay
        '
        Me.fieldSalesDay.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldSalesDay.AreaIndex = 2
        Me.fieldSalesDay.Caption = "Day"
        DataSourceColumnBinding11.ColumnName = "SalesDate"
        DataSourceColumnBinding11.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateDay
        Me.fieldSalesDay.DataBinding = DataSourceColumnBinding11
        Me.fieldSalesDay.Name = "fieldSalesDay"
        Me.fieldSalesDay.UnboundFieldName = "fieldSalesDay"
        '
        'fieldModification
        '
        Me.fieldModification.AreaIndex = 1
        DataSourceColumnBinding12.ColumnName = "Modification"
        Me.fieldModification.DataBinding = DataSourceColumnBinding12
        Me.fieldModification.Name = "fieldModification"
        '
        'fieldMPGCity
        '
        Me.fieldMPGCity.AreaIndex = 2
        Me.fieldMPGCity.Caption = "MPG <b>City"
        DataSourceColumnBinding13.ColumnName = "MPGCity"
        Me.fieldMPGCity.DataBinding = DataSourceColumnBinding13
        Me.fieldMPGCity.Name = "fieldMPGCity"
        '
        'fieldMPGHighway
        '
        Me.fieldMPGHighway.AreaIndex = 3
        Me.fieldMPGHighway.Caption = "MPG <b>Highway"
        DataSourceColumnBinding14.ColumnName = "MPGHighway"
        Me.fieldMPGHighway.DataBinding = DataSourceColumnBinding14
        Me.fieldMPGHighway.Name = "fieldMPGHighway"
        '
        'fieldSalesDate
        '
        Me.fieldSalesDate.AreaIndex = 4
        DataSourceColumnBinding15.ColumnName = "SalesDate"
        DataSourceColumnBinding15.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.[Date]
        Me.fieldSalesDate.DataBinding = DataSourceColumnBinding15
        Me.fieldSalesDate.Name = "fieldSalesDate"
        Me.fieldSalesDate.UnboundFieldName = "fieldSalesDate"
        '
        'fieldModelPrice
        '
        Me.fieldModelPrice.AreaIndex = 5
        DataSourceColumnBinding16.ColumnName = "ModelPrice"
        Me.fieldModelPrice.DataBinding = DataSourceColumnBinding16
        Me.fieldModelPrice.Name = "fieldModelPrice"
        '
        'bgwLoadData
        '
        '
        'ucPivotOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pgcOverview)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucPivotOverview"
        Me.Size = New System.Drawing.Size(573, 312)
        CType(Me.pgcOverview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents pgcOverview As DevExpress.XtraPivotGrid.PivotGridControl
    Private WithEvents fieldExtendedPrice As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldName As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldSalesYear As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldTrademark As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldDiscount As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldCylinders As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldHorsepower As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldDoors As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldBodyStyle As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldSalesMonth As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldSalesDay As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldModification As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldMPGCity As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldMPGHighway As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldSalesDate As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents fieldModelPrice As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents bgwLoadData As System.ComponentModel.BackgroundWorker
End Class
