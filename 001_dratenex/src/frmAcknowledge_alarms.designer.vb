<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcknowledge_alarms
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcknowledge_alarms))
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.gcAlarms = New DevExpress.XtraGrid.GridControl()
        Me.gvAlarms = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnAcknowledge_larm = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_open_alarms = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_closed_alarms = New System.ComponentModel.BackgroundWorker()
        Me.tabAlarms = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpOpen_alarms = New DevExpress.XtraTab.XtraTabPage()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.tabpAcknowledged_alarms = New DevExpress.XtraTab.XtraTabPage()
        Me.gcAcknowledged_alarms = New DevExpress.XtraGrid.GridControl()
        Me.gvAcknowledged_alarms = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAlarms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlarms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabAlarms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAlarms.SuspendLayout()
        Me.tabpOpen_alarms.SuspendLayout()
        Me.tabpAcknowledged_alarms.SuspendLayout()
        CType(Me.gcAcknowledged_alarms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAcknowledged_alarms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(727, 41)
        Me.gpbHeader.TabIndex = 159
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'gcAlarms
        '
        Me.gcAlarms.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAlarms.Location = New System.Drawing.Point(4, 3)
        Me.gcAlarms.MainView = Me.gvAlarms
        Me.gcAlarms.Name = "gcAlarms"
        Me.gcAlarms.Size = New System.Drawing.Size(714, 429)
        Me.gcAlarms.TabIndex = 160
        Me.gcAlarms.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlarms})
        '
        'gvAlarms
        '
        Me.gvAlarms.GridControl = Me.gcAlarms
        Me.gvAlarms.Name = "gvAlarms"
        Me.gvAlarms.OptionsBehavior.Editable = False
        Me.gvAlarms.OptionsLayout.StoreAllOptions = True
        Me.gvAlarms.OptionsView.ShowGroupPanel = False
        '
        'btnAcknowledge_larm
        '
        Me.btnAcknowledge_larm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAcknowledge_larm.Location = New System.Drawing.Point(611, 438)
        Me.btnAcknowledge_larm.Name = "btnAcknowledge_larm"
        Me.btnAcknowledge_larm.Size = New System.Drawing.Size(107, 23)
        Me.btnAcknowledge_larm.TabIndex = 161
        Me.btnAcknowledge_larm.Text = "Acknowledge larm"
        '
        'tabAlarms
        '
        Me.tabAlarms.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAlarms.Location = New System.Drawing.Point(3, 50)
        Me.tabAlarms.Name = "tabAlarms"
        Me.tabAlarms.SelectedTabPage = Me.tabpOpen_alarms
        Me.tabAlarms.Size = New System.Drawing.Size(727, 492)
        Me.tabAlarms.TabIndex = 163
        Me.tabAlarms.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpOpen_alarms, Me.tabpAcknowledged_alarms})
        '
        'tabpOpen_alarms
        '
        Me.tabpOpen_alarms.Controls.Add(Me.txtEmployee)
        Me.tabpOpen_alarms.Controls.Add(Me.lblEmployee)
        Me.tabpOpen_alarms.Controls.Add(Me.btnRefresh)
        Me.tabpOpen_alarms.Controls.Add(Me.gcAlarms)
        Me.tabpOpen_alarms.Controls.Add(Me.btnAcknowledge_larm)
        Me.tabpOpen_alarms.Name = "tabpOpen_alarms"
        Me.tabpOpen_alarms.Size = New System.Drawing.Size(721, 464)
        Me.tabpOpen_alarms.Text = "Open alarms"
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(4, 438)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(107, 23)
        Me.btnRefresh.TabIndex = 162
        Me.btnRefresh.Text = "Refresh"
        '
        'tabpAcknowledged_alarms
        '
        Me.tabpAcknowledged_alarms.Controls.Add(Me.gcAcknowledged_alarms)
        Me.tabpAcknowledged_alarms.Name = "tabpAcknowledged_alarms"
        Me.tabpAcknowledged_alarms.Size = New System.Drawing.Size(721, 464)
        Me.tabpAcknowledged_alarms.Text = "Acknowledged_alarms"
        '
        'gcAcknowledged_alarms
        '
        Me.gcAcknowledged_alarms.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAcknowledged_alarms.Location = New System.Drawing.Point(4, 3)
        Me.gcAcknowledged_alarms.MainView = Me.gvAcknowledged_alarms
        Me.gcAcknowledged_alarms.Name = "gcAcknowledged_alarms"
        Me.gcAcknowledged_alarms.Size = New System.Drawing.Size(714, 458)
        Me.gcAcknowledged_alarms.TabIndex = 161
        Me.gcAcknowledged_alarms.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAcknowledged_alarms})
        '
        'gvAcknowledged_alarms
        '
        Me.gvAcknowledged_alarms.GridControl = Me.gcAcknowledged_alarms
        Me.gvAcknowledged_alarms.Name = "gvAcknowledged_alarms"
        Me.gvAcknowledged_alarms.OptionsBehavior.Editable = False
        Me.gvAcknowledged_alarms.OptionsView.ShowGroupPanel = False
        '
        'lblEmployee
        '
        Me.lblEmployee.Location = New System.Drawing.Point(256, 443)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(46, 13)
        Me.lblEmployee.TabIndex = 163
        Me.lblEmployee.Text = "Employee"
        '
        'txtEmployee
        '
        Me.txtEmployee.Location = New System.Drawing.Point(353, 440)
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Size = New System.Drawing.Size(252, 20)
        Me.txtEmployee.TabIndex = 164
        '
        'frmAcknowledge_alarms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 542)
        Me.Controls.Add(Me.tabAlarms)
        Me.Controls.Add(Me.gpbHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAcknowledge_alarms"
        Me.Text = "frmAcknowledge_alarms"
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAlarms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlarms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabAlarms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAlarms.ResumeLayout(False)
        Me.tabpOpen_alarms.ResumeLayout(False)
        Me.tabpOpen_alarms.PerformLayout()
        Me.tabpAcknowledged_alarms.ResumeLayout(False)
        CType(Me.gcAcknowledged_alarms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAcknowledged_alarms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents gcAlarms As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlarms As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAcknowledge_larm As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_open_alarms As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_closed_alarms As System.ComponentModel.BackgroundWorker
    Friend WithEvents tabAlarms As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpOpen_alarms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpAcknowledged_alarms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcAcknowledged_alarms As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAcknowledged_alarms As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmployee As DevExpress.XtraEditors.LabelControl
End Class
