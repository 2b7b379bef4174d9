<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStop_reason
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
        Me.groupStop_reason = New DevExpress.XtraEditors.GroupControl()
        Me.cbxStop_reason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxStop_reason_machine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtpStopreason_search_to_time = New DevExpress.XtraEditors.TimeEdit()
        Me.dtpStopreason_search_from_time = New DevExpress.XtraEditors.TimeEdit()
        Me.dtpStopreason_search_to_date = New DevExpress.XtraEditors.DateEdit()
        Me.dtpStopreason_search_from_date = New DevExpress.XtraEditors.DateEdit()
        Me.lblStop_reason_tom = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_reason_from = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_reason_reason = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_reason_machine = New DevExpress.XtraEditors.LabelControl()
        Me.btnStop_reason_show = New DevExpress.XtraEditors.SimpleButton()
        Me.gcStop_reason = New DevExpress.XtraGrid.GridControl()
        Me.gvStop_reason = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.groupStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStop_reason.SuspendLayout()
        CType(Me.cbxStop_reason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxStop_reason_machine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStopreason_search_to_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStopreason_search_from_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStopreason_search_to_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStopreason_search_to_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStopreason_search_from_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStopreason_search_from_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupStop_reason
        '
        Me.groupStop_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupStop_reason.Controls.Add(Me.cbxStop_reason)
        Me.groupStop_reason.Controls.Add(Me.cbxStop_reason_machine)
        Me.groupStop_reason.Controls.Add(Me.dtpStopreason_search_to_time)
        Me.groupStop_reason.Controls.Add(Me.dtpStopreason_search_from_time)
        Me.groupStop_reason.Controls.Add(Me.dtpStopreason_search_to_date)
        Me.groupStop_reason.Controls.Add(Me.dtpStopreason_search_from_date)
        Me.groupStop_reason.Controls.Add(Me.lblStop_reason_tom)
        Me.groupStop_reason.Controls.Add(Me.lblStop_reason_from)
        Me.groupStop_reason.Controls.Add(Me.lblStop_reason_reason)
        Me.groupStop_reason.Controls.Add(Me.lblStop_reason_machine)
        Me.groupStop_reason.Controls.Add(Me.btnStop_reason_show)
        Me.groupStop_reason.Location = New System.Drawing.Point(3, 3)
        Me.groupStop_reason.Name = "groupStop_reason"
        Me.groupStop_reason.Size = New System.Drawing.Size(984, 89)
        Me.groupStop_reason.TabIndex = 5
        Me.groupStop_reason.Text = "groupStop_reason_side"
        '
        'cbxStop_reason
        '
        Me.cbxStop_reason.Location = New System.Drawing.Point(394, 26)
        Me.cbxStop_reason.Name = "cbxStop_reason"
        Me.cbxStop_reason.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxStop_reason.Properties.Appearance.Options.UseBackColor = True
        Me.cbxStop_reason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxStop_reason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxStop_reason.Size = New System.Drawing.Size(210, 20)
        Me.cbxStop_reason.TabIndex = 3
        '
        'cbxStop_reason_machine
        '
        Me.cbxStop_reason_machine.Location = New System.Drawing.Point(93, 23)
        Me.cbxStop_reason_machine.Name = "cbxStop_reason_machine"
        Me.cbxStop_reason_machine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxStop_reason_machine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxStop_reason_machine.Size = New System.Drawing.Size(210, 20)
        Me.cbxStop_reason_machine.TabIndex = 0
        '
        'dtpStopreason_search_to_time
        '
        Me.dtpStopreason_search_to_time.EditValue = New Date(2016, 11, 2, 0, 0, 0, 0)
        Me.dtpStopreason_search_to_time.Location = New System.Drawing.Point(504, 53)
        Me.dtpStopreason_search_to_time.Name = "dtpStopreason_search_to_time"
        Me.dtpStopreason_search_to_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStopreason_search_to_time.Size = New System.Drawing.Size(100, 20)
        Me.dtpStopreason_search_to_time.TabIndex = 5
        '
        'dtpStopreason_search_from_time
        '
        Me.dtpStopreason_search_from_time.EditValue = New Date(2016, 11, 2, 0, 0, 0, 0)
        Me.dtpStopreason_search_from_time.Location = New System.Drawing.Point(203, 53)
        Me.dtpStopreason_search_from_time.Name = "dtpStopreason_search_from_time"
        Me.dtpStopreason_search_from_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStopreason_search_from_time.Size = New System.Drawing.Size(100, 20)
        Me.dtpStopreason_search_from_time.TabIndex = 2
        '
        'dtpStopreason_search_to_date
        '
        Me.dtpStopreason_search_to_date.EditValue = Nothing
        Me.dtpStopreason_search_to_date.Location = New System.Drawing.Point(394, 54)
        Me.dtpStopreason_search_to_date.Name = "dtpStopreason_search_to_date"
        Me.dtpStopreason_search_to_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStopreason_search_to_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStopreason_search_to_date.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dtpStopreason_search_to_date.Size = New System.Drawing.Size(104, 20)
        Me.dtpStopreason_search_to_date.TabIndex = 4
        '
        'dtpStopreason_search_from_date
        '
        Me.dtpStopreason_search_from_date.EditValue = Nothing
        Me.dtpStopreason_search_from_date.Location = New System.Drawing.Point(93, 53)
        Me.dtpStopreason_search_from_date.Name = "dtpStopreason_search_from_date"
        Me.dtpStopreason_search_from_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStopreason_search_from_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStopreason_search_from_date.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dtpStopreason_search_from_date.Size = New System.Drawing.Size(104, 20)
        Me.dtpStopreason_search_from_date.TabIndex = 1
        '
        'lblStop_reason_tom
        '
        Me.lblStop_reason_tom.Location = New System.Drawing.Point(368, 56)
        Me.lblStop_reason_tom.Name = "lblStop_reason_tom"
        Me.lblStop_reason_tom.Size = New System.Drawing.Size(20, 13)
        Me.lblStop_reason_tom.TabIndex = 6
        Me.lblStop_reason_tom.Text = "Tom"
        '
        'lblStop_reason_from
        '
        Me.lblStop_reason_from.Location = New System.Drawing.Point(63, 56)
        Me.lblStop_reason_from.Name = "lblStop_reason_from"
        Me.lblStop_reason_from.Size = New System.Drawing.Size(24, 13)
        Me.lblStop_reason_from.TabIndex = 5
        Me.lblStop_reason_from.Text = "From"
        '
        'lblStop_reason_reason
        '
        Me.lblStop_reason_reason.Location = New System.Drawing.Point(331, 29)
        Me.lblStop_reason_reason.Name = "lblStop_reason_reason"
        Me.lblStop_reason_reason.Size = New System.Drawing.Size(57, 13)
        Me.lblStop_reason_reason.TabIndex = 3
        Me.lblStop_reason_reason.Text = "stop reason"
        '
        'lblStop_reason_machine
        '
        Me.lblStop_reason_machine.Location = New System.Drawing.Point(48, 26)
        Me.lblStop_reason_machine.Name = "lblStop_reason_machine"
        Me.lblStop_reason_machine.Size = New System.Drawing.Size(39, 13)
        Me.lblStop_reason_machine.TabIndex = 1
        Me.lblStop_reason_machine.Text = "machine"
        '
        'btnStop_reason_show
        '
        Me.btnStop_reason_show.Location = New System.Drawing.Point(610, 52)
        Me.btnStop_reason_show.Name = "btnStop_reason_show"
        Me.btnStop_reason_show.Size = New System.Drawing.Size(75, 23)
        Me.btnStop_reason_show.TabIndex = 6
        Me.btnStop_reason_show.Text = "show"
        '
        'gcStop_reason
        '
        Me.gcStop_reason.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStop_reason.Location = New System.Drawing.Point(3, 96)
        Me.gcStop_reason.MainView = Me.gvStop_reason
        Me.gcStop_reason.Name = "gcStop_reason"
        Me.gcStop_reason.Size = New System.Drawing.Size(984, 442)
        Me.gcStop_reason.TabIndex = 7
        Me.gcStop_reason.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStop_reason})
        '
        'gvStop_reason
        '
        Me.gvStop_reason.GridControl = Me.gcStop_reason
        Me.gvStop_reason.Name = "gvStop_reason"
        Me.gvStop_reason.OptionsBehavior.Editable = False
        Me.gvStop_reason.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvStop_reason.OptionsLayout.Columns.StoreAppearance = True
        Me.gvStop_reason.OptionsLayout.StoreAllOptions = True
        Me.gvStop_reason.OptionsLayout.StoreAppearance = True
        Me.gvStop_reason.OptionsLayout.StoreFormatRules = True
        Me.gvStop_reason.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvStop_reason.OptionsSelection.MultiSelect = True
        Me.gvStop_reason.OptionsView.ColumnAutoWidth = False
        Me.gvStop_reason.OptionsView.ShowGroupPanel = False
        '
        'ucStop_reason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.groupStop_reason)
        Me.Controls.Add(Me.gcStop_reason)
        Me.Name = "ucStop_reason"
        Me.Size = New System.Drawing.Size(990, 559)
        CType(Me.groupStop_reason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStop_reason.ResumeLayout(False)
        Me.groupStop_reason.PerformLayout()
        CType(Me.cbxStop_reason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxStop_reason_machine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStopreason_search_to_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStopreason_search_from_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStopreason_search_to_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStopreason_search_to_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStopreason_search_from_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStopreason_search_from_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStop_reason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStop_reason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents groupStop_reason As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cbxStop_reason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxStop_reason_machine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dtpStopreason_search_to_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dtpStopreason_search_from_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dtpStopreason_search_to_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpStopreason_search_from_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStop_reason_tom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_reason_from As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_reason_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_reason_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnStop_reason_show As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcStop_reason As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStop_reason As DevExpress.XtraGrid.Views.Grid.GridView
End Class
