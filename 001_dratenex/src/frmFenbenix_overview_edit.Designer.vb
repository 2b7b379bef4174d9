<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFenbenix_overview_edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFenbenix_overview_edit))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gpcTest_list = New DevExpress.XtraEditors.GroupControl()
        Me.tblpTests = New System.Windows.Forms.TableLayoutPanel()
        Me.gcTests = New DevExpress.XtraGrid.GridControl()
        Me.gvTests = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOpen_test = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.gpcEdit_values = New DevExpress.XtraEditors.GroupControl()
        Me.tblpEdit = New System.Windows.Forms.TableLayoutPanel()
        Me.lblK_tron_g_per_m = New DevExpress.XtraEditors.LabelControl()
        Me.lblPressure_test_sigma = New DevExpress.XtraEditors.LabelControl()
        Me.lblPressure_test_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblOxidation = New DevExpress.XtraEditors.LabelControl()
        Me.lblShrinkage = New DevExpress.XtraEditors.LabelControl()
        Me.lblBending = New DevExpress.XtraEditors.LabelControl()
        Me.lblVisual_control_outside = New DevExpress.XtraEditors.LabelControl()
        Me.lblVisual_control_dimension = New DevExpress.XtraEditors.LabelControl()
        Me.lblVisual_control_color = New DevExpress.XtraEditors.LabelControl()
        Me.lblMicro_x_max = New DevExpress.XtraEditors.LabelControl()
        Me.lblMicro_y_max = New DevExpress.XtraEditors.LabelControl()
        Me.lblDensity_intern = New DevExpress.XtraEditors.LabelControl()
        Me.lblDensity_sintef = New DevExpress.XtraEditors.LabelControl()
        Me.lblOther_dispersing = New DevExpress.XtraEditors.LabelControl()
        Me.lblOther_mfr_pipe = New DevExpress.XtraEditors.LabelControl()
        Me.lblOther_mfr_mtrl = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblExtra_field_10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtK_tron_g_per_m = New DevExpress.XtraEditors.TextEdit()
        Me.txtPressure_test_sigma = New DevExpress.XtraEditors.TextEdit()
        Me.txtPressure_test_time = New DevExpress.XtraEditors.TextEdit()
        Me.txtOxidation = New DevExpress.XtraEditors.TextEdit()
        Me.txtShrinkage = New DevExpress.XtraEditors.TextEdit()
        Me.txtBending = New DevExpress.XtraEditors.TextEdit()
        Me.txtVisual_control_outside = New DevExpress.XtraEditors.TextEdit()
        Me.txtVisual_control_dimension = New DevExpress.XtraEditors.TextEdit()
        Me.txtVisual_control_color = New DevExpress.XtraEditors.TextEdit()
        Me.txtMicro_x_max = New DevExpress.XtraEditors.TextEdit()
        Me.txtMicro_y_max = New DevExpress.XtraEditors.TextEdit()
        Me.txtDensity_intern = New DevExpress.XtraEditors.TextEdit()
        Me.txtDensity_sintef = New DevExpress.XtraEditors.TextEdit()
        Me.txtOther_dispersing = New DevExpress.XtraEditors.TextEdit()
        Me.txtOther_mfr_pipe = New DevExpress.XtraEditors.TextEdit()
        Me.txtOther_mfr_mtrl = New DevExpress.XtraEditors.TextEdit()
        Me.txtColor = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_7 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_8 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_9 = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtra_field_10 = New DevExpress.XtraEditors.TextEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_activities = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_overview_row = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.gpcTest_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcTest_list.SuspendLayout()
        Me.tblpTests.SuspendLayout()
        CType(Me.gcTests, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTests, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcEdit_values, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcEdit_values.SuspendLayout()
        Me.tblpEdit.SuspendLayout()
        CType(Me.txtK_tron_g_per_m.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressure_test_sigma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressure_test_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOxidation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShrinkage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBending.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisual_control_outside.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisual_control_dimension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisual_control_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMicro_x_max.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMicro_y_max.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDensity_intern.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDensity_sintef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_dispersing.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_mfr_pipe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_mfr_mtrl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtra_field_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 2
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 705.0!))
        Me.tblpMain.Controls.Add(Me.gpcTest_list, 0, 0)
        Me.tblpMain.Controls.Add(Me.gpcEdit_values, 1, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 1
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1008, 661)
        Me.tblpMain.TabIndex = 0
        '
        'gpcTest_list
        '
        Me.gpcTest_list.Controls.Add(Me.tblpTests)
        Me.gpcTest_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcTest_list.Location = New System.Drawing.Point(3, 3)
        Me.gpcTest_list.Name = "gpcTest_list"
        Me.gpcTest_list.Size = New System.Drawing.Size(297, 655)
        Me.gpcTest_list.TabIndex = 0
        Me.gpcTest_list.Text = "Tester"
        '
        'tblpTests
        '
        Me.tblpTests.ColumnCount = 2
        Me.tblpTests.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTests.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTests.Controls.Add(Me.gcTests, 0, 0)
        Me.tblpTests.Controls.Add(Me.btnOpen_test, 1, 1)
        Me.tblpTests.Controls.Add(Me.btnClose, 0, 1)
        Me.tblpTests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTests.Location = New System.Drawing.Point(2, 23)
        Me.tblpTests.Name = "tblpTests"
        Me.tblpTests.RowCount = 2
        Me.tblpTests.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpTests.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpTests.Size = New System.Drawing.Size(293, 630)
        Me.tblpTests.TabIndex = 0
        '
        'gcTests
        '
        Me.tblpTests.SetColumnSpan(Me.gcTests, 2)
        Me.gcTests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTests.Location = New System.Drawing.Point(3, 3)
        Me.gcTests.MainView = Me.gvTests
        Me.gcTests.Name = "gcTests"
        Me.gcTests.Size = New System.Drawing.Size(287, 594)
        Me.gcTests.TabIndex = 0
        Me.gcTests.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTests})
        '
        'gvTests
        '
        Me.gvTests.GridControl = Me.gcTests
        Me.gvTests.Name = "gvTests"
        Me.gvTests.OptionsBehavior.Editable = False
        Me.gvTests.OptionsView.ColumnAutoWidth = False
        Me.gvTests.OptionsView.ShowGroupPanel = False
        '
        'btnOpen_test
        '
        Me.btnOpen_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpen_test.Location = New System.Drawing.Point(215, 604)
        Me.btnOpen_test.Name = "btnOpen_test"
        Me.btnOpen_test.Size = New System.Drawing.Size(75, 23)
        Me.btnOpen_test.TabIndex = 1
        Me.btnOpen_test.Text = "Öppna"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(3, 603)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Stäng"
        '
        'gpcEdit_values
        '
        Me.gpcEdit_values.Controls.Add(Me.tblpEdit)
        Me.gpcEdit_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcEdit_values.Location = New System.Drawing.Point(306, 3)
        Me.gpcEdit_values.Name = "gpcEdit_values"
        Me.gpcEdit_values.Size = New System.Drawing.Size(699, 655)
        Me.gpcEdit_values.TabIndex = 1
        Me.gpcEdit_values.Text = "Redigera"
        '
        'tblpEdit
        '
        Me.tblpEdit.ColumnCount = 4
        Me.tblpEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpEdit.Controls.Add(Me.lblK_tron_g_per_m, 0, 0)
        Me.tblpEdit.Controls.Add(Me.lblPressure_test_sigma, 0, 1)
        Me.tblpEdit.Controls.Add(Me.lblPressure_test_time, 0, 2)
        Me.tblpEdit.Controls.Add(Me.lblOxidation, 0, 3)
        Me.tblpEdit.Controls.Add(Me.lblShrinkage, 0, 4)
        Me.tblpEdit.Controls.Add(Me.lblBending, 0, 5)
        Me.tblpEdit.Controls.Add(Me.lblVisual_control_outside, 0, 6)
        Me.tblpEdit.Controls.Add(Me.lblVisual_control_dimension, 0, 7)
        Me.tblpEdit.Controls.Add(Me.lblVisual_control_color, 0, 8)
        Me.tblpEdit.Controls.Add(Me.lblMicro_x_max, 0, 9)
        Me.tblpEdit.Controls.Add(Me.lblMicro_y_max, 0, 10)
        Me.tblpEdit.Controls.Add(Me.lblDensity_intern, 0, 11)
        Me.tblpEdit.Controls.Add(Me.lblDensity_sintef, 0, 12)
        Me.tblpEdit.Controls.Add(Me.lblOther_dispersing, 0, 13)
        Me.tblpEdit.Controls.Add(Me.lblOther_mfr_pipe, 0, 14)
        Me.tblpEdit.Controls.Add(Me.lblOther_mfr_mtrl, 2, 0)
        Me.tblpEdit.Controls.Add(Me.LabelControl2, 2, 1)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_1, 2, 2)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_2, 2, 3)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_3, 2, 4)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_4, 2, 5)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_5, 2, 6)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_6, 2, 7)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_7, 2, 8)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_8, 2, 9)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_9, 2, 10)
        Me.tblpEdit.Controls.Add(Me.lblExtra_field_10, 2, 11)
        Me.tblpEdit.Controls.Add(Me.txtK_tron_g_per_m, 1, 0)
        Me.tblpEdit.Controls.Add(Me.txtPressure_test_sigma, 1, 1)
        Me.tblpEdit.Controls.Add(Me.txtPressure_test_time, 1, 2)
        Me.tblpEdit.Controls.Add(Me.txtOxidation, 1, 3)
        Me.tblpEdit.Controls.Add(Me.txtShrinkage, 1, 4)
        Me.tblpEdit.Controls.Add(Me.txtBending, 1, 5)
        Me.tblpEdit.Controls.Add(Me.txtVisual_control_outside, 1, 6)
        Me.tblpEdit.Controls.Add(Me.txtVisual_control_dimension, 1, 7)
        Me.tblpEdit.Controls.Add(Me.txtVisual_control_color, 1, 8)
        Me.tblpEdit.Controls.Add(Me.txtMicro_x_max, 1, 9)
        Me.tblpEdit.Controls.Add(Me.txtMicro_y_max, 1, 10)
        Me.tblpEdit.Controls.Add(Me.txtDensity_intern, 1, 11)
        Me.tblpEdit.Controls.Add(Me.txtDensity_sintef, 1, 12)
        Me.tblpEdit.Controls.Add(Me.txtOther_dispersing, 1, 13)
        Me.tblpEdit.Controls.Add(Me.txtOther_mfr_pipe, 1, 14)
        Me.tblpEdit.Controls.Add(Me.txtOther_mfr_mtrl, 3, 0)
        Me.tblpEdit.Controls.Add(Me.txtColor, 3, 1)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_1, 3, 2)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_2, 3, 3)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_3, 3, 4)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_4, 3, 5)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_5, 3, 6)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_6, 3, 7)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_7, 3, 8)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_8, 3, 9)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_9, 3, 10)
        Me.tblpEdit.Controls.Add(Me.txtExtra_field_10, 3, 11)
        Me.tblpEdit.Controls.Add(Me.btnSave, 3, 21)
        Me.tblpEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpEdit.Location = New System.Drawing.Point(2, 23)
        Me.tblpEdit.Name = "tblpEdit"
        Me.tblpEdit.RowCount = 22
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpEdit.Size = New System.Drawing.Size(695, 630)
        Me.tblpEdit.TabIndex = 0
        '
        'lblK_tron_g_per_m
        '
        Me.lblK_tron_g_per_m.Appearance.Options.UseTextOptions = True
        Me.lblK_tron_g_per_m.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblK_tron_g_per_m.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblK_tron_g_per_m.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblK_tron_g_per_m.Location = New System.Drawing.Point(3, 3)
        Me.lblK_tron_g_per_m.Name = "lblK_tron_g_per_m"
        Me.lblK_tron_g_per_m.Size = New System.Drawing.Size(167, 19)
        Me.lblK_tron_g_per_m.TabIndex = 6
        Me.lblK_tron_g_per_m.Text = "kg/h:"
        '
        'lblPressure_test_sigma
        '
        Me.lblPressure_test_sigma.Appearance.Options.UseTextOptions = True
        Me.lblPressure_test_sigma.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPressure_test_sigma.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPressure_test_sigma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPressure_test_sigma.Location = New System.Drawing.Point(3, 28)
        Me.lblPressure_test_sigma.Name = "lblPressure_test_sigma"
        Me.lblPressure_test_sigma.Size = New System.Drawing.Size(167, 19)
        Me.lblPressure_test_sigma.TabIndex = 8
        Me.lblPressure_test_sigma.Text = "Trycktest σ:"
        '
        'lblPressure_test_time
        '
        Me.lblPressure_test_time.Appearance.Options.UseTextOptions = True
        Me.lblPressure_test_time.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPressure_test_time.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPressure_test_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPressure_test_time.Location = New System.Drawing.Point(3, 53)
        Me.lblPressure_test_time.Name = "lblPressure_test_time"
        Me.lblPressure_test_time.Size = New System.Drawing.Size(167, 19)
        Me.lblPressure_test_time.TabIndex = 9
        Me.lblPressure_test_time.Text = "Trycktest tid:"
        '
        'lblOxidation
        '
        Me.lblOxidation.Appearance.Options.UseTextOptions = True
        Me.lblOxidation.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOxidation.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOxidation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOxidation.Location = New System.Drawing.Point(3, 78)
        Me.lblOxidation.Name = "lblOxidation"
        Me.lblOxidation.Size = New System.Drawing.Size(167, 19)
        Me.lblOxidation.TabIndex = 10
        Me.lblOxidation.Text = "Oxidering:"
        '
        'lblShrinkage
        '
        Me.lblShrinkage.Appearance.Options.UseTextOptions = True
        Me.lblShrinkage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblShrinkage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblShrinkage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShrinkage.Location = New System.Drawing.Point(3, 103)
        Me.lblShrinkage.Name = "lblShrinkage"
        Me.lblShrinkage.Size = New System.Drawing.Size(167, 19)
        Me.lblShrinkage.TabIndex = 11
        Me.lblShrinkage.Text = "Krymp:"
        '
        'lblBending
        '
        Me.lblBending.Appearance.Options.UseTextOptions = True
        Me.lblBending.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBending.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblBending.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBending.Location = New System.Drawing.Point(3, 128)
        Me.lblBending.Name = "lblBending"
        Me.lblBending.Size = New System.Drawing.Size(167, 19)
        Me.lblBending.TabIndex = 12
        Me.lblBending.Text = "Böjning:"
        '
        'lblVisual_control_outside
        '
        Me.lblVisual_control_outside.Appearance.Options.UseTextOptions = True
        Me.lblVisual_control_outside.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVisual_control_outside.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblVisual_control_outside.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVisual_control_outside.Location = New System.Drawing.Point(3, 153)
        Me.lblVisual_control_outside.Name = "lblVisual_control_outside"
        Me.lblVisual_control_outside.Size = New System.Drawing.Size(167, 19)
        Me.lblVisual_control_outside.TabIndex = 13
        Me.lblVisual_control_outside.Text = "Visuell kontroll Utsida, Sintef 6.4:"
        '
        'lblVisual_control_dimension
        '
        Me.lblVisual_control_dimension.Appearance.Options.UseTextOptions = True
        Me.lblVisual_control_dimension.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVisual_control_dimension.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblVisual_control_dimension.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVisual_control_dimension.Location = New System.Drawing.Point(3, 178)
        Me.lblVisual_control_dimension.Name = "lblVisual_control_dimension"
        Me.lblVisual_control_dimension.Size = New System.Drawing.Size(167, 19)
        Me.lblVisual_control_dimension.TabIndex = 14
        Me.lblVisual_control_dimension.Text = "Visuell kontroll Dimension:"
        '
        'lblVisual_control_color
        '
        Me.lblVisual_control_color.Appearance.Options.UseTextOptions = True
        Me.lblVisual_control_color.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVisual_control_color.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblVisual_control_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVisual_control_color.Location = New System.Drawing.Point(3, 203)
        Me.lblVisual_control_color.Name = "lblVisual_control_color"
        Me.lblVisual_control_color.Size = New System.Drawing.Size(167, 19)
        Me.lblVisual_control_color.TabIndex = 15
        Me.lblVisual_control_color.Text = "Visuell kontroll Färgkontroll:"
        '
        'lblMicro_x_max
        '
        Me.lblMicro_x_max.Appearance.Options.UseTextOptions = True
        Me.lblMicro_x_max.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMicro_x_max.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMicro_x_max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMicro_x_max.Location = New System.Drawing.Point(3, 228)
        Me.lblMicro_x_max.Name = "lblMicro_x_max"
        Me.lblMicro_x_max.Size = New System.Drawing.Size(167, 19)
        Me.lblMicro_x_max.TabIndex = 16
        Me.lblMicro_x_max.Text = "X-max, %:"
        '
        'lblMicro_y_max
        '
        Me.lblMicro_y_max.Appearance.Options.UseTextOptions = True
        Me.lblMicro_y_max.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMicro_y_max.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMicro_y_max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMicro_y_max.Location = New System.Drawing.Point(3, 253)
        Me.lblMicro_y_max.Name = "lblMicro_y_max"
        Me.lblMicro_y_max.Size = New System.Drawing.Size(167, 19)
        Me.lblMicro_y_max.TabIndex = 17
        Me.lblMicro_y_max.Text = "Y-max, %:"
        '
        'lblDensity_intern
        '
        Me.lblDensity_intern.Appearance.Options.UseTextOptions = True
        Me.lblDensity_intern.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDensity_intern.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDensity_intern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDensity_intern.Location = New System.Drawing.Point(3, 278)
        Me.lblDensity_intern.Name = "lblDensity_intern"
        Me.lblDensity_intern.Size = New System.Drawing.Size(167, 19)
        Me.lblDensity_intern.TabIndex = 18
        Me.lblDensity_intern.Text = "Täthetstest Intern:"
        '
        'lblDensity_sintef
        '
        Me.lblDensity_sintef.Appearance.Options.UseTextOptions = True
        Me.lblDensity_sintef.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDensity_sintef.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDensity_sintef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDensity_sintef.Location = New System.Drawing.Point(3, 303)
        Me.lblDensity_sintef.Name = "lblDensity_sintef"
        Me.lblDensity_sintef.Size = New System.Drawing.Size(167, 19)
        Me.lblDensity_sintef.TabIndex = 19
        Me.lblDensity_sintef.Text = "Täthetstest Sintef 6.9:"
        '
        'lblOther_dispersing
        '
        Me.lblOther_dispersing.Appearance.Options.UseTextOptions = True
        Me.lblOther_dispersing.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOther_dispersing.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOther_dispersing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOther_dispersing.Location = New System.Drawing.Point(3, 328)
        Me.lblOther_dispersing.Name = "lblOther_dispersing"
        Me.lblOther_dispersing.Size = New System.Drawing.Size(167, 19)
        Me.lblOther_dispersing.TabIndex = 20
        Me.lblOther_dispersing.Text = "Övrigt Dispergering:"
        '
        'lblOther_mfr_pipe
        '
        Me.lblOther_mfr_pipe.Appearance.Options.UseTextOptions = True
        Me.lblOther_mfr_pipe.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOther_mfr_pipe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOther_mfr_pipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOther_mfr_pipe.Location = New System.Drawing.Point(3, 353)
        Me.lblOther_mfr_pipe.Name = "lblOther_mfr_pipe"
        Me.lblOther_mfr_pipe.Size = New System.Drawing.Size(167, 19)
        Me.lblOther_mfr_pipe.TabIndex = 21
        Me.lblOther_mfr_pipe.Text = "Övrigt MFR rör, 190°C:"
        '
        'lblOther_mfr_mtrl
        '
        Me.lblOther_mfr_mtrl.Appearance.Options.UseTextOptions = True
        Me.lblOther_mfr_mtrl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOther_mfr_mtrl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblOther_mfr_mtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOther_mfr_mtrl.Location = New System.Drawing.Point(349, 3)
        Me.lblOther_mfr_mtrl.Name = "lblOther_mfr_mtrl"
        Me.lblOther_mfr_mtrl.Size = New System.Drawing.Size(167, 19)
        Me.lblOther_mfr_mtrl.TabIndex = 22
        Me.lblOther_mfr_mtrl.Text = "Övrigt MFR mtrl, 190°C:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(349, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(167, 19)
        Me.LabelControl2.TabIndex = 23
        Me.LabelControl2.Text = "Färg:"
        '
        'lblExtra_field_1
        '
        Me.lblExtra_field_1.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_1.Location = New System.Drawing.Point(349, 53)
        Me.lblExtra_field_1.Name = "lblExtra_field_1"
        Me.lblExtra_field_1.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_1.TabIndex = 24
        Me.lblExtra_field_1.Text = "Extrafält 1:"
        '
        'lblExtra_field_2
        '
        Me.lblExtra_field_2.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_2.Location = New System.Drawing.Point(349, 78)
        Me.lblExtra_field_2.Name = "lblExtra_field_2"
        Me.lblExtra_field_2.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_2.TabIndex = 25
        Me.lblExtra_field_2.Text = "Extrafält 2:"
        '
        'lblExtra_field_3
        '
        Me.lblExtra_field_3.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_3.Location = New System.Drawing.Point(349, 103)
        Me.lblExtra_field_3.Name = "lblExtra_field_3"
        Me.lblExtra_field_3.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_3.TabIndex = 26
        Me.lblExtra_field_3.Text = "Extrafält 3:"
        '
        'lblExtra_field_4
        '
        Me.lblExtra_field_4.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_4.Location = New System.Drawing.Point(349, 128)
        Me.lblExtra_field_4.Name = "lblExtra_field_4"
        Me.lblExtra_field_4.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_4.TabIndex = 27
        Me.lblExtra_field_4.Text = "Extrafält 4:"
        '
        'lblExtra_field_5
        '
        Me.lblExtra_field_5.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_5.Location = New System.Drawing.Point(349, 153)
        Me.lblExtra_field_5.Name = "lblExtra_field_5"
        Me.lblExtra_field_5.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_5.TabIndex = 28
        Me.lblExtra_field_5.Text = "Extrafält 5:"
        '
        'lblExtra_field_6
        '
        Me.lblExtra_field_6.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_6.Location = New System.Drawing.Point(349, 178)
        Me.lblExtra_field_6.Name = "lblExtra_field_6"
        Me.lblExtra_field_6.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_6.TabIndex = 29
        Me.lblExtra_field_6.Text = "Extrafält 6:"
        '
        'lblExtra_field_7
        '
        Me.lblExtra_field_7.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_7.Location = New System.Drawing.Point(349, 203)
        Me.lblExtra_field_7.Name = "lblExtra_field_7"
        Me.lblExtra_field_7.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_7.TabIndex = 30
        Me.lblExtra_field_7.Text = "Extrafält 7:"
        '
        'lblExtra_field_8
        '
        Me.lblExtra_field_8.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_8.Location = New System.Drawing.Point(349, 228)
        Me.lblExtra_field_8.Name = "lblExtra_field_8"
        Me.lblExtra_field_8.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_8.TabIndex = 31
        Me.lblExtra_field_8.Text = "Extrafält 8:"
        '
        'lblExtra_field_9
        '
        Me.lblExtra_field_9.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_9.Location = New System.Drawing.Point(349, 253)
        Me.lblExtra_field_9.Name = "lblExtra_field_9"
        Me.lblExtra_field_9.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_9.TabIndex = 32
        Me.lblExtra_field_9.Text = "Extrafält 9:"
        '
        'lblExtra_field_10
        '
        Me.lblExtra_field_10.Appearance.Options.UseTextOptions = True
        Me.lblExtra_field_10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblExtra_field_10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExtra_field_10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExtra_field_10.Location = New System.Drawing.Point(349, 278)
        Me.lblExtra_field_10.Name = "lblExtra_field_10"
        Me.lblExtra_field_10.Size = New System.Drawing.Size(167, 19)
        Me.lblExtra_field_10.TabIndex = 33
        Me.lblExtra_field_10.Text = "Extrafält 10:"
        '
        'txtK_tron_g_per_m
        '
        Me.txtK_tron_g_per_m.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtK_tron_g_per_m.Location = New System.Drawing.Point(176, 3)
        Me.txtK_tron_g_per_m.Name = "txtK_tron_g_per_m"
        Me.txtK_tron_g_per_m.Size = New System.Drawing.Size(167, 20)
        Me.txtK_tron_g_per_m.TabIndex = 39
        '
        'txtPressure_test_sigma
        '
        Me.txtPressure_test_sigma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPressure_test_sigma.Location = New System.Drawing.Point(176, 28)
        Me.txtPressure_test_sigma.Name = "txtPressure_test_sigma"
        Me.txtPressure_test_sigma.Size = New System.Drawing.Size(167, 20)
        Me.txtPressure_test_sigma.TabIndex = 41
        '
        'txtPressure_test_time
        '
        Me.txtPressure_test_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPressure_test_time.Location = New System.Drawing.Point(176, 53)
        Me.txtPressure_test_time.Name = "txtPressure_test_time"
        Me.txtPressure_test_time.Size = New System.Drawing.Size(167, 20)
        Me.txtPressure_test_time.TabIndex = 42
        '
        'txtOxidation
        '
        Me.txtOxidation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOxidation.Location = New System.Drawing.Point(176, 78)
        Me.txtOxidation.Name = "txtOxidation"
        Me.txtOxidation.Size = New System.Drawing.Size(167, 20)
        Me.txtOxidation.TabIndex = 43
        '
        'txtShrinkage
        '
        Me.txtShrinkage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtShrinkage.Location = New System.Drawing.Point(176, 103)
        Me.txtShrinkage.Name = "txtShrinkage"
        Me.txtShrinkage.Size = New System.Drawing.Size(167, 20)
        Me.txtShrinkage.TabIndex = 44
        '
        'txtBending
        '
        Me.txtBending.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBending.Location = New System.Drawing.Point(176, 128)
        Me.txtBending.Name = "txtBending"
        Me.txtBending.Size = New System.Drawing.Size(167, 20)
        Me.txtBending.TabIndex = 45
        '
        'txtVisual_control_outside
        '
        Me.txtVisual_control_outside.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVisual_control_outside.Location = New System.Drawing.Point(176, 153)
        Me.txtVisual_control_outside.Name = "txtVisual_control_outside"
        Me.txtVisual_control_outside.Size = New System.Drawing.Size(167, 20)
        Me.txtVisual_control_outside.TabIndex = 46
        '
        'txtVisual_control_dimension
        '
        Me.txtVisual_control_dimension.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVisual_control_dimension.Location = New System.Drawing.Point(176, 178)
        Me.txtVisual_control_dimension.Name = "txtVisual_control_dimension"
        Me.txtVisual_control_dimension.Size = New System.Drawing.Size(167, 20)
        Me.txtVisual_control_dimension.TabIndex = 47
        '
        'txtVisual_control_color
        '
        Me.txtVisual_control_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVisual_control_color.Location = New System.Drawing.Point(176, 203)
        Me.txtVisual_control_color.Name = "txtVisual_control_color"
        Me.txtVisual_control_color.Size = New System.Drawing.Size(167, 20)
        Me.txtVisual_control_color.TabIndex = 48
        '
        'txtMicro_x_max
        '
        Me.txtMicro_x_max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMicro_x_max.Location = New System.Drawing.Point(176, 228)
        Me.txtMicro_x_max.Name = "txtMicro_x_max"
        Me.txtMicro_x_max.Size = New System.Drawing.Size(167, 20)
        Me.txtMicro_x_max.TabIndex = 49
        '
        'txtMicro_y_max
        '
        Me.txtMicro_y_max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMicro_y_max.Location = New System.Drawing.Point(176, 253)
        Me.txtMicro_y_max.Name = "txtMicro_y_max"
        Me.txtMicro_y_max.Size = New System.Drawing.Size(167, 20)
        Me.txtMicro_y_max.TabIndex = 50
        '
        'txtDensity_intern
        '
        Me.txtDensity_intern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDensity_intern.Location = New System.Drawing.Point(176, 278)
        Me.txtDensity_intern.Name = "txtDensity_intern"
        Me.txtDensity_intern.Size = New System.Drawing.Size(167, 20)
        Me.txtDensity_intern.TabIndex = 51
        '
        'txtDensity_sintef
        '
        Me.txtDensity_sintef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDensity_sintef.Location = New System.Drawing.Point(176, 303)
        Me.txtDensity_sintef.Name = "txtDensity_sintef"
        Me.txtDensity_sintef.Size = New System.Drawing.Size(167, 20)
        Me.txtDensity_sintef.TabIndex = 52
        '
        'txtOther_dispersing
        '
        Me.txtOther_dispersing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOther_dispersing.Location = New System.Drawing.Point(176, 328)
        Me.txtOther_dispersing.Name = "txtOther_dispersing"
        Me.txtOther_dispersing.Size = New System.Drawing.Size(167, 20)
        Me.txtOther_dispersing.TabIndex = 53
        '
        'txtOther_mfr_pipe
        '
        Me.txtOther_mfr_pipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOther_mfr_pipe.Location = New System.Drawing.Point(176, 353)
        Me.txtOther_mfr_pipe.Name = "txtOther_mfr_pipe"
        Me.txtOther_mfr_pipe.Size = New System.Drawing.Size(167, 20)
        Me.txtOther_mfr_pipe.TabIndex = 54
        '
        'txtOther_mfr_mtrl
        '
        Me.txtOther_mfr_mtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOther_mfr_mtrl.Location = New System.Drawing.Point(522, 3)
        Me.txtOther_mfr_mtrl.Name = "txtOther_mfr_mtrl"
        Me.txtOther_mfr_mtrl.Size = New System.Drawing.Size(170, 20)
        Me.txtOther_mfr_mtrl.TabIndex = 55
        '
        'txtColor
        '
        Me.txtColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtColor.Location = New System.Drawing.Point(522, 28)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Size = New System.Drawing.Size(170, 20)
        Me.txtColor.TabIndex = 56
        '
        'txtExtra_field_1
        '
        Me.txtExtra_field_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_1.Location = New System.Drawing.Point(522, 53)
        Me.txtExtra_field_1.Name = "txtExtra_field_1"
        Me.txtExtra_field_1.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_1.TabIndex = 57
        '
        'txtExtra_field_2
        '
        Me.txtExtra_field_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_2.Location = New System.Drawing.Point(522, 78)
        Me.txtExtra_field_2.Name = "txtExtra_field_2"
        Me.txtExtra_field_2.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_2.TabIndex = 58
        '
        'txtExtra_field_3
        '
        Me.txtExtra_field_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_3.Location = New System.Drawing.Point(522, 103)
        Me.txtExtra_field_3.Name = "txtExtra_field_3"
        Me.txtExtra_field_3.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_3.TabIndex = 59
        '
        'txtExtra_field_4
        '
        Me.txtExtra_field_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_4.Location = New System.Drawing.Point(522, 128)
        Me.txtExtra_field_4.Name = "txtExtra_field_4"
        Me.txtExtra_field_4.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_4.TabIndex = 60
        '
        'txtExtra_field_5
        '
        Me.txtExtra_field_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_5.Location = New System.Drawing.Point(522, 153)
        Me.txtExtra_field_5.Name = "txtExtra_field_5"
        Me.txtExtra_field_5.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_5.TabIndex = 61
        '
        'txtExtra_field_6
        '
        Me.txtExtra_field_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_6.Location = New System.Drawing.Point(522, 178)
        Me.txtExtra_field_6.Name = "txtExtra_field_6"
        Me.txtExtra_field_6.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_6.TabIndex = 62
        '
        'txtExtra_field_7
        '
        Me.txtExtra_field_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_7.Location = New System.Drawing.Point(522, 203)
        Me.txtExtra_field_7.Name = "txtExtra_field_7"
        Me.txtExtra_field_7.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_7.TabIndex = 63
        '
        'txtExtra_field_8
        '
        Me.txtExtra_field_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_8.Location = New System.Drawing.Point(522, 228)
        Me.txtExtra_field_8.Name = "txtExtra_field_8"
        Me.txtExtra_field_8.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_8.TabIndex = 64
        '
        'txtExtra_field_9
        '
        Me.txtExtra_field_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_9.Location = New System.Drawing.Point(522, 253)
        Me.txtExtra_field_9.Name = "txtExtra_field_9"
        Me.txtExtra_field_9.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_9.TabIndex = 65
        '
        'txtExtra_field_10
        '
        Me.txtExtra_field_10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtExtra_field_10.Location = New System.Drawing.Point(522, 278)
        Me.txtExtra_field_10.Name = "txtExtra_field_10"
        Me.txtExtra_field_10.Size = New System.Drawing.Size(170, 20)
        Me.txtExtra_field_10.TabIndex = 66
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(617, 604)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Spara"
        '
        'bgwLoad_activities
        '
        '
        'bgwLoad_overview_row
        '
        '
        'frmFenbenix_overview_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmFenbenix_overview_edit.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmFenbenix_overview_edit"
        Me.Text = "Redigera"
        Me.tblpMain.ResumeLayout(False)
        CType(Me.gpcTest_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcTest_list.ResumeLayout(False)
        Me.tblpTests.ResumeLayout(False)
        CType(Me.gcTests, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTests, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcEdit_values, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcEdit_values.ResumeLayout(False)
        Me.tblpEdit.ResumeLayout(False)
        Me.tblpEdit.PerformLayout()
        CType(Me.txtK_tron_g_per_m.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressure_test_sigma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressure_test_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOxidation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShrinkage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBending.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisual_control_outside.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisual_control_dimension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisual_control_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMicro_x_max.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMicro_y_max.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDensity_intern.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDensity_sintef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOther_dispersing.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOther_mfr_pipe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOther_mfr_mtrl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtra_field_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gpcTest_list As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gpcEdit_values As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpTests As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gcTests As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTests As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOpen_test As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpEdit As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblK_tron_g_per_m As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPressure_test_sigma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPressure_test_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOxidation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblShrinkage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBending As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVisual_control_outside As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVisual_control_dimension As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVisual_control_color As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMicro_x_max As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMicro_y_max As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDensity_intern As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDensity_sintef As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOther_dispersing As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOther_mfr_pipe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOther_mfr_mtrl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExtra_field_10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtK_tron_g_per_m As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPressure_test_sigma As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPressure_test_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOxidation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtShrinkage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBending As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVisual_control_outside As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVisual_control_dimension As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVisual_control_color As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMicro_x_max As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMicro_y_max As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDensity_intern As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDensity_sintef As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOther_dispersing As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOther_mfr_pipe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOther_mfr_mtrl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtColor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExtra_field_10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bgwLoad_activities As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_overview_row As System.ComponentModel.BackgroundWorker
End Class
