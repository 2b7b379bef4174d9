<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAdd_certificate_replace_value
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdd_certificate_replace_value))
        Me.gcpAdd_certificate_replace_value = New DevExpress.XtraEditors.GroupControl()
        Me.tblpAdd_certificate_replace_value = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAdd_certificate_work_order_no = New System.Windows.Forms.Label()
        Me.lblText_for_cross_link_degree = New System.Windows.Forms.Label()
        Me.cbxWork_order_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtCross_link_degree_text = New DevExpress.XtraEditors.TextEdit()
        Me.lblText_for_machine_id = New System.Windows.Forms.Label()
        Me.teText_for_machine_id = New DevExpress.XtraEditors.TextEdit()
        Me.gcAdd_certificate_replace_value = New DevExpress.XtraGrid.GridControl()
        Me.gvAdd_certificate_replace_value = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcpAdd_certificate_replace_value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAdd_certificate_replace_value.SuspendLayout()
        Me.tblpAdd_certificate_replace_value.SuspendLayout()
        CType(Me.cbxWork_order_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCross_link_degree_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teText_for_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAdd_certificate_replace_value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAdd_certificate_replace_value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcpAdd_certificate_replace_value
        '
        Me.gcpAdd_certificate_replace_value.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcpAdd_certificate_replace_value.Controls.Add(Me.tblpAdd_certificate_replace_value)
        Me.gcpAdd_certificate_replace_value.Location = New System.Drawing.Point(12, 12)
        Me.gcpAdd_certificate_replace_value.Name = "gcpAdd_certificate_replace_value"
        Me.gcpAdd_certificate_replace_value.Size = New System.Drawing.Size(542, 119)
        Me.gcpAdd_certificate_replace_value.TabIndex = 0
        Me.gcpAdd_certificate_replace_value.Text = "Ange fritext"
        '
        'tblpAdd_certificate_replace_value
        '
        Me.tblpAdd_certificate_replace_value.ColumnCount = 3
        Me.tblpAdd_certificate_replace_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpAdd_certificate_replace_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 285.0!))
        Me.tblpAdd_certificate_replace_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpAdd_certificate_replace_value.Controls.Add(Me.lblAdd_certificate_work_order_no, 0, 0)
        Me.tblpAdd_certificate_replace_value.Controls.Add(Me.lblText_for_cross_link_degree, 0, 1)
        Me.tblpAdd_certificate_replace_value.Controls.Add(Me.cbxWork_order_no, 1, 0)
        Me.tblpAdd_certificate_replace_value.Controls.Add(Me.txtCross_link_degree_text, 1, 1)
        Me.tblpAdd_certificate_replace_value.Controls.Add(Me.lblText_for_machine_id, 0, 2)
        Me.tblpAdd_certificate_replace_value.Controls.Add(Me.teText_for_machine_id, 1, 2)
        Me.tblpAdd_certificate_replace_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpAdd_certificate_replace_value.Location = New System.Drawing.Point(2, 23)
        Me.tblpAdd_certificate_replace_value.Name = "tblpAdd_certificate_replace_value"
        Me.tblpAdd_certificate_replace_value.RowCount = 4
        Me.tblpAdd_certificate_replace_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpAdd_certificate_replace_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpAdd_certificate_replace_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpAdd_certificate_replace_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpAdd_certificate_replace_value.Size = New System.Drawing.Size(538, 94)
        Me.tblpAdd_certificate_replace_value.TabIndex = 0
        '
        'lblAdd_certificate_work_order_no
        '
        Me.lblAdd_certificate_work_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdd_certificate_work_order_no.Location = New System.Drawing.Point(3, 0)
        Me.lblAdd_certificate_work_order_no.Name = "lblAdd_certificate_work_order_no"
        Me.lblAdd_certificate_work_order_no.Size = New System.Drawing.Size(144, 30)
        Me.lblAdd_certificate_work_order_no.TabIndex = 0
        Me.lblAdd_certificate_work_order_no.Text = "Tillverkningsorder:"
        Me.lblAdd_certificate_work_order_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblText_for_cross_link_degree
        '
        Me.lblText_for_cross_link_degree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText_for_cross_link_degree.Location = New System.Drawing.Point(3, 30)
        Me.lblText_for_cross_link_degree.Name = "lblText_for_cross_link_degree"
        Me.lblText_for_cross_link_degree.Size = New System.Drawing.Size(144, 30)
        Me.lblText_for_cross_link_degree.TabIndex = 1
        Me.lblText_for_cross_link_degree.Text = "Text för förnätningstest:"
        Me.lblText_for_cross_link_degree.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxWork_order_no
        '
        Me.cbxWork_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxWork_order_no.Location = New System.Drawing.Point(153, 3)
        Me.cbxWork_order_no.Name = "cbxWork_order_no"
        Me.cbxWork_order_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxWork_order_no.Size = New System.Drawing.Size(279, 20)
        Me.cbxWork_order_no.TabIndex = 1
        '
        'txtCross_link_degree_text
        '
        Me.txtCross_link_degree_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCross_link_degree_text.Location = New System.Drawing.Point(153, 33)
        Me.txtCross_link_degree_text.Name = "txtCross_link_degree_text"
        Me.txtCross_link_degree_text.Size = New System.Drawing.Size(279, 20)
        Me.txtCross_link_degree_text.TabIndex = 2
        '
        'lblText_for_machine_id
        '
        Me.lblText_for_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText_for_machine_id.Location = New System.Drawing.Point(3, 60)
        Me.lblText_for_machine_id.Name = "lblText_for_machine_id"
        Me.lblText_for_machine_id.Size = New System.Drawing.Size(144, 30)
        Me.lblText_for_machine_id.TabIndex = 3
        Me.lblText_for_machine_id.Text = "Text för maskin:"
        Me.lblText_for_machine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'teText_for_machine_id
        '
        Me.teText_for_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teText_for_machine_id.Location = New System.Drawing.Point(153, 63)
        Me.teText_for_machine_id.Name = "teText_for_machine_id"
        Me.teText_for_machine_id.Size = New System.Drawing.Size(279, 20)
        Me.teText_for_machine_id.TabIndex = 4
        '
        'gcAdd_certificate_replace_value
        '
        Me.gcAdd_certificate_replace_value.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcAdd_certificate_replace_value.Location = New System.Drawing.Point(12, 137)
        Me.gcAdd_certificate_replace_value.MainView = Me.gvAdd_certificate_replace_value
        Me.gcAdd_certificate_replace_value.Name = "gcAdd_certificate_replace_value"
        Me.gcAdd_certificate_replace_value.Size = New System.Drawing.Size(542, 262)
        Me.gcAdd_certificate_replace_value.TabIndex = 1
        Me.gcAdd_certificate_replace_value.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAdd_certificate_replace_value})
        '
        'gvAdd_certificate_replace_value
        '
        Me.gvAdd_certificate_replace_value.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAdd_certificate_replace_value.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAdd_certificate_replace_value.GridControl = Me.gcAdd_certificate_replace_value
        Me.gvAdd_certificate_replace_value.Name = "gvAdd_certificate_replace_value"
        Me.gvAdd_certificate_replace_value.OptionsBehavior.Editable = False
        Me.gvAdd_certificate_replace_value.OptionsView.EnableAppearanceOddRow = True
        Me.gvAdd_certificate_replace_value.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(236, 405)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "Redigera"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(12, 405)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Stäng"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(479, 405)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 3
        Me.btnSave_new.Text = "Spara ny"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(398, 405)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Ta bort"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(317, 405)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Uppdatera"
        '
        'frmAdd_certificate_replace_value
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 440)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.gcAdd_certificate_replace_value)
        Me.Controls.Add(Me.gcpAdd_certificate_replace_value)
        Me.IconOptions.Icon = CType(resources.GetObject("frmAdd_certificate_replace_value.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdd_certificate_replace_value"
        Me.Text = "Fritext"
        CType(Me.gcpAdd_certificate_replace_value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAdd_certificate_replace_value.ResumeLayout(False)
        Me.tblpAdd_certificate_replace_value.ResumeLayout(False)
        CType(Me.cbxWork_order_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCross_link_degree_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teText_for_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAdd_certificate_replace_value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAdd_certificate_replace_value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcpAdd_certificate_replace_value As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpAdd_certificate_replace_value As TableLayoutPanel
    Friend WithEvents gcAdd_certificate_replace_value As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAdd_certificate_replace_value As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblAdd_certificate_work_order_no As Label
    Friend WithEvents lblText_for_cross_link_degree As Label
    Friend WithEvents cbxWork_order_no As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCross_link_degree_text As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblText_for_machine_id As Label
    Friend WithEvents teText_for_machine_id As DevExpress.XtraEditors.TextEdit
End Class
