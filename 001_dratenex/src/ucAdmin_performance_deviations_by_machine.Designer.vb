<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_performance_deviations_by_machine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_performance_deviations_by_machine))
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
        Me.cmbDeviation_codes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDeviation_codes = New DevExpress.XtraEditors.LabelControl()
        Me.bgwLoad_machine_settings = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_form_data = New System.ComponentModel.BackgroundWorker()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpAdmin_SF_by_machine = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDeviation_codes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpAdmin_SF_by_machine.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcLeft
        '
        Me.tlpAdmin_SF_by_machine.SetColumnSpan(Me.gcLeft, 2)
        Me.gcLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLeft.Location = New System.Drawing.Point(3, 83)
        Me.gcLeft.MainView = Me.gvLeft
        Me.gcLeft.Name = "gcLeft"
        Me.tlpAdmin_SF_by_machine.SetRowSpan(Me.gcLeft, 8)
        Me.gcLeft.Size = New System.Drawing.Size(426, 513)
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
        Me.gcRight.Location = New System.Drawing.Point(514, 83)
        Me.gcRight.MainView = Me.gvRight
        Me.gcRight.Name = "gcRight"
        Me.tlpAdmin_SF_by_machine.SetRowSpan(Me.gcRight, 8)
        Me.gcRight.Size = New System.Drawing.Size(476, 513)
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
        Me.btnRight_selected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRight_selected.Location = New System.Drawing.Point(435, 143)
        Me.btnRight_selected.Name = "btnRight_selected"
        Me.btnRight_selected.Size = New System.Drawing.Size(73, 54)
        Me.btnRight_selected.TabIndex = 2
        Me.btnRight_selected.Text = ">"
        '
        'btnLeft_selected
        '
        Me.btnLeft_selected.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeft_selected.Location = New System.Drawing.Point(435, 203)
        Me.btnLeft_selected.Name = "btnLeft_selected"
        Me.btnLeft_selected.Size = New System.Drawing.Size(73, 54)
        Me.btnLeft_selected.TabIndex = 3
        Me.btnLeft_selected.Text = "<"
        '
        'btnLeft_all
        '
        Me.btnLeft_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeft_all.Location = New System.Drawing.Point(435, 323)
        Me.btnLeft_all.Name = "btnLeft_all"
        Me.btnLeft_all.Size = New System.Drawing.Size(73, 54)
        Me.btnLeft_all.TabIndex = 5
        Me.btnLeft_all.Text = "<<"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.tlpAdmin_SF_by_machine.SetColumnSpan(Me.gpbHeader, 4)
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(987, 41)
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
        'cmbDeviation_codes
        '
        Me.cmbDeviation_codes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbDeviation_codes.Location = New System.Drawing.Point(153, 53)
        Me.cmbDeviation_codes.Name = "cmbDeviation_codes"
        Me.cmbDeviation_codes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDeviation_codes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDeviation_codes.Size = New System.Drawing.Size(276, 20)
        Me.cmbDeviation_codes.TabIndex = 161
        '
        'lblDeviation_codes
        '
        Me.lblDeviation_codes.Location = New System.Drawing.Point(3, 53)
        Me.lblDeviation_codes.Name = "lblDeviation_codes"
        Me.lblDeviation_codes.Size = New System.Drawing.Size(44, 13)
        Me.lblDeviation_codes.TabIndex = 162
        Me.lblDeviation_codes.Text = "Machines"
        '
        'bgwLoad_machine_settings
        '
        '
        'bgwLoad_form_data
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
        'tlpAdmin_SF_by_machine
        '
        Me.tlpAdmin_SF_by_machine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpAdmin_SF_by_machine.ColumnCount = 4
        Me.tlpAdmin_SF_by_machine.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpAdmin_SF_by_machine.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.tlpAdmin_SF_by_machine.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.tlpAdmin_SF_by_machine.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.0!))
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.gpbHeader, 0, 0)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.lblDeviation_codes, 0, 1)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.btnLeft_all, 2, 6)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.cmbDeviation_codes, 1, 1)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.btnLeft_selected, 2, 4)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.gcLeft, 0, 2)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.btnRight_selected, 2, 3)
        Me.tlpAdmin_SF_by_machine.Controls.Add(Me.gcRight, 3, 2)
        Me.tlpAdmin_SF_by_machine.Location = New System.Drawing.Point(0, 0)
        Me.tlpAdmin_SF_by_machine.Name = "tlpAdmin_SF_by_machine"
        Me.tlpAdmin_SF_by_machine.RowCount = 10
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpAdmin_SF_by_machine.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAdmin_SF_by_machine.Size = New System.Drawing.Size(993, 599)
        Me.tlpAdmin_SF_by_machine.TabIndex = 164
        '
        'ucAdmin_performance_deviations_by_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpAdmin_SF_by_machine)
        Me.Controls.Add(Me.btnUpdate)
        Me.Name = "ucAdmin_performance_deviations_by_machine"
        Me.Size = New System.Drawing.Size(993, 631)
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDeviation_codes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpAdmin_SF_by_machine.ResumeLayout(False)
        Me.tlpAdmin_SF_by_machine.PerformLayout()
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
    Friend WithEvents cmbDeviation_codes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDeviation_codes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_machine_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_form_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpAdmin_SF_by_machine As System.Windows.Forms.TableLayoutPanel
End Class
