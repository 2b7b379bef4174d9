<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucErp_reporting_pallet_flag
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
        Me.btnRetry = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.gcPallet_flags = New DevExpress.XtraGrid.GridControl()
        Me.gvPallet_flags = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCancel_pallet_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwGet_pallet_flags = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcPallet_flags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPallet_flags, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 5
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnRetry, 4, 1)
        Me.tblpMain.Controls.Add(Me.btnRemove, 2, 1)
        Me.tblpMain.Controls.Add(Me.btnRefresh, 0, 1)
        Me.tblpMain.Controls.Add(Me.gcPallet_flags, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnCancel_pallet_flag, 3, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(881, 579)
        Me.tblpMain.TabIndex = 0
        '
        'btnRetry
        '
        Me.btnRetry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRetry.Location = New System.Drawing.Point(784, 552)
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.Size = New System.Drawing.Size(94, 24)
        Me.btnRetry.TabIndex = 0
        Me.btnRetry.Text = "Retry"
        '
        'btnRemove
        '
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove.Location = New System.Drawing.Point(584, 552)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(94, 24)
        Me.btnRemove.TabIndex = 1
        Me.btnRemove.Text = "Remove"
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(3, 552)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(94, 24)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "Refresh"
        '
        'gcPallet_flags
        '
        Me.tblpMain.SetColumnSpan(Me.gcPallet_flags, 5)
        Me.gcPallet_flags.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPallet_flags.Location = New System.Drawing.Point(3, 3)
        Me.gcPallet_flags.MainView = Me.gvPallet_flags
        Me.gcPallet_flags.Name = "gcPallet_flags"
        Me.gcPallet_flags.Size = New System.Drawing.Size(875, 543)
        Me.gcPallet_flags.TabIndex = 3
        Me.gcPallet_flags.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPallet_flags})
        '
        'gvPallet_flags
        '
        Me.gvPallet_flags.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvPallet_flags.Appearance.OddRow.Options.UseBackColor = True
        Me.gvPallet_flags.GridControl = Me.gcPallet_flags
        Me.gvPallet_flags.Name = "gvPallet_flags"
        Me.gvPallet_flags.OptionsBehavior.Editable = False
        Me.gvPallet_flags.OptionsSelection.MultiSelect = True
        Me.gvPallet_flags.OptionsView.EnableAppearanceOddRow = True
        Me.gvPallet_flags.OptionsView.ShowGroupPanel = False
        '
        'btnCancel_pallet_flag
        '
        Me.btnCancel_pallet_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel_pallet_flag.Location = New System.Drawing.Point(684, 552)
        Me.btnCancel_pallet_flag.Name = "btnCancel_pallet_flag"
        Me.btnCancel_pallet_flag.Size = New System.Drawing.Size(94, 24)
        Me.btnCancel_pallet_flag.TabIndex = 4
        Me.btnCancel_pallet_flag.Text = "Cancel"
        '
        'bgwGet_pallet_flags
        '
        '
        'ucErp_reporting_pallet_flag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucErp_reporting_pallet_flag"
        Me.Size = New System.Drawing.Size(881, 579)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.gcPallet_flags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPallet_flags, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnRetry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcPallet_flags As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPallet_flags As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwGet_pallet_flags As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCancel_pallet_flag As DevExpress.XtraEditors.SimpleButton
End Class
