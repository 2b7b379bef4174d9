<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPerformance_monitor_webservice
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
        Me.components = New System.ComponentModel.Container()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear_buffer = New DevExpress.XtraEditors.SimpleButton()
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnAutomatic = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFrom_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.tblpMain.SuspendLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 5
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnReload, 4, 3)
        Me.tblpMain.Controls.Add(Me.btnClear_buffer, 0, 3)
        Me.tblpMain.Controls.Add(Me.gcGrid, 0, 1)
        Me.tblpMain.Controls.Add(Me.btnAutomatic, 3, 3)
        Me.tblpMain.Controls.Add(Me.lblFrom_label, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblFrom, 1, 0)
        Me.tblpMain.Controls.Add(Me.lblTo_label, 2, 0)
        Me.tblpMain.Controls.Add(Me.lblTo, 3, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 4
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(546, 409)
        Me.tblpMain.TabIndex = 0
        '
        'btnReload
        '
        Me.btnReload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReload.Location = New System.Drawing.Point(449, 381)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(94, 25)
        Me.btnReload.TabIndex = 0
        Me.btnReload.Text = "Refresh"
        '
        'btnClear_buffer
        '
        Me.btnClear_buffer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_buffer.Location = New System.Drawing.Point(3, 381)
        Me.btnClear_buffer.Name = "btnClear_buffer"
        Me.btnClear_buffer.Size = New System.Drawing.Size(94, 25)
        Me.btnClear_buffer.TabIndex = 1
        Me.btnClear_buffer.Text = "Clear"
        '
        'gcGrid
        '
        Me.tblpMain.SetColumnSpan(Me.gcGrid, 5)
        Me.gcGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid.Location = New System.Drawing.Point(3, 33)
        Me.gcGrid.MainView = Me.gvView
        Me.gcGrid.Name = "gcGrid"
        Me.tblpMain.SetRowSpan(Me.gcGrid, 2)
        Me.gcGrid.Size = New System.Drawing.Size(540, 342)
        Me.gcGrid.TabIndex = 2
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvView})
        '
        'gvView
        '
        Me.gvView.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvView.Appearance.OddRow.Options.UseBackColor = True
        Me.gvView.GridControl = Me.gcGrid
        Me.gvView.Name = "gvView"
        Me.gvView.OptionsBehavior.Editable = False
        Me.gvView.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvView.OptionsView.EnableAppearanceOddRow = True
        Me.gvView.OptionsView.ShowGroupPanel = False
        '
        'btnAutomatic
        '
        Me.btnAutomatic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAutomatic.Location = New System.Drawing.Point(349, 381)
        Me.btnAutomatic.Name = "btnAutomatic"
        Me.btnAutomatic.Size = New System.Drawing.Size(94, 25)
        Me.btnAutomatic.TabIndex = 3
        Me.btnAutomatic.Text = "Start"
        '
        'lblFrom_label
        '
        Me.lblFrom_label.Appearance.Options.UseTextOptions = True
        Me.lblFrom_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFrom_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrom_label.Location = New System.Drawing.Point(3, 3)
        Me.lblFrom_label.Name = "lblFrom_label"
        Me.lblFrom_label.Size = New System.Drawing.Size(94, 24)
        Me.lblFrom_label.TabIndex = 4
        Me.lblFrom_label.Text = "From:"
        '
        'lblFrom
        '
        Me.lblFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrom.Location = New System.Drawing.Point(103, 3)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(117, 24)
        Me.lblFrom.TabIndex = 5
        Me.lblFrom.Text = "-"
        '
        'lblTo_label
        '
        Me.lblTo_label.Appearance.Options.UseTextOptions = True
        Me.lblTo_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTo_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo_label.Location = New System.Drawing.Point(226, 3)
        Me.lblTo_label.Name = "lblTo_label"
        Me.lblTo_label.Size = New System.Drawing.Size(117, 24)
        Me.lblTo_label.TabIndex = 6
        Me.lblTo_label.Text = "To:"
        '
        'lblTo
        '
        Me.tblpMain.SetColumnSpan(Me.lblTo, 2)
        Me.lblTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo.Location = New System.Drawing.Point(349, 3)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(194, 24)
        Me.lblTo.TabIndex = 7
        Me.lblTo.Text = "-"
        '
        'bgwLoad_data
        '
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Interval = 500
        '
        'ucPerformance_monitor_webservice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucPerformance_monitor_webservice"
        Me.Size = New System.Drawing.Size(546, 409)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnReload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear_buffer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnAutomatic As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmrRefresh As Timer
    Friend WithEvents lblFrom_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
End Class
