<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activity_schedule_admin
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.gbxSchedule = New System.Windows.Forms.GroupBox()
        Me.cbxType = New System.Windows.Forms.ComboBox()
        Me.tbxDescription = New System.Windows.Forms.TextBox()
        Me.lblType_text = New System.Windows.Forms.Label()
        Me.lblDescription_text = New System.Windows.Forms.Label()
        Me.gbxSchedule_list = New System.Windows.Forms.GroupBox()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.gcSchedules = New DevExpress.XtraGrid.GridControl()
        Me.gvSchedules = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxTime = New System.Windows.Forms.GroupBox()
        Me.btnRemove_time = New System.Windows.Forms.Button()
        Me.lbxTimes = New System.Windows.Forms.ListBox()
        Me.btnAdd_time = New System.Windows.Forms.Button()
        Me.dtpTime = New System.Windows.Forms.DateTimePicker()
        Me.cbxScheduling = New System.Windows.Forms.ComboBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblScheduling = New System.Windows.Forms.Label()
        Me.gbxAmount = New System.Windows.Forms.GroupBox()
        Me.tbxAmount = New System.Windows.Forms.TextBox()
        Me.cbxCounters = New System.Windows.Forms.ComboBox()
        Me.lblAmount_counter = New System.Windows.Forms.Label()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.gbxFrequency = New System.Windows.Forms.GroupBox()
        Me.dtpFrequency_start_time = New System.Windows.Forms.DateTimePicker()
        Me.lblFrequency_start_time = New System.Windows.Forms.Label()
        Me.tbxAmount_frequency = New System.Windows.Forms.TextBox()
        Me.cbxFrequency = New System.Windows.Forms.ComboBox()
        Me.lblAmount_timer = New System.Windows.Forms.Label()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.gbxSchedule.SuspendLayout()
        Me.gbxSchedule_list.SuspendLayout()
        CType(Me.gcSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbxTime.SuspendLayout()
        Me.gbxAmount.SuspendLayout()
        Me.gbxFrequency.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxSchedule
        '
        Me.gbxSchedule.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxSchedule.Controls.Add(Me.cbxType)
        Me.gbxSchedule.Controls.Add(Me.tbxDescription)
        Me.gbxSchedule.Controls.Add(Me.lblType_text)
        Me.gbxSchedule.Controls.Add(Me.lblDescription_text)
        Me.gbxSchedule.Location = New System.Drawing.Point(3, 3)
        Me.gbxSchedule.Name = "gbxSchedule"
        Me.gbxSchedule.Size = New System.Drawing.Size(959, 50)
        Me.gbxSchedule.TabIndex = 0
        Me.gbxSchedule.TabStop = False
        Me.gbxSchedule.Text = "Schedule"
        '
        'cbxType
        '
        Me.cbxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxType.FormattingEnabled = True
        Me.cbxType.Location = New System.Drawing.Point(409, 17)
        Me.cbxType.Name = "cbxType"
        Me.cbxType.Size = New System.Drawing.Size(220, 21)
        Me.cbxType.TabIndex = 4
        '
        'tbxDescription
        '
        Me.tbxDescription.Location = New System.Drawing.Point(90, 16)
        Me.tbxDescription.MaxLength = 199
        Me.tbxDescription.Name = "tbxDescription"
        Me.tbxDescription.Size = New System.Drawing.Size(220, 20)
        Me.tbxDescription.TabIndex = 3
        '
        'lblType_text
        '
        Me.lblType_text.Location = New System.Drawing.Point(317, 15)
        Me.lblType_text.Name = "lblType_text"
        Me.lblType_text.Size = New System.Drawing.Size(86, 20)
        Me.lblType_text.TabIndex = 2
        Me.lblType_text.Text = "Type:"
        Me.lblType_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDescription_text
        '
        Me.lblDescription_text.Location = New System.Drawing.Point(6, 16)
        Me.lblDescription_text.Name = "lblDescription_text"
        Me.lblDescription_text.Size = New System.Drawing.Size(78, 20)
        Me.lblDescription_text.TabIndex = 1
        Me.lblDescription_text.Text = "Description:"
        Me.lblDescription_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxSchedule_list
        '
        Me.gbxSchedule_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxSchedule_list.Controls.Add(Me.btnSave_new)
        Me.gbxSchedule_list.Controls.Add(Me.gcSchedules)
        Me.gbxSchedule_list.Controls.Add(Me.btnDelete)
        Me.gbxSchedule_list.Controls.Add(Me.btnEdit)
        Me.gbxSchedule_list.Controls.Add(Me.btnSave)
        Me.gbxSchedule_list.Location = New System.Drawing.Point(3, 262)
        Me.gbxSchedule_list.Name = "gbxSchedule_list"
        Me.gbxSchedule_list.Size = New System.Drawing.Size(959, 369)
        Me.gbxSchedule_list.TabIndex = 1
        Me.gbxSchedule_list.TabStop = False
        Me.gbxSchedule_list.Text = "List of Schedules"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(875, 340)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 4
        Me.btnSave_new.Text = "Save New"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'gcSchedules
        '
        Me.gcSchedules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSchedules.Location = New System.Drawing.Point(6, 19)
        Me.gcSchedules.MainView = Me.gvSchedules
        Me.gcSchedules.Name = "gcSchedules"
        Me.gcSchedules.Size = New System.Drawing.Size(950, 315)
        Me.gcSchedules.TabIndex = 3
        Me.gcSchedules.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSchedules})
        '
        'gvSchedules
        '
        Me.gvSchedules.Appearance.EvenRow.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gvSchedules.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvSchedules.GridControl = Me.gcSchedules
        Me.gvSchedules.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gvSchedules.Name = "gvSchedules"
        Me.gvSchedules.OptionsBehavior.Editable = False
        Me.gvSchedules.OptionsView.ColumnAutoWidth = False
        Me.gvSchedules.OptionsView.EnableAppearanceEvenRow = True
        Me.gvSchedules.OptionsView.ShowGroupPanel = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(632, 340)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(794, 340)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(713, 340)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.gbxTime, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxAmount, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxFrequency, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 59)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(959, 197)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'gbxTime
        '
        Me.gbxTime.Controls.Add(Me.btnRemove_time)
        Me.gbxTime.Controls.Add(Me.lbxTimes)
        Me.gbxTime.Controls.Add(Me.btnAdd_time)
        Me.gbxTime.Controls.Add(Me.dtpTime)
        Me.gbxTime.Controls.Add(Me.cbxScheduling)
        Me.gbxTime.Controls.Add(Me.lblTime)
        Me.gbxTime.Controls.Add(Me.lblScheduling)
        Me.gbxTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxTime.Location = New System.Drawing.Point(3, 3)
        Me.gbxTime.Name = "gbxTime"
        Me.gbxTime.Size = New System.Drawing.Size(313, 191)
        Me.gbxTime.TabIndex = 0
        Me.gbxTime.TabStop = False
        Me.gbxTime.Text = "Time"
        '
        'btnRemove_time
        '
        Me.btnRemove_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove_time.Location = New System.Drawing.Point(262, 162)
        Me.btnRemove_time.Name = "btnRemove_time"
        Me.btnRemove_time.Size = New System.Drawing.Size(45, 23)
        Me.btnRemove_time.TabIndex = 6
        Me.btnRemove_time.Text = "-"
        Me.btnRemove_time.UseVisualStyleBackColor = True
        '
        'lbxTimes
        '
        Me.lbxTimes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxTimes.FormattingEnabled = True
        Me.lbxTimes.Location = New System.Drawing.Point(123, 91)
        Me.lbxTimes.Name = "lbxTimes"
        Me.lbxTimes.Size = New System.Drawing.Size(133, 95)
        Me.lbxTimes.TabIndex = 5
        '
        'btnAdd_time
        '
        Me.btnAdd_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd_time.Location = New System.Drawing.Point(262, 91)
        Me.btnAdd_time.Name = "btnAdd_time"
        Me.btnAdd_time.Size = New System.Drawing.Size(45, 23)
        Me.btnAdd_time.TabIndex = 4
        Me.btnAdd_time.Text = "+"
        Me.btnAdd_time.UseVisualStyleBackColor = True
        '
        'dtpTime
        '
        Me.dtpTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpTime.Location = New System.Drawing.Point(123, 65)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(184, 20)
        Me.dtpTime.TabIndex = 3
        '
        'cbxScheduling
        '
        Me.cbxScheduling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxScheduling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxScheduling.FormattingEnabled = True
        Me.cbxScheduling.Location = New System.Drawing.Point(123, 33)
        Me.cbxScheduling.Name = "cbxScheduling"
        Me.cbxScheduling.Size = New System.Drawing.Size(184, 21)
        Me.cbxScheduling.TabIndex = 2
        '
        'lblTime
        '
        Me.lblTime.Location = New System.Drawing.Point(6, 61)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(111, 23)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Text = "Time:"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScheduling
        '
        Me.lblScheduling.Location = New System.Drawing.Point(6, 31)
        Me.lblScheduling.Name = "lblScheduling"
        Me.lblScheduling.Size = New System.Drawing.Size(111, 23)
        Me.lblScheduling.TabIndex = 0
        Me.lblScheduling.Text = "Scheduling:"
        Me.lblScheduling.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxAmount
        '
        Me.gbxAmount.Controls.Add(Me.tbxAmount)
        Me.gbxAmount.Controls.Add(Me.cbxCounters)
        Me.gbxAmount.Controls.Add(Me.lblAmount_counter)
        Me.gbxAmount.Controls.Add(Me.lblCounter)
        Me.gbxAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxAmount.Location = New System.Drawing.Point(322, 3)
        Me.gbxAmount.Name = "gbxAmount"
        Me.gbxAmount.Size = New System.Drawing.Size(313, 191)
        Me.gbxAmount.TabIndex = 1
        Me.gbxAmount.TabStop = False
        Me.gbxAmount.Text = "Amount"
        '
        'tbxAmount
        '
        Me.tbxAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxAmount.Location = New System.Drawing.Point(87, 64)
        Me.tbxAmount.MaxLength = 100
        Me.tbxAmount.Name = "tbxAmount"
        Me.tbxAmount.Size = New System.Drawing.Size(220, 20)
        Me.tbxAmount.TabIndex = 3
        '
        'cbxCounters
        '
        Me.cbxCounters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxCounters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxCounters.FormattingEnabled = True
        Me.cbxCounters.Location = New System.Drawing.Point(87, 33)
        Me.cbxCounters.Name = "cbxCounters"
        Me.cbxCounters.Size = New System.Drawing.Size(220, 21)
        Me.cbxCounters.TabIndex = 2
        '
        'lblAmount_counter
        '
        Me.lblAmount_counter.Location = New System.Drawing.Point(6, 61)
        Me.lblAmount_counter.Name = "lblAmount_counter"
        Me.lblAmount_counter.Size = New System.Drawing.Size(75, 23)
        Me.lblAmount_counter.TabIndex = 1
        Me.lblAmount_counter.Text = "Amount:"
        Me.lblAmount_counter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCounter
        '
        Me.lblCounter.Location = New System.Drawing.Point(6, 31)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(75, 23)
        Me.lblCounter.TabIndex = 0
        Me.lblCounter.Text = "Counter:"
        Me.lblCounter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxFrequency
        '
        Me.gbxFrequency.Controls.Add(Me.dtpFrequency_start_time)
        Me.gbxFrequency.Controls.Add(Me.lblFrequency_start_time)
        Me.gbxFrequency.Controls.Add(Me.tbxAmount_frequency)
        Me.gbxFrequency.Controls.Add(Me.cbxFrequency)
        Me.gbxFrequency.Controls.Add(Me.lblAmount_timer)
        Me.gbxFrequency.Controls.Add(Me.lblTimer)
        Me.gbxFrequency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxFrequency.Location = New System.Drawing.Point(641, 3)
        Me.gbxFrequency.Name = "gbxFrequency"
        Me.gbxFrequency.Size = New System.Drawing.Size(315, 191)
        Me.gbxFrequency.TabIndex = 2
        Me.gbxFrequency.TabStop = False
        Me.gbxFrequency.Text = "Frequency"
        '
        'dtpFrequency_start_time
        '
        Me.dtpFrequency_start_time.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpFrequency_start_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpFrequency_start_time.Location = New System.Drawing.Point(87, 91)
        Me.dtpFrequency_start_time.Name = "dtpFrequency_start_time"
        Me.dtpFrequency_start_time.ShowUpDown = True
        Me.dtpFrequency_start_time.Size = New System.Drawing.Size(222, 20)
        Me.dtpFrequency_start_time.TabIndex = 5
        '
        'lblFrequency_start_time
        '
        Me.lblFrequency_start_time.Location = New System.Drawing.Point(6, 88)
        Me.lblFrequency_start_time.Name = "lblFrequency_start_time"
        Me.lblFrequency_start_time.Size = New System.Drawing.Size(75, 23)
        Me.lblFrequency_start_time.TabIndex = 4
        Me.lblFrequency_start_time.Text = "Start time:"
        Me.lblFrequency_start_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxAmount_frequency
        '
        Me.tbxAmount_frequency.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxAmount_frequency.Location = New System.Drawing.Point(87, 65)
        Me.tbxAmount_frequency.MaxLength = 100
        Me.tbxAmount_frequency.Name = "tbxAmount_frequency"
        Me.tbxAmount_frequency.Size = New System.Drawing.Size(222, 20)
        Me.tbxAmount_frequency.TabIndex = 3
        '
        'cbxFrequency
        '
        Me.cbxFrequency.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxFrequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFrequency.FormattingEnabled = True
        Me.cbxFrequency.Location = New System.Drawing.Point(87, 33)
        Me.cbxFrequency.Name = "cbxFrequency"
        Me.cbxFrequency.Size = New System.Drawing.Size(222, 21)
        Me.cbxFrequency.TabIndex = 2
        '
        'lblAmount_timer
        '
        Me.lblAmount_timer.Location = New System.Drawing.Point(6, 62)
        Me.lblAmount_timer.Name = "lblAmount_timer"
        Me.lblAmount_timer.Size = New System.Drawing.Size(75, 23)
        Me.lblAmount_timer.TabIndex = 1
        Me.lblAmount_timer.Text = "Amount:"
        Me.lblAmount_timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTimer
        '
        Me.lblTimer.Location = New System.Drawing.Point(6, 31)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(75, 23)
        Me.lblTimer.TabIndex = 0
        Me.lblTimer.Text = "Timer:"
        Me.lblTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucInternal_activity_schedule_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.gbxSchedule_list)
        Me.Controls.Add(Me.gbxSchedule)
        Me.Name = "ucInternal_activity_schedule_admin"
        Me.Size = New System.Drawing.Size(965, 634)
        Me.gbxSchedule.ResumeLayout(False)
        Me.gbxSchedule.PerformLayout()
        Me.gbxSchedule_list.ResumeLayout(False)
        CType(Me.gcSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbxTime.ResumeLayout(False)
        Me.gbxAmount.ResumeLayout(False)
        Me.gbxAmount.PerformLayout()
        Me.gbxFrequency.ResumeLayout(False)
        Me.gbxFrequency.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbxSchedule As GroupBox
    Friend WithEvents btnSave As Button
    Friend WithEvents gbxSchedule_list As GroupBox
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnEdit As Button
    Friend WithEvents cbxType As ComboBox
    Friend WithEvents tbxDescription As TextBox
    Friend WithEvents lblType_text As Label
    Friend WithEvents lblDescription_text As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents gbxTime As GroupBox
    Friend WithEvents lblTime As Label
    Friend WithEvents lblScheduling As Label
    Friend WithEvents gbxAmount As GroupBox
    Friend WithEvents gbxFrequency As GroupBox
    Friend WithEvents dtpTime As DateTimePicker
    Friend WithEvents cbxScheduling As ComboBox
    Friend WithEvents tbxAmount As TextBox
    Friend WithEvents cbxCounters As ComboBox
    Friend WithEvents lblAmount_counter As Label
    Friend WithEvents lblCounter As Label
    Friend WithEvents tbxAmount_frequency As TextBox
    Friend WithEvents cbxFrequency As ComboBox
    Friend WithEvents lblAmount_timer As Label
    Friend WithEvents lblTimer As Label
    Friend WithEvents gcSchedules As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSchedules As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSave_new As Button
    Friend WithEvents dtpFrequency_start_time As DateTimePicker
    Friend WithEvents lblFrequency_start_time As Label
    Friend WithEvents btnRemove_time As Button
    Friend WithEvents lbxTimes As ListBox
    Friend WithEvents btnAdd_time As Button
End Class
