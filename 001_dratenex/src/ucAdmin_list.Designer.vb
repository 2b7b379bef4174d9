<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_list
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gcList_lines = New DevExpress.XtraGrid.GridControl()
        Me.gvList_lines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcList_header = New DevExpress.XtraGrid.GridControl()
        Me.gvList_header = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gpcList_header = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblList_header_description = New DevExpress.XtraEditors.LabelControl()
        Me.btnDelete_list_header = New DevExpress.XtraEditors.SimpleButton()
        Me.teList_header_description = New DevExpress.XtraEditors.TextEdit()
        Me.btnUpdate_list_header = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new_list_header = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit_list_header = New DevExpress.XtraEditors.SimpleButton()
        Me.ceMulti_select = New DevExpress.XtraEditors.CheckEdit()
        Me.gcpList_row = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblDescription_list_lines = New DevExpress.XtraEditors.LabelControl()
        Me.lblList_lines_value = New DevExpress.XtraEditors.LabelControl()
        Me.teList_lines_description = New DevExpress.XtraEditors.TextEdit()
        Me.teList_lines_value = New DevExpress.XtraEditors.TextEdit()
        Me.btnList_lines_delete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList_lines_edit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList_lines_save_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList_lines_update = New DevExpress.XtraEditors.SimpleButton()
        Me.ceUse_sql_query = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbSql_query = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cbeStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.bgwLoad_lists = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_list_lines = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_sql = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcList_lines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvList_lines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcList_header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvList_header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcList_header, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcList_header.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.teList_header_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMulti_select.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpList_row, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpList_row.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.teList_lines_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teList_lines_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUse_sql_query.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSql_query.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 1
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Controls.Add(Me.gcList_lines, 0, 3)
        Me.tblpMain.Controls.Add(Me.gcList_header, 0, 1)
        Me.tblpMain.Controls.Add(Me.gpcList_header, 0, 0)
        Me.tblpMain.Controls.Add(Me.gcpList_row, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 4
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 44.71669!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.28331!))
        Me.tblpMain.Size = New System.Drawing.Size(923, 864)
        Me.tblpMain.TabIndex = 0
        '
        'gcList_lines
        '
        Me.gcList_lines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcList_lines.Location = New System.Drawing.Point(3, 510)
        Me.gcList_lines.MainView = Me.gvList_lines
        Me.gcList_lines.Name = "gcList_lines"
        Me.gcList_lines.Size = New System.Drawing.Size(917, 351)
        Me.gcList_lines.TabIndex = 0
        Me.gcList_lines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvList_lines})
        '
        'gvList_lines
        '
        Me.gvList_lines.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvList_lines.Appearance.OddRow.Options.UseBackColor = True
        Me.gvList_lines.GridControl = Me.gcList_lines
        Me.gvList_lines.Name = "gvList_lines"
        Me.gvList_lines.OptionsBehavior.Editable = False
        Me.gvList_lines.OptionsFind.AlwaysVisible = True
        Me.gvList_lines.OptionsView.EnableAppearanceOddRow = True
        Me.gvList_lines.OptionsView.ShowGroupPanel = False
        '
        'gcList_header
        '
        Me.gcList_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcList_header.Location = New System.Drawing.Point(3, 98)
        Me.gcList_header.MainView = Me.gvList_header
        Me.gcList_header.Name = "gcList_header"
        Me.gcList_header.Size = New System.Drawing.Size(917, 281)
        Me.gcList_header.TabIndex = 1
        Me.gcList_header.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvList_header})
        '
        'gvList_header
        '
        Me.gvList_header.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvList_header.Appearance.OddRow.Options.UseBackColor = True
        Me.gvList_header.GridControl = Me.gcList_header
        Me.gvList_header.Name = "gvList_header"
        Me.gvList_header.OptionsBehavior.Editable = False
        Me.gvList_header.OptionsFind.AlwaysVisible = True
        Me.gvList_header.OptionsView.EnableAppearanceOddRow = True
        Me.gvList_header.OptionsView.ShowGroupPanel = False
        '
        'gpcList_header
        '
        Me.gpcList_header.Controls.Add(Me.TableLayoutPanel1)
        Me.gpcList_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcList_header.Location = New System.Drawing.Point(3, 3)
        Me.gpcList_header.Name = "gpcList_header"
        Me.gpcList_header.Size = New System.Drawing.Size(917, 89)
        Me.gpcList_header.TabIndex = 2
        Me.gpcList_header.Text = "List"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblList_header_description, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDelete_list_header, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.teList_header_description, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUpdate_list_header, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSave_new_list_header, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEdit_list_header, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ceMulti_select, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(913, 64)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblList_header_description
        '
        Me.lblList_header_description.Appearance.Options.UseTextOptions = True
        Me.lblList_header_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblList_header_description, 2)
        Me.lblList_header_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblList_header_description.Location = New System.Drawing.Point(3, 3)
        Me.lblList_header_description.Name = "lblList_header_description"
        Me.lblList_header_description.Size = New System.Drawing.Size(144, 24)
        Me.lblList_header_description.TabIndex = 0
        Me.lblList_header_description.Text = "Description"
        '
        'btnDelete_list_header
        '
        Me.btnDelete_list_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete_list_header.Location = New System.Drawing.Point(3, 33)
        Me.btnDelete_list_header.Name = "btnDelete_list_header"
        Me.btnDelete_list_header.Size = New System.Drawing.Size(69, 24)
        Me.btnDelete_list_header.TabIndex = 3
        Me.btnDelete_list_header.Text = "Delete"
        '
        'teList_header_description
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.teList_header_description, 2)
        Me.teList_header_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teList_header_description.Location = New System.Drawing.Point(153, 3)
        Me.teList_header_description.Name = "teList_header_description"
        Me.teList_header_description.Size = New System.Drawing.Size(607, 20)
        Me.teList_header_description.TabIndex = 1
        '
        'btnUpdate_list_header
        '
        Me.btnUpdate_list_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate_list_header.Location = New System.Drawing.Point(841, 33)
        Me.btnUpdate_list_header.Name = "btnUpdate_list_header"
        Me.btnUpdate_list_header.Size = New System.Drawing.Size(69, 24)
        Me.btnUpdate_list_header.TabIndex = 6
        Me.btnUpdate_list_header.Text = "Update"
        '
        'btnSave_new_list_header
        '
        Me.btnSave_new_list_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_new_list_header.Location = New System.Drawing.Point(766, 33)
        Me.btnSave_new_list_header.Name = "btnSave_new_list_header"
        Me.btnSave_new_list_header.Size = New System.Drawing.Size(69, 24)
        Me.btnSave_new_list_header.TabIndex = 5
        Me.btnSave_new_list_header.Text = "Save new"
        '
        'btnEdit_list_header
        '
        Me.btnEdit_list_header.Location = New System.Drawing.Point(691, 33)
        Me.btnEdit_list_header.Name = "btnEdit_list_header"
        Me.btnEdit_list_header.Size = New System.Drawing.Size(69, 23)
        Me.btnEdit_list_header.TabIndex = 4
        Me.btnEdit_list_header.Text = "Edit"
        '
        'ceMulti_select
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ceMulti_select, 2)
        Me.ceMulti_select.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceMulti_select.Location = New System.Drawing.Point(766, 3)
        Me.ceMulti_select.Name = "ceMulti_select"
        Me.ceMulti_select.Properties.Caption = "Multi-select"
        Me.ceMulti_select.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ceMulti_select.Size = New System.Drawing.Size(144, 24)
        Me.ceMulti_select.TabIndex = 2
        '
        'gcpList_row
        '
        Me.gcpList_row.Controls.Add(Me.TableLayoutPanel2)
        Me.gcpList_row.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpList_row.Location = New System.Drawing.Point(3, 385)
        Me.gcpList_row.Name = "gcpList_row"
        Me.gcpList_row.Size = New System.Drawing.Size(917, 119)
        Me.gcpList_row.TabIndex = 3
        Me.gcpList_row.Text = "Lines"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 11
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblDescription_list_lines, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblList_lines_value, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.teList_lines_description, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.teList_lines_value, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnList_lines_delete, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnList_lines_edit, 8, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnList_lines_save_new, 9, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnList_lines_update, 10, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.ceUse_sql_query, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbSql_query, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStatus, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbeStatus, 7, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(913, 94)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'lblDescription_list_lines
        '
        Me.lblDescription_list_lines.Appearance.Options.UseTextOptions = True
        Me.lblDescription_list_lines.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblDescription_list_lines, 2)
        Me.lblDescription_list_lines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDescription_list_lines.Location = New System.Drawing.Point(3, 3)
        Me.lblDescription_list_lines.Name = "lblDescription_list_lines"
        Me.lblDescription_list_lines.Size = New System.Drawing.Size(144, 24)
        Me.lblDescription_list_lines.TabIndex = 0
        Me.lblDescription_list_lines.Text = "Description"
        '
        'lblList_lines_value
        '
        Me.lblList_lines_value.Appearance.Options.UseTextOptions = True
        Me.lblList_lines_value.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblList_lines_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblList_lines_value.Location = New System.Drawing.Point(459, 3)
        Me.lblList_lines_value.Name = "lblList_lines_value"
        Me.lblList_lines_value.Size = New System.Drawing.Size(144, 24)
        Me.lblList_lines_value.TabIndex = 2
        Me.lblList_lines_value.Text = "Value"
        '
        'teList_lines_description
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.teList_lines_description, 4)
        Me.teList_lines_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teList_lines_description.Location = New System.Drawing.Point(153, 3)
        Me.teList_lines_description.Name = "teList_lines_description"
        Me.teList_lines_description.Size = New System.Drawing.Size(300, 20)
        Me.teList_lines_description.TabIndex = 7
        '
        'teList_lines_value
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.teList_lines_value, 4)
        Me.teList_lines_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teList_lines_value.Location = New System.Drawing.Point(609, 3)
        Me.teList_lines_value.Name = "teList_lines_value"
        Me.teList_lines_value.Size = New System.Drawing.Size(301, 20)
        Me.teList_lines_value.TabIndex = 8
        '
        'btnList_lines_delete
        '
        Me.btnList_lines_delete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnList_lines_delete.Location = New System.Drawing.Point(609, 63)
        Me.btnList_lines_delete.Name = "btnList_lines_delete"
        Me.btnList_lines_delete.Size = New System.Drawing.Size(75, 24)
        Me.btnList_lines_delete.TabIndex = 12
        Me.btnList_lines_delete.Text = "Delete"
        '
        'btnList_lines_edit
        '
        Me.btnList_lines_edit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnList_lines_edit.Location = New System.Drawing.Point(690, 63)
        Me.btnList_lines_edit.Name = "btnList_lines_edit"
        Me.btnList_lines_edit.Size = New System.Drawing.Size(69, 24)
        Me.btnList_lines_edit.TabIndex = 13
        Me.btnList_lines_edit.Text = "Edit"
        '
        'btnList_lines_save_new
        '
        Me.btnList_lines_save_new.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnList_lines_save_new.Location = New System.Drawing.Point(765, 63)
        Me.btnList_lines_save_new.Name = "btnList_lines_save_new"
        Me.btnList_lines_save_new.Size = New System.Drawing.Size(69, 24)
        Me.btnList_lines_save_new.TabIndex = 14
        Me.btnList_lines_save_new.Text = "Save new"
        '
        'btnList_lines_update
        '
        Me.btnList_lines_update.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnList_lines_update.Location = New System.Drawing.Point(840, 63)
        Me.btnList_lines_update.Name = "btnList_lines_update"
        Me.btnList_lines_update.Size = New System.Drawing.Size(70, 24)
        Me.btnList_lines_update.TabIndex = 15
        Me.btnList_lines_update.Text = "Update"
        '
        'ceUse_sql_query
        '
        Me.ceUse_sql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceUse_sql_query.Location = New System.Drawing.Point(42, 33)
        Me.ceUse_sql_query.Name = "ceUse_sql_query"
        Me.ceUse_sql_query.Properties.Caption = "Use SQL"
        Me.ceUse_sql_query.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ceUse_sql_query.Size = New System.Drawing.Size(105, 24)
        Me.ceUse_sql_query.TabIndex = 9
        '
        'cmbSql_query
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cmbSql_query, 4)
        Me.cmbSql_query.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSql_query.Enabled = False
        Me.cmbSql_query.Location = New System.Drawing.Point(153, 33)
        Me.cmbSql_query.Name = "cmbSql_query"
        Me.cmbSql_query.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSql_query.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSql_query.Size = New System.Drawing.Size(300, 20)
        Me.cmbSql_query.TabIndex = 10
        '
        'lblStatus
        '
        Me.lblStatus.Appearance.Options.UseTextOptions = True
        Me.lblStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus.Location = New System.Drawing.Point(459, 33)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(144, 24)
        Me.lblStatus.TabIndex = 13
        Me.lblStatus.Text = "Status"
        '
        'cbeStatus
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbeStatus, 4)
        Me.cbeStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeStatus.Location = New System.Drawing.Point(609, 33)
        Me.cbeStatus.Name = "cbeStatus"
        Me.cbeStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeStatus.Size = New System.Drawing.Size(301, 20)
        Me.cbeStatus.TabIndex = 11
        '
        'bgwLoad_lists
        '
        '
        'bgwLoad_list_lines
        '
        '
        'bgwLoad_sql
        '
        '
        'ucAdmin_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucAdmin_list"
        Me.Size = New System.Drawing.Size(923, 864)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.gcList_lines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvList_lines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcList_header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvList_header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcList_header, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcList_header.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.teList_header_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMulti_select.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpList_row, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpList_row.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.teList_lines_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teList_lines_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUse_sql_query.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSql_query.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents gcList_lines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvList_lines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcList_header As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvList_header As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gpcList_header As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents gcpList_row As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents bgwLoad_lists As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_list_lines As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblList_header_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDelete_list_header As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents teList_header_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUpdate_list_header As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new_list_header As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit_list_header As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDescription_list_lines As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblList_lines_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teList_lines_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teList_lines_value As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnList_lines_delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnList_lines_edit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnList_lines_save_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnList_lines_update As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceMulti_select As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceUse_sql_query As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbSql_query As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwLoad_sql As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeStatus As DevExpress.XtraEditors.ComboBoxEdit
End Class
