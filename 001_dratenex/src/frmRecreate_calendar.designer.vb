<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecreate_calendar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecreate_calendar))
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.gcRecreate_calendar = New DevExpress.XtraEditors.GroupControl()
        Me.dtpTo_time = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom_time = New System.Windows.Forms.DateTimePicker()
        Me.cbxTo_date = New DevExpress.XtraEditors.DateEdit()
        Me.lblTo_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo_date = New DevExpress.XtraEditors.LabelControl()
        Me.cbxFrom_date = New DevExpress.XtraEditors.DateEdit()
        Me.lblFrom_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom_date = New DevExpress.XtraEditors.LabelControl()
        Me.cbxTo_machine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxFrom_machine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTo_machine = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom_machine = New DevExpress.XtraEditors.LabelControl()
        Me.cbxTo_calendar = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxFrom_calendar = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTo_calendar = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom_calendar = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRecreate_calendar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRecreate_calendar.SuspendLayout()
        CType(Me.cbxTo_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTo_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFrom_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFrom_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTo_machine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFrom_machine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTo_calendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFrom_calendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(546, 35)
        Me.picBackground.TabIndex = 5
        Me.picBackground.TabStop = False
        '
        'gcRecreate_calendar
        '
        Me.gcRecreate_calendar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcRecreate_calendar.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gcRecreate_calendar.AppearanceCaption.Options.UseFont = True
        Me.gcRecreate_calendar.Controls.Add(Me.dtpTo_time)
        Me.gcRecreate_calendar.Controls.Add(Me.dtpFrom_time)
        Me.gcRecreate_calendar.Controls.Add(Me.cbxTo_date)
        Me.gcRecreate_calendar.Controls.Add(Me.lblTo_time)
        Me.gcRecreate_calendar.Controls.Add(Me.lblTo_date)
        Me.gcRecreate_calendar.Controls.Add(Me.cbxFrom_date)
        Me.gcRecreate_calendar.Controls.Add(Me.lblFrom_time)
        Me.gcRecreate_calendar.Controls.Add(Me.lblFrom_date)
        Me.gcRecreate_calendar.Controls.Add(Me.cbxTo_machine)
        Me.gcRecreate_calendar.Controls.Add(Me.cbxFrom_machine)
        Me.gcRecreate_calendar.Controls.Add(Me.lblTo_machine)
        Me.gcRecreate_calendar.Controls.Add(Me.lblFrom_machine)
        Me.gcRecreate_calendar.Controls.Add(Me.cbxTo_calendar)
        Me.gcRecreate_calendar.Controls.Add(Me.cbxFrom_calendar)
        Me.gcRecreate_calendar.Controls.Add(Me.lblTo_calendar)
        Me.gcRecreate_calendar.Controls.Add(Me.lblFrom_calendar)
        Me.gcRecreate_calendar.Location = New System.Drawing.Point(12, 41)
        Me.gcRecreate_calendar.Name = "gcRecreate_calendar"
        Me.gcRecreate_calendar.Size = New System.Drawing.Size(522, 198)
        Me.gcRecreate_calendar.TabIndex = 6
        Me.gcRecreate_calendar.Text = "Re-create calendar"
        '
        'dtpTo_time
        '
        Me.dtpTo_time.Location = New System.Drawing.Point(387, 129)
        Me.dtpTo_time.Name = "dtpTo_time"
        Me.dtpTo_time.Size = New System.Drawing.Size(130, 21)
        Me.dtpTo_time.TabIndex = 21
        '
        'dtpFrom_time
        '
        Me.dtpFrom_time.Location = New System.Drawing.Point(130, 129)
        Me.dtpFrom_time.Name = "dtpFrom_time"
        Me.dtpFrom_time.Size = New System.Drawing.Size(133, 21)
        Me.dtpFrom_time.TabIndex = 20
        '
        'cbxTo_date
        '
        Me.cbxTo_date.EditValue = New Date(2017, 8, 7, 16, 52, 20, 0)
        Me.cbxTo_date.Location = New System.Drawing.Point(387, 95)
        Me.cbxTo_date.Name = "cbxTo_date"
        Me.cbxTo_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTo_date.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.cbxTo_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTo_date.Size = New System.Drawing.Size(130, 20)
        Me.cbxTo_date.TabIndex = 19
        '
        'lblTo_time
        '
        Me.lblTo_time.Location = New System.Drawing.Point(269, 135)
        Me.lblTo_time.Name = "lblTo_time"
        Me.lblTo_time.Size = New System.Drawing.Size(35, 13)
        Me.lblTo_time.TabIndex = 18
        Me.lblTo_time.Text = "To time"
        '
        'lblTo_date
        '
        Me.lblTo_date.Location = New System.Drawing.Point(269, 105)
        Me.lblTo_date.Name = "lblTo_date"
        Me.lblTo_date.Size = New System.Drawing.Size(37, 13)
        Me.lblTo_date.TabIndex = 17
        Me.lblTo_date.Text = "To date"
        '
        'cbxFrom_date
        '
        Me.cbxFrom_date.EditValue = New Date(2017, 8, 7, 16, 52, 3, 0)
        Me.cbxFrom_date.Location = New System.Drawing.Point(130, 95)
        Me.cbxFrom_date.Name = "cbxFrom_date"
        Me.cbxFrom_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFrom_date.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.cbxFrom_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFrom_date.Size = New System.Drawing.Size(133, 20)
        Me.cbxFrom_date.TabIndex = 15
        '
        'lblFrom_time
        '
        Me.lblFrom_time.Location = New System.Drawing.Point(12, 135)
        Me.lblFrom_time.Name = "lblFrom_time"
        Me.lblFrom_time.Size = New System.Drawing.Size(47, 13)
        Me.lblFrom_time.TabIndex = 14
        Me.lblFrom_time.Text = "From time"
        '
        'lblFrom_date
        '
        Me.lblFrom_date.Location = New System.Drawing.Point(12, 105)
        Me.lblFrom_date.Name = "lblFrom_date"
        Me.lblFrom_date.Size = New System.Drawing.Size(49, 13)
        Me.lblFrom_date.TabIndex = 13
        Me.lblFrom_date.Text = "From date"
        '
        'cbxTo_machine
        '
        Me.cbxTo_machine.Location = New System.Drawing.Point(387, 37)
        Me.cbxTo_machine.Name = "cbxTo_machine"
        Me.cbxTo_machine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTo_machine.Size = New System.Drawing.Size(130, 20)
        Me.cbxTo_machine.TabIndex = 12
        '
        'cbxFrom_machine
        '
        Me.cbxFrom_machine.Location = New System.Drawing.Point(130, 37)
        Me.cbxFrom_machine.Name = "cbxFrom_machine"
        Me.cbxFrom_machine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFrom_machine.Size = New System.Drawing.Size(133, 20)
        Me.cbxFrom_machine.TabIndex = 11
        '
        'lblTo_machine
        '
        Me.lblTo_machine.Location = New System.Drawing.Point(269, 47)
        Me.lblTo_machine.Name = "lblTo_machine"
        Me.lblTo_machine.Size = New System.Drawing.Size(54, 13)
        Me.lblTo_machine.TabIndex = 10
        Me.lblTo_machine.Text = "To machine"
        '
        'lblFrom_machine
        '
        Me.lblFrom_machine.Location = New System.Drawing.Point(12, 47)
        Me.lblFrom_machine.Name = "lblFrom_machine"
        Me.lblFrom_machine.Size = New System.Drawing.Size(66, 13)
        Me.lblFrom_machine.TabIndex = 9
        Me.lblFrom_machine.Text = "From machine"
        '
        'cbxTo_calendar
        '
        Me.cbxTo_calendar.Location = New System.Drawing.Point(387, 67)
        Me.cbxTo_calendar.Name = "cbxTo_calendar"
        Me.cbxTo_calendar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTo_calendar.Size = New System.Drawing.Size(130, 20)
        Me.cbxTo_calendar.TabIndex = 8
        '
        'cbxFrom_calendar
        '
        Me.cbxFrom_calendar.Location = New System.Drawing.Point(130, 67)
        Me.cbxFrom_calendar.Name = "cbxFrom_calendar"
        Me.cbxFrom_calendar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFrom_calendar.Size = New System.Drawing.Size(133, 20)
        Me.cbxFrom_calendar.TabIndex = 7
        '
        'lblTo_calendar
        '
        Me.lblTo_calendar.Location = New System.Drawing.Point(269, 77)
        Me.lblTo_calendar.Name = "lblTo_calendar"
        Me.lblTo_calendar.Size = New System.Drawing.Size(56, 13)
        Me.lblTo_calendar.TabIndex = 6
        Me.lblTo_calendar.Text = "To calendar"
        '
        'lblFrom_calendar
        '
        Me.lblFrom_calendar.Location = New System.Drawing.Point(12, 77)
        Me.lblFrom_calendar.Name = "lblFrom_calendar"
        Me.lblFrom_calendar.Size = New System.Drawing.Size(68, 13)
        Me.lblFrom_calendar.TabIndex = 4
        Me.lblFrom_calendar.Text = "From calendar"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(419, 245)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(115, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(286, 245)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(115, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Cancel"
        '
        'frmRecreate_calendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 280)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gcRecreate_calendar)
        Me.Controls.Add(Me.picBackground)
        Me.IconOptions.Icon = CType(resources.GetObject("frmRecreate_calendar.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(562, 319)
        Me.MinimumSize = New System.Drawing.Size(548, 312)
        Me.Name = "frmRecreate_calendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRecreate_calendar"
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRecreate_calendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRecreate_calendar.ResumeLayout(False)
        Me.gcRecreate_calendar.PerformLayout()
        CType(Me.cbxTo_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTo_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFrom_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFrom_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTo_machine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFrom_machine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTo_calendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFrom_calendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picBackground As PictureBox
    Friend WithEvents gcRecreate_calendar As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cbxTo_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTo_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxFrom_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFrom_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxTo_machine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxFrom_machine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTo_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxTo_calendar As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxFrom_calendar As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTo_calendar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom_calendar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpTo_time As DateTimePicker
    Friend WithEvents dtpFrom_time As DateTimePicker
End Class
