<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_tools
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvTools = New System.Windows.Forms.DataGridView()
        Me.lblTool = New System.Windows.Forms.Label()
        Me.txtTool_id = New System.Windows.Forms.TextBox()
        Me.lblInserts = New System.Windows.Forms.Label()
        Me.nudInserts = New System.Windows.Forms.NumericUpDown()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.tblpMain.SuspendLayout()
        CType(Me.dgvTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInserts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 6
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.dgvTools, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblTool, 0, 1)
        Me.tblpMain.Controls.Add(Me.txtTool_id, 1, 1)
        Me.tblpMain.Controls.Add(Me.lblInserts, 2, 1)
        Me.tblpMain.Controls.Add(Me.nudInserts, 3, 1)
        Me.tblpMain.Controls.Add(Me.btnSave, 4, 1)
        Me.tblpMain.Controls.Add(Me.btnDelete, 5, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(871, 681)
        Me.tblpMain.TabIndex = 0
        '
        'dgvTools
        '
        Me.dgvTools.AllowUserToAddRows = False
        Me.dgvTools.AllowUserToDeleteRows = False
        Me.dgvTools.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.tblpMain.SetColumnSpan(Me.dgvTools, 6)
        Me.dgvTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTools.MultiSelect = False
        Me.dgvTools.Name = "dgvTools"
        Me.dgvTools.ReadOnly = True
        Me.dgvTools.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTools.TabIndex = 0
        '
        'lblTool
        '
        Me.lblTool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool.Name = "lblTool"
        Me.lblTool.TabIndex = 1
        Me.lblTool.Text = "Tool"
        Me.lblTool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTool_id
        '
        Me.txtTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTool_id.Name = "txtTool_id"
        Me.txtTool_id.TabIndex = 2
        '
        'lblInserts
        '
        Me.lblInserts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInserts.Name = "lblInserts"
        Me.lblInserts.TabIndex = 3
        Me.lblInserts.Text = "Inserts"
        Me.lblInserts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudInserts
        '
        Me.nudInserts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudInserts.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudInserts.Name = "nudInserts"
        Me.nudInserts.TabIndex = 4
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'ucAdmin_tools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucAdmin_tools"
        Me.Size = New System.Drawing.Size(871, 681)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.dgvTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInserts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgvTools As System.Windows.Forms.DataGridView
    Friend WithEvents lblTool As System.Windows.Forms.Label
    Friend WithEvents txtTool_id As System.Windows.Forms.TextBox
    Friend WithEvents lblInserts As System.Windows.Forms.Label
    Friend WithEvents nudInserts As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
End Class
