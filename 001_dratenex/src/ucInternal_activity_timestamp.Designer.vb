<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activity_timestamp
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activity_timestamp))
        Me.deDate_edit = New DevExpress.XtraEditors.DateEdit()
        Me.teTime_edit = New DevExpress.XtraEditors.TimeEdit()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnDeviation = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
        CType(Me.deDate_edit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_edit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teTime_edit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'deDate_edit
        '
        Me.tblpMain.SetColumnSpan(Me.deDate_edit, 4)
        Me.deDate_edit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deDate_edit.EditValue = New Date(2016, 10, 1, 0, 0, 0, 0)
        Me.deDate_edit.Location = New System.Drawing.Point(3, 3)
        Me.deDate_edit.Name = "deDate_edit"
        Me.deDate_edit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDate_edit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.deDate_edit.Properties.Appearance.Options.UseFont = True
        Me.deDate_edit.Properties.Appearance.Options.UseTextOptions = True
        Me.deDate_edit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDate_edit.Properties.AutoHeight = False
        Me.deDate_edit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 100, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.deDate_edit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_edit.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deDate_edit.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.tblpMain.SetRowSpan(Me.deDate_edit, 2)
        Me.deDate_edit.Size = New System.Drawing.Size(510, 174)
        Me.deDate_edit.TabIndex = 0
        '
        'teTime_edit
        '
        Me.tblpMain.SetColumnSpan(Me.teTime_edit, 4)
        Me.teTime_edit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teTime_edit.EditValue = New Date(2016, 10, 10, 0, 0, 0, 0)
        Me.teTime_edit.Location = New System.Drawing.Point(3, 183)
        Me.teTime_edit.Name = "teTime_edit"
        Me.teTime_edit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.teTime_edit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.teTime_edit.Properties.Appearance.Options.UseFont = True
        Me.teTime_edit.Properties.Appearance.Options.UseTextOptions = True
        Me.teTime_edit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.teTime_edit.Properties.AutoHeight = False
        Me.teTime_edit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 100, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.tblpMain.SetRowSpan(Me.teTime_edit, 2)
        Me.teTime_edit.Size = New System.Drawing.Size(510, 174)
        Me.teTime_edit.TabIndex = 1
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 5
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpMain.Controls.Add(Me.btnExit, 4, 4)
        Me.tblpMain.Controls.Add(Me.btnUp, 4, 0)
        Me.tblpMain.Controls.Add(Me.btnDown, 4, 1)
        Me.tblpMain.Controls.Add(Me.btnClear, 4, 3)
        Me.tblpMain.Controls.Add(Me.btnDeviation, 0, 4)
        Me.tblpMain.Controls.Add(Me.deDate_edit, 0, 0)
        Me.tblpMain.Controls.Add(Me.teTime_edit, 0, 2)
        Me.tblpMain.Controls.Add(Me.btnEnter, 2, 4)
        Me.tblpMain.Controls.Add(Me.btnDisplay_details, 4, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 5
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMain.Size = New System.Drawing.Size(689, 452)
        Me.tblpMain.TabIndex = 2
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(519, 363)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(167, 86)
        Me.btnExit.TabIndex = 20
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(519, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(167, 84)
        Me.btnUp.TabIndex = 21
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(519, 93)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(167, 84)
        Me.btnDown.TabIndex = 22
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnEnter
        '
        Me.tblpMain.SetColumnSpan(Me.btnEnter, 2)
        Me.btnEnter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnEnter.Location = New System.Drawing.Point(261, 363)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(252, 86)
        Me.btnEnter.TabIndex = 23
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClear.Location = New System.Drawing.Point(519, 273)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(167, 84)
        Me.btnClear.TabIndex = 24
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnDeviation
        '
        Me.tblpMain.SetColumnSpan(Me.btnDeviation, 2)
        Me.btnDeviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDeviation.Location = New System.Drawing.Point(3, 363)
        Me.btnDeviation.Name = "btnDeviation"
        Me.btnDeviation.Size = New System.Drawing.Size(252, 86)
        Me.btnDeviation.TabIndex = 25
        Me.btnDeviation.Text = "Deviation"
        Me.btnDeviation.UseVisualStyleBackColor = True
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(519, 183)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(167, 84)
        Me.btnDisplay_details.TabIndex = 26
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = True
        '
        'ucInternal_activity_timestamp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.Name = "ucInternal_activity_timestamp"
        Me.Size = New System.Drawing.Size(689, 452)
        CType(Me.deDate_edit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_edit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teTime_edit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents deDate_edit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents teTime_edit As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnExit As Button
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents btnEnter As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents btnDeviation As Button
    Friend WithEvents btnDisplay_details As Button
End Class
