<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF176_calendar_exceptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF176_calendar_exceptions))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.gcSF176_calendar_exceptions = New DevExpress.XtraEditors.GroupControl()
        Me.txtShiftcode = New DevExpress.XtraEditors.TextEdit()
        Me.deDate_to = New DevExpress.XtraEditors.DateEdit()
        Me.lblTo_date = New DevExpress.XtraEditors.LabelControl()
        Me.deDate_from = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate_from = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelect_shiftcode = New DevExpress.XtraEditors.LabelControl()
        Me.btnSF176_close = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSF176_save = New DevExpress.XtraEditors.SimpleButton()
        Me.deTime_from = New DevExpress.XtraEditors.TimeEdit()
        Me.deTime_to = New DevExpress.XtraEditors.TimeEdit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSF176_calendar_exceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSF176_calendar_exceptions.SuspendLayout()
        CType(Me.txtShiftcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTime_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTime_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(-1, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(529, 35)
        Me.picTop.TabIndex = 75
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(524, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 76
        Me.picLogga.TabStop = False
        '
        'gcSF176_calendar_exceptions
        '
        Me.gcSF176_calendar_exceptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSF176_calendar_exceptions.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.gcSF176_calendar_exceptions.AppearanceCaption.Image = CType(resources.GetObject("gcSF176_calendar_exceptions.AppearanceCaption.Image"), System.Drawing.Image)
        Me.gcSF176_calendar_exceptions.AppearanceCaption.Options.UseFont = True
        Me.gcSF176_calendar_exceptions.AppearanceCaption.Options.UseImage = True
        Me.gcSF176_calendar_exceptions.CaptionImageLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.txtShiftcode)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.deDate_to)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.lblTo_date)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.deDate_from)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.lblDate_from)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.lblSelect_shiftcode)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.btnSF176_close)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.btnSF176_save)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.deTime_from)
        Me.gcSF176_calendar_exceptions.Controls.Add(Me.deTime_to)
        Me.gcSF176_calendar_exceptions.Location = New System.Drawing.Point(6, 42)
        Me.gcSF176_calendar_exceptions.Name = "gcSF176_calendar_exceptions"
        Me.gcSF176_calendar_exceptions.Size = New System.Drawing.Size(663, 331)
        Me.gcSF176_calendar_exceptions.TabIndex = 77
        Me.gcSF176_calendar_exceptions.Text = "Calendar exceptions"
        '
        'txtShiftcode
        '
        Me.txtShiftcode.Location = New System.Drawing.Point(255, 72)
        Me.txtShiftcode.Name = "txtShiftcode"
        Me.txtShiftcode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtShiftcode.Properties.Appearance.Options.UseFont = True
        Me.txtShiftcode.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtShiftcode.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtShiftcode.Properties.ReadOnly = True
        Me.txtShiftcode.Size = New System.Drawing.Size(398, 32)
        Me.txtShiftcode.TabIndex = 11
        '
        'deDate_to
        '
        Me.deDate_to.EditValue = Nothing
        Me.deDate_to.Location = New System.Drawing.Point(255, 197)
        Me.deDate_to.Name = "deDate_to"
        Me.deDate_to.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.deDate_to.Properties.Appearance.Options.UseFont = True
        Me.deDate_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_to.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_to.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deDate_to.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.deDate_to.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDate_to.Size = New System.Drawing.Size(188, 32)
        Me.deDate_to.TabIndex = 8
        '
        'lblTo_date
        '
        Me.lblTo_date.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblTo_date.Appearance.Options.UseFont = True
        Me.lblTo_date.Location = New System.Drawing.Point(27, 200)
        Me.lblTo_date.Name = "lblTo_date"
        Me.lblTo_date.Size = New System.Drawing.Size(80, 25)
        Me.lblTo_date.TabIndex = 7
        Me.lblTo_date.Text = "To date"
        '
        'deDate_from
        '
        Me.deDate_from.EditValue = Nothing
        Me.deDate_from.Location = New System.Drawing.Point(255, 147)
        Me.deDate_from.Name = "deDate_from"
        Me.deDate_from.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.deDate_from.Properties.Appearance.Options.UseFont = True
        Me.deDate_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_from.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_from.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deDate_from.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.deDate_from.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.deDate_from.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDate_from.Size = New System.Drawing.Size(188, 32)
        Me.deDate_from.TabIndex = 6
        '
        'lblDate_from
        '
        Me.lblDate_from.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDate_from.Appearance.Options.UseFont = True
        Me.lblDate_from.Location = New System.Drawing.Point(27, 150)
        Me.lblDate_from.Name = "lblDate_from"
        Me.lblDate_from.Size = New System.Drawing.Size(106, 25)
        Me.lblDate_from.TabIndex = 5
        Me.lblDate_from.Text = "From date"
        '
        'lblSelect_shiftcode
        '
        Me.lblSelect_shiftcode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblSelect_shiftcode.Appearance.Options.UseFont = True
        Me.lblSelect_shiftcode.Location = New System.Drawing.Point(27, 75)
        Me.lblSelect_shiftcode.Name = "lblSelect_shiftcode"
        Me.lblSelect_shiftcode.Size = New System.Drawing.Size(169, 25)
        Me.lblSelect_shiftcode.TabIndex = 4
        Me.lblSelect_shiftcode.Text = "Select shiftcode"
        '
        'btnSF176_close
        '
        Me.btnSF176_close.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnSF176_close.Appearance.Options.UseFont = True
        Me.btnSF176_close.Location = New System.Drawing.Point(321, 275)
        Me.btnSF176_close.Name = "btnSF176_close"
        Me.btnSF176_close.Size = New System.Drawing.Size(122, 40)
        Me.btnSF176_close.TabIndex = 1
        Me.btnSF176_close.Text = "Close"
        '
        'btnSF176_save
        '
        Me.btnSF176_save.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnSF176_save.Appearance.Options.UseFont = True
        Me.btnSF176_save.Location = New System.Drawing.Point(531, 275)
        Me.btnSF176_save.Name = "btnSF176_save"
        Me.btnSF176_save.Size = New System.Drawing.Size(122, 40)
        Me.btnSF176_save.TabIndex = 0
        Me.btnSF176_save.Text = "Save"
        '
        'deTime_from
        '
        Me.deTime_from.EditValue = Nothing
        Me.deTime_from.Location = New System.Drawing.Point(465, 147)
        Me.deTime_from.Name = "deTime_from"
        Me.deTime_from.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.deTime_from.Properties.Appearance.Options.UseFont = True
        Me.deTime_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTime_from.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.deTime_from.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_from.Properties.EditFormat.FormatString = "HH:mm"
        Me.deTime_from.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_from.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.deTime_from.Properties.Mask.EditMask = "HH:mm"
        Me.deTime_from.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.deTime_from.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.deTime_from.Size = New System.Drawing.Size(188, 32)
        Me.deTime_from.TabIndex = 9
        '
        'deTime_to
        '
        Me.deTime_to.EditValue = Nothing
        Me.deTime_to.Location = New System.Drawing.Point(465, 197)
        Me.deTime_to.Name = "deTime_to"
        Me.deTime_to.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.deTime_to.Properties.Appearance.Options.UseFont = True
        Me.deTime_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTime_to.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.deTime_to.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_to.Properties.EditFormat.FormatString = "HH:mm"
        Me.deTime_to.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_to.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.deTime_to.Properties.Mask.EditMask = "HH:mm"
        Me.deTime_to.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deTime_to.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.deTime_to.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.deTime_to.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.deTime_to.Size = New System.Drawing.Size(188, 32)
        Me.deTime_to.TabIndex = 10
        '
        'frmSF176_calendar_exceptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 384)
        Me.Controls.Add(Me.gcSF176_calendar_exceptions)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(711, 474)
        Me.Name = "frmSF176_calendar_exceptions"
        Me.Text = "frmSF176_calendar_exceptions"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSF176_calendar_exceptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSF176_calendar_exceptions.ResumeLayout(False)
        Me.gcSF176_calendar_exceptions.PerformLayout()
        CType(Me.txtShiftcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTime_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTime_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents gcSF176_calendar_exceptions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSelect_shiftcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSF176_close As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSF176_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDate_from As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDate_from As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDate_to As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTo_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deTime_from As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents deTime_to As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtShiftcode As DevExpress.XtraEditors.TextEdit
End Class
