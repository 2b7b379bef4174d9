<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCreate_internal_activity_at_specific_time
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreate_internal_activity_at_specific_time))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSkip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpEdit = New System.Windows.Forms.TableLayoutPanel()
        Me.deDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.teTimeEdit = New DevExpress.XtraEditors.TimeEdit()
        Me.tblpActivity_info = New System.Windows.Forms.TableLayoutPanel()
        Me.lblInfo_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInfo_2 = New DevExpress.XtraEditors.LabelControl()
        Me.bgwGet_activity_data = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        Me.tblpEdit.SuspendLayout()
        CType(Me.deDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teTimeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpActivity_info.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 4
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblpMain.Controls.Add(Me.btnCreate, 3, 2)
        Me.tblpMain.Controls.Add(Me.btnSkip, 2, 2)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 2)
        Me.tblpMain.Controls.Add(Me.tblpEdit, 0, 1)
        Me.tblpMain.Controls.Add(Me.tblpActivity_info, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(404, 151)
        Me.tblpMain.TabIndex = 0
        '
        'btnCreate
        '
        Me.btnCreate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCreate.Enabled = False
        Me.btnCreate.Location = New System.Drawing.Point(288, 123)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(113, 25)
        Me.btnCreate.TabIndex = 0
        Me.btnCreate.Text = "Create"
        '
        'btnSkip
        '
        Me.btnSkip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSkip.Enabled = False
        Me.btnSkip.Location = New System.Drawing.Point(170, 123)
        Me.btnSkip.Name = "btnSkip"
        Me.btnSkip.Size = New System.Drawing.Size(112, 25)
        Me.btnSkip.TabIndex = 1
        Me.btnSkip.Text = "Skip"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 123)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(111, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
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
        Me.tblpEdit.Size = New System.Drawing.Size(398, 54)
        Me.tblpEdit.TabIndex = 3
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
        Me.deDateEdit.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.deDateEdit.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDateEdit.Size = New System.Drawing.Size(392, 20)
        Me.deDateEdit.TabIndex = 0
        '
        'teTimeEdit
        '
        Me.teTimeEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teTimeEdit.EditValue = New Date(2018, 10, 19, 0, 0, 0, 0)
        Me.teTimeEdit.Enabled = False
        Me.teTimeEdit.Location = New System.Drawing.Point(3, 30)
        Me.teTimeEdit.Name = "teTimeEdit"
        Me.teTimeEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teTimeEdit.Size = New System.Drawing.Size(392, 20)
        Me.teTimeEdit.TabIndex = 1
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
        Me.tblpActivity_info.Size = New System.Drawing.Size(398, 54)
        Me.tblpActivity_info.TabIndex = 4
        '
        'lblInfo_1
        '
        Me.lblInfo_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo_1.Location = New System.Drawing.Point(3, 3)
        Me.lblInfo_1.Name = "lblInfo_1"
        Me.lblInfo_1.Size = New System.Drawing.Size(392, 21)
        Me.lblInfo_1.TabIndex = 0
        Me.lblInfo_1.Text = "När [aktivitet 1] avslutas ska [aktivitet 2] skapas."
        '
        'lblInfo_2
        '
        Me.lblInfo_2.Appearance.Options.UseTextOptions = True
        Me.lblInfo_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblInfo_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo_2.Location = New System.Drawing.Point(3, 30)
        Me.lblInfo_2.Name = "lblInfo_2"
        Me.lblInfo_2.Size = New System.Drawing.Size(392, 21)
        Me.lblInfo_2.TabIndex = 1
        Me.lblInfo_2.Text = "Ange tid för aktivitet"
        '
        'bgwGet_activity_data
        '
        '
        'frmCreate_internal_activity_at_specific_time
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 151)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCreate_internal_activity_at_specific_time.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(420, 190)
        Me.MinimumSize = New System.Drawing.Size(406, 183)
        Me.Name = "frmCreate_internal_activity_at_specific_time"
        Me.Text = "Create Activity"
        Me.tblpMain.ResumeLayout(False)
        Me.tblpEdit.ResumeLayout(False)
        CType(Me.deDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teTimeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpActivity_info.ResumeLayout(False)
        Me.tblpActivity_info.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSkip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpEdit As TableLayoutPanel
    Friend WithEvents deDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents teTimeEdit As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents bgwGet_activity_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpActivity_info As TableLayoutPanel
    Friend WithEvents lblInfo_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfo_2 As DevExpress.XtraEditors.LabelControl
End Class
