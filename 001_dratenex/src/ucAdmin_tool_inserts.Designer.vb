<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_tool_inserts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_tool_inserts))
        Me.gpbTool_inserts_head = New System.Windows.Forms.GroupBox()
        Me.picTool_inserts = New System.Windows.Forms.PictureBox()
        Me.lblTool_inserts_head = New System.Windows.Forms.Label()
        Me.tblpTool_insert = New System.Windows.Forms.TableLayoutPanel()
        Me.cbeTool_insert_tool_id_inserts = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblTool_inserts_tool = New System.Windows.Forms.Label()
        Me.btnTool_inserts_clear = New System.Windows.Forms.Button()
        Me.btnTool_inserts_update = New System.Windows.Forms.Button()
        Me.lblTool_inserts_insert_id = New System.Windows.Forms.Label()
        Me.btnTool_inserts_show = New System.Windows.Forms.Button()
        Me.lblTool_inserts_insert_location_text = New System.Windows.Forms.Label()
        Me.lblTool_inserts_insert_location = New System.Windows.Forms.Label()
        Me.cbeTool_insert_tool_id = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.dgvTool_inserts = New System.Windows.Forms.DataGridView()
        Me.btnTool_inserts_edit = New System.Windows.Forms.Button()
        Me.btnTool_inserts_cancel = New System.Windows.Forms.Button()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gpbTool_inserts_head.SuspendLayout()
        CType(Me.picTool_inserts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpTool_insert.SuspendLayout()
        CType(Me.cbeTool_insert_tool_id_inserts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeTool_insert_tool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTool_inserts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbTool_inserts_head
        '
        Me.gpbTool_inserts_head.BackColor = System.Drawing.Color.Transparent
        Me.tblpMain.SetColumnSpan(Me.gpbTool_inserts_head, 3)
        Me.gpbTool_inserts_head.Controls.Add(Me.picTool_inserts)
        Me.gpbTool_inserts_head.Controls.Add(Me.lblTool_inserts_head)
        Me.gpbTool_inserts_head.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbTool_inserts_head.Location = New System.Drawing.Point(3, 3)
        Me.gpbTool_inserts_head.Name = "gpbTool_inserts_head"
        Me.gpbTool_inserts_head.Size = New System.Drawing.Size(1001, 39)
        Me.gpbTool_inserts_head.TabIndex = 153
        Me.gpbTool_inserts_head.TabStop = False
        '
        'picTool_inserts
        '
        Me.picTool_inserts.Image = CType(resources.GetObject("picTool_inserts.Image"), System.Drawing.Image)
        Me.picTool_inserts.Location = New System.Drawing.Point(5, 9)
        Me.picTool_inserts.Name = "picTool_inserts"
        Me.picTool_inserts.Size = New System.Drawing.Size(24, 25)
        Me.picTool_inserts.TabIndex = 150
        Me.picTool_inserts.TabStop = False
        '
        'lblTool_inserts_head
        '
        Me.lblTool_inserts_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_inserts_head.Location = New System.Drawing.Point(34, 10)
        Me.lblTool_inserts_head.Name = "lblTool_inserts_head"
        Me.lblTool_inserts_head.Size = New System.Drawing.Size(460, 20)
        Me.lblTool_inserts_head.TabIndex = 0
        Me.lblTool_inserts_head.Text = "Define Toolinserts"
        '
        'tblpTool_insert
        '
        Me.tblpTool_insert.ColumnCount = 5
        Me.tblpMain.SetColumnSpan(Me.tblpTool_insert, 3)
        Me.tblpTool_insert.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 235.0!))
        Me.tblpTool_insert.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.tblpTool_insert.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpTool_insert.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpTool_insert.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpTool_insert.Controls.Add(Me.cbeTool_insert_tool_id_inserts, 1, 1)
        Me.tblpTool_insert.Controls.Add(Me.lblTool_inserts_tool, 0, 0)
        Me.tblpTool_insert.Controls.Add(Me.btnTool_inserts_clear, 3, 0)
        Me.tblpTool_insert.Controls.Add(Me.btnTool_inserts_update, 2, 1)
        Me.tblpTool_insert.Controls.Add(Me.lblTool_inserts_insert_id, 0, 1)
        Me.tblpTool_insert.Controls.Add(Me.btnTool_inserts_show, 2, 0)
        Me.tblpTool_insert.Controls.Add(Me.lblTool_inserts_insert_location_text, 1, 2)
        Me.tblpTool_insert.Controls.Add(Me.lblTool_inserts_insert_location, 0, 2)
        Me.tblpTool_insert.Controls.Add(Me.cbeTool_insert_tool_id, 1, 0)
        Me.tblpTool_insert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTool_insert.Location = New System.Drawing.Point(3, 48)
        Me.tblpTool_insert.Name = "tblpTool_insert"
        Me.tblpTool_insert.RowCount = 4
        Me.tblpTool_insert.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpTool_insert.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpTool_insert.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpTool_insert.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpTool_insert.Size = New System.Drawing.Size(1001, 95)
        Me.tblpTool_insert.TabIndex = 164
        '
        'cbeTool_insert_tool_id_inserts
        '
        Me.cbeTool_insert_tool_id_inserts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeTool_insert_tool_id_inserts.Location = New System.Drawing.Point(238, 33)
        Me.cbeTool_insert_tool_id_inserts.Name = "cbeTool_insert_tool_id_inserts"
        Me.cbeTool_insert_tool_id_inserts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_insert_tool_id_inserts.Properties.NullText = ""
        Me.cbeTool_insert_tool_id_inserts.Properties.PopupSizeable = False
        Me.cbeTool_insert_tool_id_inserts.Properties.PopupView = Me.GridView1
        Me.cbeTool_insert_tool_id_inserts.Size = New System.Drawing.Size(394, 20)
        Me.cbeTool_insert_tool_id_inserts.TabIndex = 163
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'lblTool_inserts_tool
        '
        Me.lblTool_inserts_tool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_inserts_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_inserts_tool.Location = New System.Drawing.Point(3, 0)
        Me.lblTool_inserts_tool.Name = "lblTool_inserts_tool"
        Me.lblTool_inserts_tool.Size = New System.Drawing.Size(229, 30)
        Me.lblTool_inserts_tool.TabIndex = 86
        Me.lblTool_inserts_tool.Text = "Tool *"
        '
        'btnTool_inserts_clear
        '
        Me.btnTool_inserts_clear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTool_inserts_clear.Location = New System.Drawing.Point(713, 3)
        Me.btnTool_inserts_clear.Name = "btnTool_inserts_clear"
        Me.btnTool_inserts_clear.Size = New System.Drawing.Size(69, 24)
        Me.btnTool_inserts_clear.TabIndex = 161
        Me.btnTool_inserts_clear.Text = "Clear"
        Me.btnTool_inserts_clear.UseVisualStyleBackColor = True
        '
        'btnTool_inserts_update
        '
        Me.btnTool_inserts_update.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTool_inserts_update.Location = New System.Drawing.Point(638, 33)
        Me.btnTool_inserts_update.Name = "btnTool_inserts_update"
        Me.btnTool_inserts_update.Size = New System.Drawing.Size(69, 24)
        Me.btnTool_inserts_update.TabIndex = 4
        Me.btnTool_inserts_update.Text = "Update"
        Me.btnTool_inserts_update.UseVisualStyleBackColor = True
        '
        'lblTool_inserts_insert_id
        '
        Me.lblTool_inserts_insert_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_inserts_insert_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_inserts_insert_id.Location = New System.Drawing.Point(3, 30)
        Me.lblTool_inserts_insert_id.Name = "lblTool_inserts_insert_id"
        Me.lblTool_inserts_insert_id.Size = New System.Drawing.Size(229, 30)
        Me.lblTool_inserts_insert_id.TabIndex = 116
        Me.lblTool_inserts_insert_id.Text = "InsertID *"
        '
        'btnTool_inserts_show
        '
        Me.btnTool_inserts_show.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTool_inserts_show.Location = New System.Drawing.Point(638, 3)
        Me.btnTool_inserts_show.Name = "btnTool_inserts_show"
        Me.btnTool_inserts_show.Size = New System.Drawing.Size(69, 24)
        Me.btnTool_inserts_show.TabIndex = 2
        Me.btnTool_inserts_show.Text = "Show"
        Me.btnTool_inserts_show.UseVisualStyleBackColor = True
        '
        'lblTool_inserts_insert_location_text
        '
        Me.lblTool_inserts_insert_location_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_inserts_insert_location_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_inserts_insert_location_text.Location = New System.Drawing.Point(238, 60)
        Me.lblTool_inserts_insert_location_text.Name = "lblTool_inserts_insert_location_text"
        Me.lblTool_inserts_insert_location_text.Size = New System.Drawing.Size(394, 30)
        Me.lblTool_inserts_insert_location_text.TabIndex = 158
        '
        'lblTool_inserts_insert_location
        '
        Me.lblTool_inserts_insert_location.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_inserts_insert_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool_inserts_insert_location.Location = New System.Drawing.Point(3, 60)
        Me.lblTool_inserts_insert_location.Name = "lblTool_inserts_insert_location"
        Me.lblTool_inserts_insert_location.Size = New System.Drawing.Size(229, 30)
        Me.lblTool_inserts_insert_location.TabIndex = 157
        Me.lblTool_inserts_insert_location.Text = "Insert location *"
        '
        'cbeTool_insert_tool_id
        '
        Me.cbeTool_insert_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeTool_insert_tool_id.Location = New System.Drawing.Point(238, 3)
        Me.cbeTool_insert_tool_id.Name = "cbeTool_insert_tool_id"
        Me.cbeTool_insert_tool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeTool_insert_tool_id.Properties.NullText = ""
        Me.cbeTool_insert_tool_id.Properties.PopupSizeable = False
        Me.cbeTool_insert_tool_id.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.cbeTool_insert_tool_id.Size = New System.Drawing.Size(394, 20)
        Me.cbeTool_insert_tool_id.TabIndex = 162
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsFind.AlwaysVisible = True
        Me.SearchLookUpEdit1View.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'dgvTool_inserts
        '
        Me.dgvTool_inserts.AllowUserToAddRows = False
        Me.dgvTool_inserts.AllowUserToDeleteRows = False
        Me.dgvTool_inserts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tblpMain.SetColumnSpan(Me.dgvTool_inserts, 3)
        Me.dgvTool_inserts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTool_inserts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvTool_inserts.Location = New System.Drawing.Point(3, 149)
        Me.dgvTool_inserts.MultiSelect = False
        Me.dgvTool_inserts.Name = "dgvTool_inserts"
        Me.dgvTool_inserts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTool_inserts.Size = New System.Drawing.Size(1001, 583)
        Me.dgvTool_inserts.TabIndex = 165
        Me.dgvTool_inserts.TabStop = False
        '
        'btnTool_inserts_edit
        '
        Me.btnTool_inserts_edit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTool_inserts_edit.Location = New System.Drawing.Point(830, 738)
        Me.btnTool_inserts_edit.Name = "btnTool_inserts_edit"
        Me.btnTool_inserts_edit.Size = New System.Drawing.Size(84, 29)
        Me.btnTool_inserts_edit.TabIndex = 166
        Me.btnTool_inserts_edit.Text = "Edit"
        Me.btnTool_inserts_edit.UseVisualStyleBackColor = True
        '
        'btnTool_inserts_cancel
        '
        Me.btnTool_inserts_cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTool_inserts_cancel.Location = New System.Drawing.Point(920, 738)
        Me.btnTool_inserts_cancel.Name = "btnTool_inserts_cancel"
        Me.btnTool_inserts_cancel.Size = New System.Drawing.Size(84, 29)
        Me.btnTool_inserts_cancel.TabIndex = 167
        Me.btnTool_inserts_cancel.Text = "Cancel"
        Me.btnTool_inserts_cancel.UseVisualStyleBackColor = True
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblpMain.Controls.Add(Me.gpbTool_inserts_head, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnTool_inserts_cancel, 2, 3)
        Me.tblpMain.Controls.Add(Me.btnTool_inserts_edit, 1, 3)
        Me.tblpMain.Controls.Add(Me.tblpTool_insert, 0, 1)
        Me.tblpMain.Controls.Add(Me.dgvTool_inserts, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 4
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1007, 770)
        Me.tblpMain.TabIndex = 168
        '
        'ucAdmin_tool_inserts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucAdmin_tool_inserts"
        Me.Size = New System.Drawing.Size(1007, 770)
        Me.gpbTool_inserts_head.ResumeLayout(False)
        CType(Me.picTool_inserts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpTool_insert.ResumeLayout(False)
        CType(Me.cbeTool_insert_tool_id_inserts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeTool_insert_tool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTool_inserts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbTool_inserts_head As Windows.Forms.GroupBox
    Friend WithEvents picTool_inserts As Windows.Forms.PictureBox
    Friend WithEvents lblTool_inserts_head As Windows.Forms.Label
    Friend WithEvents tblpTool_insert As Windows.Forms.TableLayoutPanel
    Friend WithEvents cbeTool_insert_tool_id_inserts As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTool_inserts_tool As Windows.Forms.Label
    Friend WithEvents btnTool_inserts_clear As Windows.Forms.Button
    Friend WithEvents btnTool_inserts_update As Windows.Forms.Button
    Friend WithEvents lblTool_inserts_insert_id As Windows.Forms.Label
    Friend WithEvents btnTool_inserts_show As Windows.Forms.Button
    Friend WithEvents lblTool_inserts_insert_location_text As Windows.Forms.Label
    Friend WithEvents lblTool_inserts_insert_location As Windows.Forms.Label
    Friend WithEvents cbeTool_insert_tool_id As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvTool_inserts As Windows.Forms.DataGridView
    Friend WithEvents tblpMain As Windows.Forms.TableLayoutPanel
    Friend WithEvents btnTool_inserts_cancel As Windows.Forms.Button
    Friend WithEvents btnTool_inserts_edit As Windows.Forms.Button
End Class
