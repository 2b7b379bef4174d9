<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activities_type_chooser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activities_type_chooser))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.tblpButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpType = New DevExpress.XtraEditors.GroupControl()
        Me.lbxType = New DevExpress.XtraEditors.ListBoxControl()
        Me.gcpMachine = New DevExpress.XtraEditors.GroupControl()
        Me.lbxMachine = New DevExpress.XtraEditors.ListBoxControl()
        Me.tblpLists = New System.Windows.Forms.TableLayoutPanel()
        Me.tblpButtons.SuspendLayout()
        CType(Me.gcpType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpType.SuspendLayout()
        CType(Me.lbxType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpMachine.SuspendLayout()
        CType(Me.lbxMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpLists.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.btnCancel.Location = New System.Drawing.Point(3, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(342, 73)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.btnOk.Location = New System.Drawing.Point(699, 3)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(344, 73)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'tblpButtons
        '
        Me.tblpButtons.ColumnCount = 3
        Me.tblpLists.SetColumnSpan(Me.tblpButtons, 2)
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpButtons.Controls.Add(Me.btnCancel, 0, 0)
        Me.tblpButtons.Controls.Add(Me.btnOk, 2, 0)
        Me.tblpButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpButtons.Location = New System.Drawing.Point(3, 406)
        Me.tblpButtons.Name = "tblpButtons"
        Me.tblpButtons.RowCount = 1
        Me.tblpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.tblpButtons.Size = New System.Drawing.Size(1046, 79)
        Me.tblpButtons.TabIndex = 5
        '
        'gcpType
        '
        Me.gcpType.Controls.Add(Me.lbxType)
        Me.gcpType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpType.Location = New System.Drawing.Point(3, 3)
        Me.gcpType.Name = "gcpType"
        Me.gcpType.Size = New System.Drawing.Size(520, 397)
        Me.gcpType.TabIndex = 6
        Me.gcpType.Text = "Types"
        '
        'lbxType
        '
        Me.lbxType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lbxType.Appearance.Options.UseFont = True
        Me.lbxType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxType.Location = New System.Drawing.Point(2, 20)
        Me.lbxType.Name = "lbxType"
        Me.lbxType.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbxType.Size = New System.Drawing.Size(516, 375)
        Me.lbxType.TabIndex = 0
        '
        'gcpMachine
        '
        Me.gcpMachine.Controls.Add(Me.lbxMachine)
        Me.gcpMachine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpMachine.Location = New System.Drawing.Point(529, 3)
        Me.gcpMachine.Name = "gcpMachine"
        Me.gcpMachine.Size = New System.Drawing.Size(520, 397)
        Me.gcpMachine.TabIndex = 7
        Me.gcpMachine.Text = "Machine"
        '
        'lbxMachine
        '
        Me.lbxMachine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lbxMachine.Appearance.Options.UseFont = True
        Me.lbxMachine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxMachine.Location = New System.Drawing.Point(2, 20)
        Me.lbxMachine.Name = "lbxMachine"
        Me.lbxMachine.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbxMachine.Size = New System.Drawing.Size(516, 375)
        Me.lbxMachine.TabIndex = 0
        '
        'tblpLists
        '
        Me.tblpLists.ColumnCount = 2
        Me.tblpLists.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLists.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpLists.Controls.Add(Me.gcpMachine, 1, 0)
        Me.tblpLists.Controls.Add(Me.tblpButtons, 0, 1)
        Me.tblpLists.Controls.Add(Me.gcpType, 0, 0)
        Me.tblpLists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpLists.Location = New System.Drawing.Point(0, 0)
        Me.tblpLists.Name = "tblpLists"
        Me.tblpLists.RowCount = 2
        Me.tblpLists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpLists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.tblpLists.Size = New System.Drawing.Size(1052, 488)
        Me.tblpLists.TabIndex = 8
        '
        'frmInternal_activities_type_chooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1052, 488)
        Me.Controls.Add(Me.tblpLists)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activities_type_chooser"
        Me.Text = "Type Chooser"
        Me.tblpButtons.ResumeLayout(False)
        CType(Me.gcpType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpType.ResumeLayout(False)
        CType(Me.lbxType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpMachine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpMachine.ResumeLayout(False)
        CType(Me.lbxMachine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpLists.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnCancel As Windows.Forms.Button
    Friend WithEvents btnOk As Windows.Forms.Button
    Friend WithEvents tblpButtons As Windows.Forms.TableLayoutPanel
    Friend WithEvents gcpType As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcpMachine As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpLists As Windows.Forms.TableLayoutPanel
    Friend WithEvents lbxMachine As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lbxType As DevExpress.XtraEditors.ListBoxControl
End Class
