<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInternal_activity_details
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activity_details))
        Me.tlpInternal_activity_details_main = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpInternal_activity_details_buttons = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpInternal_activity_details_information = New System.Windows.Forms.TableLayoutPanel()
        Me.gcWork_order = New DevExpress.XtraEditors.GroupControl()
        Me.tlpInternal_activity_details_work_order_info = New System.Windows.Forms.TableLayoutPanel()
        Me.lblWork_order_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblOp_number_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_description_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool_id_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblStart_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblStart_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblOp_number = New DevExpress.XtraEditors.LabelControl()
        Me.lblWork_order_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblOther_info_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblOther_info = New DevExpress.XtraEditors.LabelControl()
        Me.lblRecipe_id_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblRecipe_id = New DevExpress.XtraEditors.LabelControl()
        Me.bgwGet_work_order_info = New System.ComponentModel.BackgroundWorker()
        Me.tlpInternal_activity_details_main.SuspendLayout()
        Me.tlpInternal_activity_details_buttons.SuspendLayout()
        Me.tlpInternal_activity_details_information.SuspendLayout()
        CType(Me.gcWork_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcWork_order.SuspendLayout()
        Me.tlpInternal_activity_details_work_order_info.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpInternal_activity_details_main
        '
        Me.tlpInternal_activity_details_main.ColumnCount = 1
        Me.tlpInternal_activity_details_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_main.Controls.Add(Me.tlpInternal_activity_details_buttons, 0, 1)
        Me.tlpInternal_activity_details_main.Controls.Add(Me.tlpInternal_activity_details_information, 0, 0)
        Me.tlpInternal_activity_details_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInternal_activity_details_main.Location = New System.Drawing.Point(0, 0)
        Me.tlpInternal_activity_details_main.Name = "tlpInternal_activity_details_main"
        Me.tlpInternal_activity_details_main.RowCount = 2
        Me.tlpInternal_activity_details_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpInternal_activity_details_main.Size = New System.Drawing.Size(998, 668)
        Me.tlpInternal_activity_details_main.TabIndex = 0
        '
        'tlpInternal_activity_details_buttons
        '
        Me.tlpInternal_activity_details_buttons.ColumnCount = 2
        Me.tlpInternal_activity_details_buttons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tlpInternal_activity_details_buttons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_buttons.Controls.Add(Me.btnClose, 0, 0)
        Me.tlpInternal_activity_details_buttons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInternal_activity_details_buttons.Location = New System.Drawing.Point(3, 591)
        Me.tlpInternal_activity_details_buttons.Name = "tlpInternal_activity_details_buttons"
        Me.tlpInternal_activity_details_buttons.RowCount = 1
        Me.tlpInternal_activity_details_buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_buttons.Size = New System.Drawing.Size(992, 74)
        Me.tlpInternal_activity_details_buttons.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(3, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(104, 68)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'tlpInternal_activity_details_information
        '
        Me.tlpInternal_activity_details_information.ColumnCount = 1
        Me.tlpInternal_activity_details_information.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_information.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpInternal_activity_details_information.Controls.Add(Me.gcWork_order, 0, 0)
        Me.tlpInternal_activity_details_information.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInternal_activity_details_information.Location = New System.Drawing.Point(3, 3)
        Me.tlpInternal_activity_details_information.Name = "tlpInternal_activity_details_information"
        Me.tlpInternal_activity_details_information.RowCount = 1
        Me.tlpInternal_activity_details_information.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_information.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpInternal_activity_details_information.Size = New System.Drawing.Size(992, 582)
        Me.tlpInternal_activity_details_information.TabIndex = 1
        '
        'gcWork_order
        '
        Me.gcWork_order.Controls.Add(Me.tlpInternal_activity_details_work_order_info)
        Me.gcWork_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWork_order.Location = New System.Drawing.Point(3, 3)
        Me.gcWork_order.Name = "gcWork_order"
        Me.gcWork_order.Size = New System.Drawing.Size(986, 576)
        Me.gcWork_order.TabIndex = 0
        Me.gcWork_order.Text = "Work order"
        '
        'tlpInternal_activity_details_work_order_info
        '
        Me.tlpInternal_activity_details_work_order_info.ColumnCount = 2
        Me.tlpInternal_activity_details_work_order_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 121.0!))
        Me.tlpInternal_activity_details_work_order_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblWork_order_label, 0, 0)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblOp_number_label, 0, 1)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblPart_no_label, 0, 2)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblPart_description_label, 0, 3)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblTool_id_label, 0, 4)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblStart_time_label, 0, 5)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblStop_time_label, 0, 6)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblStop_time, 1, 6)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblStart_time, 1, 5)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblTool_id, 1, 4)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblPart_description, 1, 3)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblPart_no, 1, 2)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblOp_number, 1, 1)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblWork_order_no, 1, 0)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblOther_info_label, 0, 8)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblOther_info, 1, 8)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblRecipe_id_label, 0, 7)
        Me.tlpInternal_activity_details_work_order_info.Controls.Add(Me.lblRecipe_id, 1, 7)
        Me.tlpInternal_activity_details_work_order_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInternal_activity_details_work_order_info.Location = New System.Drawing.Point(2, 23)
        Me.tlpInternal_activity_details_work_order_info.Name = "tlpInternal_activity_details_work_order_info"
        Me.tlpInternal_activity_details_work_order_info.RowCount = 9
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpInternal_activity_details_work_order_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInternal_activity_details_work_order_info.Size = New System.Drawing.Size(982, 551)
        Me.tlpInternal_activity_details_work_order_info.TabIndex = 0
        '
        'lblWork_order_label
        '
        Me.lblWork_order_label.Appearance.Options.UseTextOptions = True
        Me.lblWork_order_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblWork_order_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_label.Location = New System.Drawing.Point(3, 3)
        Me.lblWork_order_label.Name = "lblWork_order_label"
        Me.lblWork_order_label.Size = New System.Drawing.Size(115, 19)
        Me.lblWork_order_label.TabIndex = 0
        Me.lblWork_order_label.Text = "Work order:"
        '
        'lblOp_number_label
        '
        Me.lblOp_number_label.Appearance.Options.UseTextOptions = True
        Me.lblOp_number_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOp_number_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_number_label.Location = New System.Drawing.Point(3, 28)
        Me.lblOp_number_label.Name = "lblOp_number_label"
        Me.lblOp_number_label.Size = New System.Drawing.Size(115, 19)
        Me.lblOp_number_label.TabIndex = 1
        Me.lblOp_number_label.Text = "Operation:"
        '
        'lblPart_no_label
        '
        Me.lblPart_no_label.Appearance.Options.UseTextOptions = True
        Me.lblPart_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no_label.Location = New System.Drawing.Point(3, 53)
        Me.lblPart_no_label.Name = "lblPart_no_label"
        Me.lblPart_no_label.Size = New System.Drawing.Size(115, 19)
        Me.lblPart_no_label.TabIndex = 2
        Me.lblPart_no_label.Text = "Part:"
        '
        'lblPart_description_label
        '
        Me.lblPart_description_label.Appearance.Options.UseTextOptions = True
        Me.lblPart_description_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_description_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description_label.Location = New System.Drawing.Point(3, 78)
        Me.lblPart_description_label.Name = "lblPart_description_label"
        Me.lblPart_description_label.Size = New System.Drawing.Size(115, 19)
        Me.lblPart_description_label.TabIndex = 3
        Me.lblPart_description_label.Text = "Part description:"
        '
        'lblTool_id_label
        '
        Me.lblTool_id_label.Appearance.Options.UseTextOptions = True
        Me.lblTool_id_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_id_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id_label.Location = New System.Drawing.Point(3, 103)
        Me.lblTool_id_label.Name = "lblTool_id_label"
        Me.lblTool_id_label.Size = New System.Drawing.Size(115, 19)
        Me.lblTool_id_label.TabIndex = 4
        Me.lblTool_id_label.Text = "Tool:"
        '
        'lblStart_time_label
        '
        Me.lblStart_time_label.Appearance.Options.UseTextOptions = True
        Me.lblStart_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStart_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_time_label.Location = New System.Drawing.Point(3, 128)
        Me.lblStart_time_label.Name = "lblStart_time_label"
        Me.lblStart_time_label.Size = New System.Drawing.Size(115, 19)
        Me.lblStart_time_label.TabIndex = 5
        Me.lblStart_time_label.Text = "Start time:"
        '
        'lblStop_time_label
        '
        Me.lblStop_time_label.Appearance.Options.UseTextOptions = True
        Me.lblStop_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStop_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_time_label.Location = New System.Drawing.Point(3, 153)
        Me.lblStop_time_label.Name = "lblStop_time_label"
        Me.lblStop_time_label.Size = New System.Drawing.Size(115, 19)
        Me.lblStop_time_label.TabIndex = 6
        Me.lblStop_time_label.Text = "Stop time:"
        '
        'lblStop_time
        '
        Me.lblStop_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_time.Location = New System.Drawing.Point(124, 153)
        Me.lblStop_time.Name = "lblStop_time"
        Me.lblStop_time.Size = New System.Drawing.Size(855, 19)
        Me.lblStop_time.TabIndex = 7
        Me.lblStop_time.Text = "-"
        '
        'lblStart_time
        '
        Me.lblStart_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_time.Location = New System.Drawing.Point(124, 128)
        Me.lblStart_time.Name = "lblStart_time"
        Me.lblStart_time.Size = New System.Drawing.Size(855, 19)
        Me.lblStart_time.TabIndex = 8
        Me.lblStart_time.Text = "-"
        '
        'lblTool_id
        '
        Me.lblTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id.Location = New System.Drawing.Point(124, 103)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Size = New System.Drawing.Size(855, 19)
        Me.lblTool_id.TabIndex = 9
        Me.lblTool_id.Text = "-"
        '
        'lblPart_description
        '
        Me.lblPart_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description.Location = New System.Drawing.Point(124, 78)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(855, 19)
        Me.lblPart_description.TabIndex = 10
        Me.lblPart_description.Text = "-"
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(124, 53)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(855, 19)
        Me.lblPart_no.TabIndex = 11
        Me.lblPart_no.Text = "-"
        '
        'lblOp_number
        '
        Me.lblOp_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_number.Location = New System.Drawing.Point(124, 28)
        Me.lblOp_number.Name = "lblOp_number"
        Me.lblOp_number.Size = New System.Drawing.Size(855, 19)
        Me.lblOp_number.TabIndex = 12
        Me.lblOp_number.Text = "-"
        '
        'lblWork_order_no
        '
        Me.lblWork_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no.Location = New System.Drawing.Point(124, 3)
        Me.lblWork_order_no.Name = "lblWork_order_no"
        Me.lblWork_order_no.Size = New System.Drawing.Size(855, 19)
        Me.lblWork_order_no.TabIndex = 13
        Me.lblWork_order_no.Text = "-"
        '
        'lblOther_info_label
        '
        Me.lblOther_info_label.Appearance.Options.UseTextOptions = True
        Me.lblOther_info_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOther_info_label.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblOther_info_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOther_info_label.Location = New System.Drawing.Point(3, 203)
        Me.lblOther_info_label.Name = "lblOther_info_label"
        Me.lblOther_info_label.Size = New System.Drawing.Size(115, 345)
        Me.lblOther_info_label.TabIndex = 14
        Me.lblOther_info_label.Text = "Other info:"
        '
        'lblOther_info
        '
        Me.lblOther_info.Appearance.Options.UseTextOptions = True
        Me.lblOther_info.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblOther_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOther_info.Location = New System.Drawing.Point(124, 203)
        Me.lblOther_info.Name = "lblOther_info"
        Me.lblOther_info.Size = New System.Drawing.Size(855, 345)
        Me.lblOther_info.TabIndex = 15
        Me.lblOther_info.Text = "-"
        '
        'lblRecipe_id_label
        '
        Me.lblRecipe_id_label.Appearance.Options.UseTextOptions = True
        Me.lblRecipe_id_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblRecipe_id_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRecipe_id_label.Location = New System.Drawing.Point(3, 178)
        Me.lblRecipe_id_label.Name = "lblRecipe_id_label"
        Me.lblRecipe_id_label.Size = New System.Drawing.Size(115, 19)
        Me.lblRecipe_id_label.TabIndex = 16
        Me.lblRecipe_id_label.Text = "Recipe:"
        '
        'lblRecipe_id
        '
        Me.lblRecipe_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRecipe_id.Location = New System.Drawing.Point(124, 178)
        Me.lblRecipe_id.Name = "lblRecipe_id"
        Me.lblRecipe_id.Size = New System.Drawing.Size(855, 19)
        Me.lblRecipe_id.TabIndex = 17
        Me.lblRecipe_id.Text = "-"
        '
        'bgwGet_work_order_info
        '
        '
        'frmInternal_activity_details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 668)
        Me.Controls.Add(Me.tlpInternal_activity_details_main)
        Me.IconOptions.Icon = CType(resources.GetObject("frmInternal_activity_details.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1000, 700)
        Me.MinimumSize = New System.Drawing.Size(516, 443)
        Me.Name = "frmInternal_activity_details"
        Me.Text = "Detailed information"
        Me.tlpInternal_activity_details_main.ResumeLayout(False)
        Me.tlpInternal_activity_details_buttons.ResumeLayout(False)
        Me.tlpInternal_activity_details_information.ResumeLayout(False)
        CType(Me.gcWork_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcWork_order.ResumeLayout(False)
        Me.tlpInternal_activity_details_work_order_info.ResumeLayout(False)
        Me.tlpInternal_activity_details_work_order_info.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpInternal_activity_details_main As TableLayoutPanel
    Friend WithEvents tlpInternal_activity_details_buttons As TableLayoutPanel
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpInternal_activity_details_information As TableLayoutPanel
    Friend WithEvents gcWork_order As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tlpInternal_activity_details_work_order_info As TableLayoutPanel
    Friend WithEvents lblWork_order_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOp_number_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_description_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool_id_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStart_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStart_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOp_number As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWork_order_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOther_info_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOther_info As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwGet_work_order_info As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblRecipe_id_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRecipe_id As DevExpress.XtraEditors.LabelControl
End Class
