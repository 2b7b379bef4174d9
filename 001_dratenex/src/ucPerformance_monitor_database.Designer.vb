<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucPerformance_monitor_database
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
        Me.bgwWorker = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblTimestamp_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblTimestamp = New DevExpress.XtraEditors.LabelControl()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bgwWorker
        '
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 5
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.tblpMain.Controls.Add(Me.btnRefresh, 4, 3)
        Me.tblpMain.Controls.Add(Me.gcGrid, 0, 1)
        Me.tblpMain.Controls.Add(Me.lblTimestamp_label, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblTimestamp, 1, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 4
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(871, 681)
        Me.tblpMain.TabIndex = 1
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(773, 653)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(95, 25)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = "Refresh"
        '
        'gcGrid
        '
        Me.tblpMain.SetColumnSpan(Me.gcGrid, 5)
        Me.gcGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid.Location = New System.Drawing.Point(3, 33)
        Me.gcGrid.MainView = Me.gvGrid
        Me.gcGrid.Name = "gcGrid"
        Me.tblpMain.SetRowSpan(Me.gcGrid, 2)
        Me.gcGrid.Size = New System.Drawing.Size(865, 614)
        Me.gcGrid.TabIndex = 2
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid})
        '
        'gvGrid
        '
        Me.gvGrid.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvGrid.Appearance.OddRow.Options.UseBackColor = True
        Me.gvGrid.GridControl = Me.gcGrid
        Me.gvGrid.Name = "gvGrid"
        Me.gvGrid.OptionsBehavior.Editable = False
        Me.gvGrid.OptionsView.EnableAppearanceOddRow = True
        Me.gvGrid.OptionsView.ShowGroupPanel = False
        '
        'lblTimestamp_label
        '
        Me.lblTimestamp_label.Appearance.Options.UseTextOptions = True
        Me.lblTimestamp_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTimestamp_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTimestamp_label.Location = New System.Drawing.Point(3, 3)
        Me.lblTimestamp_label.Name = "lblTimestamp_label"
        Me.lblTimestamp_label.Size = New System.Drawing.Size(94, 24)
        Me.lblTimestamp_label.TabIndex = 3
        Me.lblTimestamp_label.Text = "Time loaded:"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTimestamp.Location = New System.Drawing.Point(103, 3)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Size = New System.Drawing.Size(279, 24)
        Me.lblTimestamp.TabIndex = 4
        Me.lblTimestamp.Text = "-"
        '
        'ucPerformance_monitor_database
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucPerformance_monitor_database"
        Me.Size = New System.Drawing.Size(871, 681)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bgwWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTimestamp_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTimestamp As DevExpress.XtraEditors.LabelControl
End Class
