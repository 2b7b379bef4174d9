<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_machine_by_performance_deviations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_machine_by_performance_deviations))
        Me.gcLeft = New DevExpress.XtraGrid.GridControl()
        Me.gvLeft = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcRight = New DevExpress.XtraGrid.GridControl()
        Me.gvRight = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRight_selected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLeft_selected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLeft_all = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.cmbMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPerformance_deviation = New DevExpress.XtraEditors.LabelControl()
        Me.bgwLoad_machine_settings = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_machines = New System.ComponentModel.BackgroundWorker()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpAdmin_machine_by_SF = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpAdmin_machine_by_SF.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcLeft
        '
        Me.tlpAdmin_machine_by_SF.SetColumnSpan(Me.gcLeft, 2)
        Me.gcLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLeft.Location = New System.Drawing.Point(3, 103)
        Me.gcLeft.MainView = Me.gvLeft
        Me.gcLeft.Name = "gcLeft"
        Me.tlpAdmin_machine_by_SF.SetRowSpan(Me.gcLeft, 7)
        Me.gcLeft.Size = New System.Drawing.Size(488, 490)
        Me.gcLeft.TabIndex = 0
        Me.gcLeft.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLeft})
        '
        'gvLeft
        '
        Me.gvLeft.GridControl = Me.gcLeft
        Me.gvLeft.Name = "gvLeft"
        Me.gvLeft.OptionsBehavior.Editable = False
        Me.gvLeft.OptionsSelection.MultiSelect = True
        Me.gvLeft.OptionsView.ShowGroupPanel = False
        '
        'gcRight
        '
        Me.gcRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRight.Location = New System.Drawing.Point(557, 103)
        Me.gcRight.MainView = Me.gvRight
        Me.gcRight.Name = "gcRight"
        Me.tlpAdmin_machine_by_SF.SetRowSpan(Me.gcRight, 7)
        Me.gcRight.Size = New System.Drawing.Size(430, 490)
        Me.gcRight.TabIndex = 1
        Me.gcRight.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRight})
        '
        'gvRight
        '
        Me.gvRight.GridControl = Me.gcRight
        Me.gvRight.Name = "gvRight"
        Me.gvRight.OptionsBehavior.Editable = False
        Me.gvRight.OptionsSelection.MultiSelect = True
        Me.gvRight.OptionsView.ShowGroupPanel = False
        '
        'btnRight_selected
        '
        Me.btnRight_selected.Location = New System.Drawing.Point(497, 163)
        Me.btnRight_selected.Name = "btnRight_selected"
        Me.btnRight_selected.Size = New System.Drawing.Size(50, 54)
        Me.btnRight_selected.TabIndex = 2
        Me.btnRight_selected.Text = ">"
        '
        'btnLeft_selected
        '
        Me.btnLeft_selected.Location = New System.Drawing.Point(497, 223)
        Me.btnLeft_selected.Name = "btnLeft_selected"
        Me.btnLeft_selected.Size = New System.Drawing.Size(50, 54)
        Me.btnLeft_selected.TabIndex = 3
        Me.btnLeft_selected.Text = "<"
        '
        'btnLeft_all
        '
        Me.btnLeft_all.Location = New System.Drawing.Point(497, 343)
        Me.btnLeft_all.Name = "btnLeft_all"
        Me.btnLeft_all.Size = New System.Drawing.Size(50, 54)
        Me.btnLeft_all.TabIndex = 5
        Me.btnLeft_all.Text = "<<"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.tlpAdmin_machine_by_SF.SetColumnSpan(Me.gpbHeader, 4)
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(984, 41)
        Me.gpbHeader.TabIndex = 160
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'cmbMachine
        '
        Me.cmbMachine.Location = New System.Drawing.Point(141, 53)
        Me.cmbMachine.Name = "cmbMachine"
        Me.cmbMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine.Size = New System.Drawing.Size(271, 20)
        Me.cmbMachine.TabIndex = 161
        '
        'lblPerformance_deviation
        '
        Me.lblPerformance_deviation.Location = New System.Drawing.Point(3, 53)
        Me.lblPerformance_deviation.Name = "lblPerformance_deviation"
        Me.lblPerformance_deviation.Size = New System.Drawing.Size(105, 13)
        Me.lblPerformance_deviation.TabIndex = 162
        Me.lblPerformance_deviation.Text = "Performancedeviation"
        '
        'bgwLoad_machine_settings
        '
        '
        'bgwLoad_machines
        '
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(915, 605)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 163
        Me.btnUpdate.Text = "Update"
        '
        'tlpAdmin_machine_by_SF
        '
        Me.tlpAdmin_machine_by_SF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tlpAdmin_machine_by_SF.ColumnCount = 4
        Me.tlpAdmin_machine_by_SF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.tlpAdmin_machine_by_SF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.tlpAdmin_machine_by_SF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.gpbHeader, 0, 0)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.lblPerformance_deviation, 0, 1)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.gcRight, 3, 2)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.btnLeft_all, 2, 6)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.cmbMachine, 1, 1)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.btnLeft_selected, 2, 4)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.gcLeft, 0, 2)
        Me.tlpAdmin_machine_by_SF.Controls.Add(Me.btnRight_selected, 2, 3)
        Me.tlpAdmin_machine_by_SF.Location = New System.Drawing.Point(3, 3)
        Me.tlpAdmin_machine_by_SF.Name = "tlpAdmin_machine_by_SF"
        Me.tlpAdmin_machine_by_SF.RowCount = 9
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_machine_by_SF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAdmin_machine_by_SF.Size = New System.Drawing.Size(990, 596)
        Me.tlpAdmin_machine_by_SF.TabIndex = 164
        '
        'ucAdmin_machine_by_performance_deviations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpAdmin_machine_by_SF)
        Me.Controls.Add(Me.btnUpdate)
        Me.Name = "ucAdmin_machine_by_performance_deviations"
        Me.Size = New System.Drawing.Size(993, 631)
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpAdmin_machine_by_SF.ResumeLayout(False)
        Me.tlpAdmin_machine_by_SF.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcLeft As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLeft As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcRight As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvRight As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRight_selected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeft_selected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeft_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents cmbMachine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPerformance_deviation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_machine_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_machines As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpAdmin_machine_by_SF As System.Windows.Forms.TableLayoutPanel
End Class
