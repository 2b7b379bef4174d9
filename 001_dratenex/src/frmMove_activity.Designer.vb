<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMove_activity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMove_activity))
        Me.btnMove = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInfo_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInfo_2 = New DevExpress.XtraEditors.LabelControl()
        Me.teTimeEdit = New DevExpress.XtraEditors.TimeEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.deDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tblpEdit = New System.Windows.Forms.TableLayoutPanel()
        Me.tblpActivity_info = New System.Windows.Forms.TableLayoutPanel()
        Me.tblpPick_type = New System.Windows.Forms.TableLayoutPanel()
        Me.lblInfo_3 = New DevExpress.XtraEditors.LabelControl()
        Me.ceActivity_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.bgwGet_activity_data = New System.ComponentModel.BackgroundWorker()
        CType(Me.teTimeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.tblpEdit.SuspendLayout()
        Me.tblpActivity_info.SuspendLayout()
        Me.tblpPick_type.SuspendLayout()
        CType(Me.ceActivity_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMove
        '
        Me.btnMove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMove.Enabled = False
        Me.btnMove.Location = New System.Drawing.Point(261, 183)
        Me.btnMove.Name = "btnMove"
        Me.btnMove.Size = New System.Drawing.Size(100, 35)
        Me.btnMove.TabIndex = 0
        Me.btnMove.Text = "Move"
        '
        'lblInfo_1
        '
        Me.lblInfo_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo_1.Location = New System.Drawing.Point(3, 3)
        Me.lblInfo_1.Name = "lblInfo_1"
        Me.lblInfo_1.Size = New System.Drawing.Size(352, 21)
        Me.lblInfo_1.TabIndex = 0
        Me.lblInfo_1.Text = "Ange tid och typ för [Aktivitet 1]:"
        '
        'lblInfo_2
        '
        Me.lblInfo_2.Appearance.Options.UseTextOptions = True
        Me.lblInfo_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblInfo_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo_2.Location = New System.Drawing.Point(3, 30)
        Me.lblInfo_2.Name = "lblInfo_2"
        Me.lblInfo_2.Size = New System.Drawing.Size(352, 21)
        Me.lblInfo_2.TabIndex = 1
        Me.lblInfo_2.Text = "Ange tid för aktivitet"
        '
        'teTimeEdit
        '
        Me.teTimeEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teTimeEdit.EditValue = New Date(2018, 10, 19, 0, 0, 0, 0)
        Me.teTimeEdit.Enabled = False
        Me.teTimeEdit.Location = New System.Drawing.Point(3, 30)
        Me.teTimeEdit.Name = "teTimeEdit"
        Me.teTimeEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teTimeEdit.Size = New System.Drawing.Size(352, 20)
        Me.teTimeEdit.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 183)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(98, 35)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'deDateEdit
        '
        Me.deDateEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deDateEdit.EditValue = Nothing
        Me.deDateEdit.Enabled = False
        Me.deDateEdit.Location = New System.Drawing.Point(3, 3)
        Me.deDateEdit.Name = "deDateEdit"
        Me.deDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDateEdit.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deDateEdit.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDateEdit.Size = New System.Drawing.Size(352, 20)
        Me.deDateEdit.TabIndex = 0
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 4
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblpMain.Controls.Add(Me.btnMove, 3, 3)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 3)
        Me.tblpMain.Controls.Add(Me.tblpEdit, 0, 1)
        Me.tblpMain.Controls.Add(Me.tblpActivity_info, 0, 0)
        Me.tblpMain.Controls.Add(Me.tblpPick_type, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 4
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMain.Size = New System.Drawing.Size(364, 221)
        Me.tblpMain.TabIndex = 1
        '
        'tblpEdit
        '
        Me.tblpEdit.ColumnCount = 1
        Me.tblpMain.SetColumnSpan(Me.tblpEdit, 4)
        Me.tblpEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpEdit.Controls.Add(Me.deDateEdit, 0, 0)
        Me.tblpEdit.Controls.Add(Me.teTimeEdit, 0, 1)
        Me.tblpEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpEdit.Location = New System.Drawing.Point(3, 63)
        Me.tblpEdit.Name = "tblpEdit"
        Me.tblpEdit.RowCount = 2
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpEdit.Size = New System.Drawing.Size(358, 54)
        Me.tblpEdit.TabIndex = 3
        '
        'tblpActivity_info
        '
        Me.tblpActivity_info.ColumnCount = 1
        Me.tblpMain.SetColumnSpan(Me.tblpActivity_info, 4)
        Me.tblpActivity_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpActivity_info.Controls.Add(Me.lblInfo_1, 0, 0)
        Me.tblpActivity_info.Controls.Add(Me.lblInfo_2, 0, 1)
        Me.tblpActivity_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpActivity_info.Location = New System.Drawing.Point(3, 3)
        Me.tblpActivity_info.Name = "tblpActivity_info"
        Me.tblpActivity_info.RowCount = 2
        Me.tblpActivity_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpActivity_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpActivity_info.Size = New System.Drawing.Size(358, 54)
        Me.tblpActivity_info.TabIndex = 4
        '
        'tblpPick_type
        '
        Me.tblpPick_type.ColumnCount = 1
        Me.tblpMain.SetColumnSpan(Me.tblpPick_type, 4)
        Me.tblpPick_type.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpPick_type.Controls.Add(Me.lblInfo_3, 0, 0)
        Me.tblpPick_type.Controls.Add(Me.ceActivity_type, 0, 1)
        Me.tblpPick_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpPick_type.Location = New System.Drawing.Point(3, 123)
        Me.tblpPick_type.Name = "tblpPick_type"
        Me.tblpPick_type.RowCount = 2
        Me.tblpPick_type.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpPick_type.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpPick_type.Size = New System.Drawing.Size(358, 54)
        Me.tblpPick_type.TabIndex = 5
        '
        'lblInfo_3
        '
        Me.lblInfo_3.Appearance.Options.UseTextOptions = True
        Me.lblInfo_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblInfo_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo_3.Location = New System.Drawing.Point(3, 3)
        Me.lblInfo_3.Name = "lblInfo_3"
        Me.lblInfo_3.Size = New System.Drawing.Size(352, 21)
        Me.lblInfo_3.TabIndex = 0
        Me.lblInfo_3.Text = "Ange typ för aktivitet"
        '
        'ceActivity_type
        '
        Me.ceActivity_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceActivity_type.Enabled = False
        Me.ceActivity_type.Location = New System.Drawing.Point(3, 30)
        Me.ceActivity_type.Name = "ceActivity_type"
        Me.ceActivity_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceActivity_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ceActivity_type.Size = New System.Drawing.Size(352, 20)
        Me.ceActivity_type.TabIndex = 1
        '
        'bgwGet_activity_data
        '
        '
        'frmMove_activity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 221)
        Me.Controls.Add(Me.tblpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(380, 260)
        Me.MinimumSize = New System.Drawing.Size(380, 260)
        Me.Name = "frmMove_activity"
        Me.Text = "Flytta aktivitet"
        CType(Me.teTimeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.tblpEdit.ResumeLayout(False)
        Me.tblpActivity_info.ResumeLayout(False)
        Me.tblpActivity_info.PerformLayout()
        Me.tblpPick_type.ResumeLayout(False)
        Me.tblpPick_type.PerformLayout()
        CType(Me.ceActivity_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnMove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInfo_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfo_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teTimeEdit As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents tblpEdit As TableLayoutPanel
    Friend WithEvents tblpActivity_info As TableLayoutPanel
    Friend WithEvents bgwGet_activity_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpPick_type As TableLayoutPanel
    Friend WithEvents lblInfo_3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceActivity_type As DevExpress.XtraEditors.ComboBoxEdit
End Class
