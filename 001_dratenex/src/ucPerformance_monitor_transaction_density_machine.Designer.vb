<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucPerformance_monitor_transaction_density_machine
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
        Me.gcTransaction_density = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.chkAuto_update = New System.Windows.Forms.CheckBox()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcTransaction_density, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcTransaction_density
        '
        Me.tlpMain.SetColumnSpan(Me.gcTransaction_density, 3)
        Me.gcTransaction_density.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTransaction_density.Location = New System.Drawing.Point(3, 3)
        Me.gcTransaction_density.MainView = Me.GridView1
        Me.gcTransaction_density.Name = "gcTransaction_density"
        Me.tlpMain.SetRowSpan(Me.gcTransaction_density, 2)
        Me.gcTransaction_density.Size = New System.Drawing.Size(715, 446)
        Me.gcTransaction_density.TabIndex = 0
        Me.gcTransaction_density.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcTransaction_density
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 3
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpMain.Controls.Add(Me.gcTransaction_density, 0, 0)
        Me.tlpMain.Controls.Add(Me.chkAuto_update, 0, 2)
        Me.tlpMain.Controls.Add(Me.btnRefresh, 2, 2)
        Me.tlpMain.Controls.Add(Me.lblInfo, 1, 2)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 3
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.5!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpMain.Size = New System.Drawing.Size(721, 488)
        Me.tlpMain.TabIndex = 1
        '
        'chkAuto_update
        '
        Me.chkAuto_update.Checked = True
        Me.chkAuto_update.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAuto_update.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAuto_update.Location = New System.Drawing.Point(3, 455)
        Me.chkAuto_update.Name = "chkAuto_update"
        Me.chkAuto_update.Size = New System.Drawing.Size(234, 30)
        Me.chkAuto_update.TabIndex = 1
        Me.chkAuto_update.Text = "Autoupdate (30 sec.)"
        Me.chkAuto_update.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(483, 455)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(235, 30)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "Manual refresh"
        '
        'lblInfo
        '
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.Location = New System.Drawing.Point(243, 452)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(234, 36)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bgwLoad_data
        '
        '
        'ucPerformance_monitor_transaction_density_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "ucPerformance_monitor_transaction_density_machine"
        Me.Size = New System.Drawing.Size(721, 488)
        CType(Me.gcTransaction_density, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcTransaction_density As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents chkAuto_update As CheckBox
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblInfo As Label
End Class
