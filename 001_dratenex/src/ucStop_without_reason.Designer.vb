<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStop_without_reason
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
        Me.cbxDepartment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDepartment = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.lblTom = New DevExpress.XtraEditors.LabelControl()
        Me.dtpTime_from = New DevExpress.XtraEditors.TimeEdit()
        Me.dtpDate_from = New DevExpress.XtraEditors.DateEdit()
        Me.dtpTime_tom = New DevExpress.XtraEditors.TimeEdit()
        Me.dtpDate_tom = New DevExpress.XtraEditors.DateEdit()
        Me.btnShow_list = New DevExpress.XtraEditors.SimpleButton()
        Me.groupStop_without = New DevExpress.XtraEditors.GroupControl()
        Me.groupStop_without_grid = New DevExpress.XtraEditors.GroupControl()
        Me.gcStops = New DevExpress.XtraGrid.GridControl()
        Me.gvStops = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnShow_stop = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cbxDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTime_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTime_tom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate_tom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate_tom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupStop_without, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStop_without.SuspendLayout()
        CType(Me.groupStop_without_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStop_without_grid.SuspendLayout()
        CType(Me.gcStops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStops, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbxDepartment
        '
        Me.cbxDepartment.Location = New System.Drawing.Point(105, 41)
        Me.cbxDepartment.Name = "cbxDepartment"
        Me.cbxDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDepartment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbxDepartment.Size = New System.Drawing.Size(210, 20)
        Me.cbxDepartment.TabIndex = 0
        '
        'lblDepartment
        '
        Me.lblDepartment.Location = New System.Drawing.Point(33, 44)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(56, 13)
        Me.lblDepartment.TabIndex = 1
        Me.lblDepartment.Text = "department"
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(33, 70)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(24, 13)
        Me.lblFrom.TabIndex = 2
        Me.lblFrom.Text = "From"
        '
        'lblTom
        '
        Me.lblTom.Location = New System.Drawing.Point(33, 96)
        Me.lblTom.Name = "lblTom"
        Me.lblTom.Size = New System.Drawing.Size(20, 13)
        Me.lblTom.TabIndex = 3
        Me.lblTom.Text = "Tom"
        '
        'dtpTime_from
        '
        Me.dtpTime_from.EditValue = New Date(2016, 11, 2, 0, 0, 0, 0)
        Me.dtpTime_from.Location = New System.Drawing.Point(215, 67)
        Me.dtpTime_from.Name = "dtpTime_from"
        Me.dtpTime_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTime_from.Size = New System.Drawing.Size(100, 20)
        Me.dtpTime_from.TabIndex = 11
        '
        'dtpDate_from
        '
        Me.dtpDate_from.EditValue = Nothing
        Me.dtpDate_from.Location = New System.Drawing.Point(105, 67)
        Me.dtpDate_from.Name = "dtpDate_from"
        Me.dtpDate_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate_from.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate_from.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtpDate_from.Size = New System.Drawing.Size(104, 20)
        Me.dtpDate_from.TabIndex = 10
        '
        'dtpTime_tom
        '
        Me.dtpTime_tom.EditValue = New Date(2016, 11, 2, 0, 0, 0, 0)
        Me.dtpTime_tom.Location = New System.Drawing.Point(215, 93)
        Me.dtpTime_tom.Name = "dtpTime_tom"
        Me.dtpTime_tom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTime_tom.Size = New System.Drawing.Size(100, 20)
        Me.dtpTime_tom.TabIndex = 13
        '
        'dtpDate_tom
        '
        Me.dtpDate_tom.EditValue = Nothing
        Me.dtpDate_tom.Location = New System.Drawing.Point(105, 93)
        Me.dtpDate_tom.Name = "dtpDate_tom"
        Me.dtpDate_tom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate_tom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate_tom.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtpDate_tom.Size = New System.Drawing.Size(104, 20)
        Me.dtpDate_tom.TabIndex = 12
        '
        'btnShow_list
        '
        Me.btnShow_list.Location = New System.Drawing.Point(321, 91)
        Me.btnShow_list.Name = "btnShow_list"
        Me.btnShow_list.Size = New System.Drawing.Size(75, 23)
        Me.btnShow_list.TabIndex = 14
        Me.btnShow_list.Text = "show"
        '
        'groupStop_without
        '
        Me.groupStop_without.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.groupStop_without.Controls.Add(Me.btnShow_list)
        Me.groupStop_without.Controls.Add(Me.dtpTime_tom)
        Me.groupStop_without.Controls.Add(Me.dtpDate_tom)
        Me.groupStop_without.Controls.Add(Me.dtpTime_from)
        Me.groupStop_without.Controls.Add(Me.dtpDate_from)
        Me.groupStop_without.Controls.Add(Me.lblTom)
        Me.groupStop_without.Controls.Add(Me.lblFrom)
        Me.groupStop_without.Controls.Add(Me.lblDepartment)
        Me.groupStop_without.Controls.Add(Me.cbxDepartment)
        Me.groupStop_without.Location = New System.Drawing.Point(3, 3)
        Me.groupStop_without.Name = "groupStop_without"
        Me.groupStop_without.Size = New System.Drawing.Size(552, 136)
        Me.groupStop_without.TabIndex = 15
        Me.groupStop_without.Text = "groupStop_without"
        '
        'groupStop_without_grid
        '
        Me.groupStop_without_grid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.groupStop_without_grid.Controls.Add(Me.gcStops)
        Me.groupStop_without_grid.Controls.Add(Me.btnShow_stop)
        Me.groupStop_without_grid.Location = New System.Drawing.Point(3, 145)
        Me.groupStop_without_grid.Name = "groupStop_without_grid"
        Me.groupStop_without_grid.Size = New System.Drawing.Size(552, 391)
        Me.groupStop_without_grid.TabIndex = 16
        Me.groupStop_without_grid.Text = "groupStop_without_grid"
        '
        'gcStops
        '
        Me.gcStops.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcStops.Location = New System.Drawing.Point(5, 23)
        Me.gcStops.MainView = Me.gvStops
        Me.gcStops.Name = "gcStops"
        Me.gcStops.Size = New System.Drawing.Size(542, 334)
        Me.gcStops.TabIndex = 15
        Me.gcStops.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStops})
        '
        'gvStops
        '
        Me.gvStops.GridControl = Me.gcStops
        Me.gvStops.Name = "gvStops"
        Me.gvStops.OptionsBehavior.Editable = False
        Me.gvStops.OptionsLayout.StoreAllOptions = True
        Me.gvStops.OptionsLayout.StoreAppearance = True
        Me.gvStops.OptionsLayout.StoreFormatRules = True
        Me.gvStops.OptionsView.ColumnAutoWidth = False
        Me.gvStops.OptionsView.ShowGroupPanel = False
        '
        'btnShow_stop
        '
        Me.btnShow_stop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_stop.Location = New System.Drawing.Point(392, 363)
        Me.btnShow_stop.Name = "btnShow_stop"
        Me.btnShow_stop.Size = New System.Drawing.Size(155, 23)
        Me.btnShow_stop.TabIndex = 16
        Me.btnShow_stop.Text = "visa stop"
        '
        'ucStop_without_reason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.groupStop_without_grid)
        Me.Controls.Add(Me.groupStop_without)
        Me.Name = "ucStop_without_reason"
        Me.Size = New System.Drawing.Size(558, 539)
        CType(Me.cbxDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTime_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTime_tom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate_tom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate_tom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupStop_without, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStop_without.ResumeLayout(False)
        Me.groupStop_without.PerformLayout()
        CType(Me.groupStop_without_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStop_without_grid.ResumeLayout(False)
        CType(Me.gcStops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStops, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbxDepartment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDepartment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpTime_from As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dtpDate_from As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpTime_tom As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dtpDate_tom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnShow_list As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupStop_without As DevExpress.XtraEditors.GroupControl
    Friend WithEvents groupStop_without_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcStops As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStops As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnShow_stop As DevExpress.XtraEditors.SimpleButton
End Class
