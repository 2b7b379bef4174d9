<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_nice_label_layout_map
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gcLayout_mapping = New DevExpress.XtraGrid.GridControl()
        Me.gvLayout_mapping = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblLayout = New DevExpress.XtraEditors.LabelControl()
        Me.teCode = New DevExpress.XtraEditors.TextEdit()
        Me.teLayout = New DevExpress.XtraEditors.TextEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcLayout_mapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLayout_mapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teLayout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 6
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.Controls.Add(Me.gcLayout_mapping, 0, 1)
        Me.tblpMain.Controls.Add(Me.lblCode, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblLayout, 3, 0)
        Me.tblpMain.Controls.Add(Me.teCode, 1, 0)
        Me.tblpMain.Controls.Add(Me.teLayout, 4, 0)
        Me.tblpMain.Controls.Add(Me.btnSave, 5, 2)
        Me.tblpMain.Controls.Add(Me.btnSave_new, 4, 2)
        Me.tblpMain.Controls.Add(Me.btnEdit, 3, 2)
        Me.tblpMain.Controls.Add(Me.btnDelete, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(764, 548)
        Me.tblpMain.TabIndex = 0
        '
        'gcLayout_mapping
        '
        Me.tblpMain.SetColumnSpan(Me.gcLayout_mapping, 6)
        Me.gcLayout_mapping.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLayout_mapping.Location = New System.Drawing.Point(3, 33)
        Me.gcLayout_mapping.MainView = Me.gvLayout_mapping
        Me.gcLayout_mapping.Name = "gcLayout_mapping"
        Me.gcLayout_mapping.Size = New System.Drawing.Size(758, 482)
        Me.gcLayout_mapping.TabIndex = 0
        Me.gcLayout_mapping.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLayout_mapping})
        '
        'gvLayout_mapping
        '
        Me.gvLayout_mapping.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvLayout_mapping.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLayout_mapping.GridControl = Me.gcLayout_mapping
        Me.gvLayout_mapping.Name = "gvLayout_mapping"
        Me.gvLayout_mapping.OptionsBehavior.Editable = False
        Me.gvLayout_mapping.OptionsView.EnableAppearanceOddRow = True
        Me.gvLayout_mapping.OptionsView.ShowGroupPanel = False
        '
        'lblCode
        '
        Me.lblCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCode.Location = New System.Drawing.Point(3, 3)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(144, 24)
        Me.lblCode.TabIndex = 1
        Me.lblCode.Text = "Code"
        '
        'lblLayout
        '
        Me.lblLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLayout.Location = New System.Drawing.Point(317, 3)
        Me.lblLayout.Name = "lblLayout"
        Me.lblLayout.Size = New System.Drawing.Size(144, 24)
        Me.lblLayout.TabIndex = 2
        Me.lblLayout.Text = "Layout"
        '
        'teCode
        '
        Me.teCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teCode.Location = New System.Drawing.Point(153, 3)
        Me.teCode.Name = "teCode"
        Me.teCode.Size = New System.Drawing.Size(144, 20)
        Me.teCode.TabIndex = 3
        '
        'teLayout
        '
        Me.teLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teLayout.Location = New System.Drawing.Point(467, 3)
        Me.teLayout.Name = "teLayout"
        Me.teLayout.Size = New System.Drawing.Size(144, 20)
        Me.teLayout.TabIndex = 4
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave.Location = New System.Drawing.Point(617, 521)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(144, 24)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Update"
        '
        'btnSave_new
        '
        Me.btnSave_new.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_new.Location = New System.Drawing.Point(467, 521)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(144, 24)
        Me.btnSave_new.TabIndex = 6
        Me.btnSave_new.Text = "Save new"
        '
        'btnEdit
        '
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit.Location = New System.Drawing.Point(317, 521)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(144, 24)
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "Edit"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(3, 521)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(144, 24)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Text = "Delete"
        '
        'ucAdmin_nice_label_layout_map
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucAdmin_nice_label_layout_map"
        Me.Size = New System.Drawing.Size(764, 548)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.gcLayout_mapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLayout_mapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gcLayout_mapping As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLayout_mapping As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLayout As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teLayout As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
End Class
