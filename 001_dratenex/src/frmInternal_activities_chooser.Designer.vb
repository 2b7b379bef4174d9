<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInternal_activities_chooser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activities_chooser))
        Me.gcActivities = New DevExpress.XtraGrid.GridControl()
        Me.gvActivities = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnPerform = New System.Windows.Forms.Button()
        Me.btnCreate_internal_activity = New System.Windows.Forms.Button()
        Me.tbpBottom_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnToggle_ownership = New System.Windows.Forms.Button()
        Me.btnSelect_type = New System.Windows.Forms.Button()
        Me.btnShow_own_open = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnHistory = New System.Windows.Forms.Button()
        Me.btnShow_others_on_machine = New System.Windows.Forms.Button()
        Me.btnMove_activity = New System.Windows.Forms.Button()
        Me.btnToggle_show_future = New System.Windows.Forms.Button()
        Me.tmrRefresh_activities = New System.Windows.Forms.Timer(Me.components)
        Me.lblClock = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.tmrReset_signature = New System.Windows.Forms.Timer(Me.components)
        Me.AlertControl = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.bgwGet_all_activities = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpBottom_panel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcActivities
        '
        Me.gcActivities.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcActivities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.gcActivities.Location = New System.Drawing.Point(12, 68)
        Me.gcActivities.MainView = Me.gvActivities
        Me.gcActivities.Name = "gcActivities"
        Me.gcActivities.Size = New System.Drawing.Size(984, 501)
        Me.gcActivities.TabIndex = 0
        Me.gcActivities.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvActivities})
        '
        'gvActivities
        '
        Me.gvActivities.GridControl = Me.gcActivities
        Me.gvActivities.Name = "gvActivities"
        Me.gvActivities.OptionsBehavior.Editable = False
        Me.gvActivities.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvActivities.OptionsLayout.Columns.StoreAppearance = True
        Me.gvActivities.OptionsLayout.StoreAllOptions = True
        Me.gvActivities.OptionsLayout.StoreAppearance = True
        Me.gvActivities.OptionsLayout.StoreFormatRules = True
        Me.gvActivities.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvActivities.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvActivities.OptionsView.ShowGroupPanel = False
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(715, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(172, 51)
        Me.btnUp.TabIndex = 1
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(715, 60)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(172, 52)
        Me.btnDown.TabIndex = 2
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnPerform
        '
        Me.btnPerform.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPerform.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnPerform.Location = New System.Drawing.Point(893, 3)
        Me.btnPerform.Name = "btnPerform"
        Me.tbpBottom_panel.SetRowSpan(Me.btnPerform, 2)
        Me.btnPerform.Size = New System.Drawing.Size(88, 109)
        Me.btnPerform.TabIndex = 3
        Me.btnPerform.Text = "Perform"
        Me.btnPerform.UseVisualStyleBackColor = True
        '
        'btnCreate_internal_activity
        '
        Me.btnCreate_internal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCreate_internal_activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnCreate_internal_activity.Location = New System.Drawing.Point(181, 3)
        Me.btnCreate_internal_activity.Name = "btnCreate_internal_activity"
        Me.tbpBottom_panel.SetRowSpan(Me.btnCreate_internal_activity, 2)
        Me.btnCreate_internal_activity.Size = New System.Drawing.Size(83, 109)
        Me.btnCreate_internal_activity.TabIndex = 8
        Me.btnCreate_internal_activity.Text = "Create"
        Me.btnCreate_internal_activity.UseVisualStyleBackColor = True
        '
        'tbpBottom_panel
        '
        Me.tbpBottom_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbpBottom_panel.ColumnCount = 10
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090248!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.1805!))
        Me.tbpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.091157!))
        Me.tbpBottom_panel.Controls.Add(Me.btnPerform, 9, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnUp, 8, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnDown, 8, 1)
        Me.tbpBottom_panel.Controls.Add(Me.btnToggle_ownership, 6, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnCreate_internal_activity, 2, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnSelect_type, 4, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnShow_own_open, 3, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnClose, 7, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnHistory, 1, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnShow_others_on_machine, 5, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnMove_activity, 0, 0)
        Me.tbpBottom_panel.Controls.Add(Me.btnToggle_show_future, 0, 1)
        Me.tbpBottom_panel.Location = New System.Drawing.Point(12, 583)
        Me.tbpBottom_panel.Name = "tbpBottom_panel"
        Me.tbpBottom_panel.RowCount = 2
        Me.tbpBottom_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbpBottom_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbpBottom_panel.Size = New System.Drawing.Size(984, 115)
        Me.tbpBottom_panel.TabIndex = 9
        '
        'btnToggle_ownership
        '
        Me.btnToggle_ownership.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle_ownership.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnToggle_ownership.Location = New System.Drawing.Point(537, 3)
        Me.btnToggle_ownership.Name = "btnToggle_ownership"
        Me.tbpBottom_panel.SetRowSpan(Me.btnToggle_ownership, 2)
        Me.btnToggle_ownership.Size = New System.Drawing.Size(83, 109)
        Me.btnToggle_ownership.TabIndex = 9
        Me.btnToggle_ownership.Text = "Take"
        Me.btnToggle_ownership.UseVisualStyleBackColor = True
        '
        'btnSelect_type
        '
        Me.btnSelect_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSelect_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnSelect_type.Location = New System.Drawing.Point(359, 3)
        Me.btnSelect_type.Name = "btnSelect_type"
        Me.tbpBottom_panel.SetRowSpan(Me.btnSelect_type, 2)
        Me.btnSelect_type.Size = New System.Drawing.Size(83, 109)
        Me.btnSelect_type.TabIndex = 15
        Me.btnSelect_type.Text = "Select Type"
        Me.btnSelect_type.UseVisualStyleBackColor = True
        '
        'btnShow_own_open
        '
        Me.btnShow_own_open.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow_own_open.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnShow_own_open.Location = New System.Drawing.Point(270, 3)
        Me.btnShow_own_open.Name = "btnShow_own_open"
        Me.tbpBottom_panel.SetRowSpan(Me.btnShow_own_open, 2)
        Me.btnShow_own_open.Size = New System.Drawing.Size(83, 109)
        Me.btnShow_own_open.TabIndex = 16
        Me.btnShow_own_open.Text = "Show own"
        Me.btnShow_own_open.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnClose.Location = New System.Drawing.Point(626, 3)
        Me.btnClose.Name = "btnClose"
        Me.tbpBottom_panel.SetRowSpan(Me.btnClose, 2)
        Me.btnClose.Size = New System.Drawing.Size(83, 109)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnHistory
        '
        Me.btnHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnHistory.Location = New System.Drawing.Point(92, 3)
        Me.btnHistory.Name = "btnHistory"
        Me.tbpBottom_panel.SetRowSpan(Me.btnHistory, 2)
        Me.btnHistory.Size = New System.Drawing.Size(83, 109)
        Me.btnHistory.TabIndex = 18
        Me.btnHistory.Text = "History order"
        Me.btnHistory.UseVisualStyleBackColor = True
        '
        'btnShow_others_on_machine
        '
        Me.btnShow_others_on_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow_others_on_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnShow_others_on_machine.Location = New System.Drawing.Point(448, 3)
        Me.btnShow_others_on_machine.Name = "btnShow_others_on_machine"
        Me.tbpBottom_panel.SetRowSpan(Me.btnShow_others_on_machine, 2)
        Me.btnShow_others_on_machine.Size = New System.Drawing.Size(83, 109)
        Me.btnShow_others_on_machine.TabIndex = 19
        Me.btnShow_others_on_machine.Text = "Others activities"
        Me.btnShow_others_on_machine.UseVisualStyleBackColor = True
        '
        'btnMove_activity
        '
        Me.btnMove_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMove_activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnMove_activity.Location = New System.Drawing.Point(3, 3)
        Me.btnMove_activity.Name = "btnMove_activity"
        Me.btnMove_activity.Size = New System.Drawing.Size(83, 51)
        Me.btnMove_activity.TabIndex = 20
        Me.btnMove_activity.Text = "Move"
        Me.btnMove_activity.UseVisualStyleBackColor = True
        Me.btnMove_activity.Visible = False
        '
        'btnToggle_show_future
        '
        Me.btnToggle_show_future.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle_show_future.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnToggle_show_future.Location = New System.Drawing.Point(3, 60)
        Me.btnToggle_show_future.Name = "btnToggle_show_future"
        Me.btnToggle_show_future.Size = New System.Drawing.Size(83, 52)
        Me.btnToggle_show_future.TabIndex = 21
        Me.btnToggle_show_future.Text = "Future"
        Me.btnToggle_show_future.UseVisualStyleBackColor = True
        Me.btnToggle_show_future.Visible = False
        '
        'tmrRefresh_activities
        '
        Me.tmrRefresh_activities.Interval = 20000
        '
        'lblClock
        '
        Me.lblClock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblClock.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.lblClock.Location = New System.Drawing.Point(888, 0)
        Me.lblClock.Name = "lblClock"
        Me.lblClock.Size = New System.Drawing.Size(93, 24)
        Me.lblClock.TabIndex = 10
        Me.lblClock.Text = "10:31:32"
        Me.lblClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.lblTitle.Location = New System.Drawing.Point(3, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(878, 24)
        Me.lblTitle.TabIndex = 11
        Me.lblTitle.Text = "Visar aktiviteter"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitle, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblClock, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 38)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(984, 24)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'tmrClock
        '
        Me.tmrClock.Interval = 1000
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(858, -11)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 17
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1019, 38)
        Me.picBackground.TabIndex = 16
        Me.picBackground.TabStop = False
        '
        'tmrReset_signature
        '
        Me.tmrReset_signature.Interval = 60000
        '
        'AlertControl
        '
        Me.AlertControl.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomLeft
        '
        'frmInternal_activities_chooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 712)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.tbpBottom_panel)
        Me.Controls.Add(Me.gcActivities)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activities_chooser"
        Me.Text = "7"
        CType(Me.gcActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvActivities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpBottom_panel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcActivities As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvActivities As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnPerform As System.Windows.Forms.Button
    Friend WithEvents btnCreate_internal_activity As System.Windows.Forms.Button
    Friend WithEvents tbpBottom_panel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnToggle_ownership As System.Windows.Forms.Button
    Friend WithEvents tmrRefresh_activities As System.Windows.Forms.Timer
    Friend WithEvents lblClock As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tmrClock As System.Windows.Forms.Timer
    Friend WithEvents btnSelect_type As System.Windows.Forms.Button
    Friend WithEvents btnShow_own_open As System.Windows.Forms.Button
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tmrReset_signature As System.Windows.Forms.Timer
    Friend WithEvents btnHistory As System.Windows.Forms.Button
    Friend WithEvents btnShow_others_on_machine As System.Windows.Forms.Button
    Friend WithEvents btnMove_activity As System.Windows.Forms.Button
    Friend WithEvents btnToggle_show_future As Button
    Friend WithEvents AlertControl As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents bgwGet_all_activities As System.ComponentModel.BackgroundWorker
End Class
