<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTimeIntervallPicker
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.deFrom = New DevExpress.XtraEditors.DateEdit()
        Me.deTo = New DevExpress.XtraEditors.DateEdit()
        Me.lblFrom_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.tblpMain.SuspendLayout()
        CType(Me.deFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 2
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Controls.Add(Me.deFrom, 1, 0)
        Me.tblpMain.Controls.Add(Me.deTo, 1, 1)
        Me.tblpMain.Controls.Add(Me.lblFrom_time, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblTo, 0, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(568, 115)
        Me.tblpMain.TabIndex = 0
        '
        'deFrom
        '
        Me.deFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deFrom.EditValue = Nothing
        Me.deFrom.Location = New System.Drawing.Point(153, 3)
        Me.deFrom.Name = "deFrom"
        Me.deFrom.Properties.BeepOnError = False
        Me.deFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFrom.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFrom.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        Me.deFrom.Properties.DisplayFormat.FormatString = "G"
        Me.deFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFrom.Properties.EditFormat.FormatString = "G"
        Me.deFrom.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFrom.Properties.MaskSettings.Set("mask", "G")
        Me.deFrom.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFrom.Size = New System.Drawing.Size(412, 20)
        Me.deFrom.TabIndex = 1
        '
        'deTo
        '
        Me.deTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deTo.EditValue = Nothing
        Me.deTo.Location = New System.Drawing.Point(153, 53)
        Me.deTo.Name = "deTo"
        Me.deTo.Properties.BeepOnError = False
        Me.deTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTo.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.deTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTo.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        Me.deTo.Properties.DisplayFormat.FormatString = "G"
        Me.deTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTo.Properties.EditFormat.FormatString = "G"
        Me.deTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTo.Properties.MaskSettings.Set("mask", "G")
        Me.deTo.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deTo.Size = New System.Drawing.Size(412, 20)
        Me.deTo.TabIndex = 0
        '
        'lblFrom_time
        '
        Me.lblFrom_time.Appearance.Options.UseTextOptions = True
        Me.lblFrom_time.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFrom_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrom_time.Location = New System.Drawing.Point(3, 3)
        Me.lblFrom_time.Name = "lblFrom_time"
        Me.lblFrom_time.Size = New System.Drawing.Size(144, 44)
        Me.lblFrom_time.TabIndex = 2
        Me.lblFrom_time.Text = "From:"
        '
        'lblTo
        '
        Me.lblTo.Appearance.Options.UseTextOptions = True
        Me.lblTo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo.Location = New System.Drawing.Point(3, 53)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(144, 44)
        Me.lblTo.TabIndex = 3
        Me.lblTo.Text = "To:"
        '
        'ucTimeIntervallPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucTimeIntervallPicker"
        Me.Size = New System.Drawing.Size(568, 115)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.deFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents deTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFrom_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
End Class
