<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdit_work_order_planned_amount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdit_work_order_planned_amount))
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNew_quantity = New DevExpress.XtraEditors.TextEdit()
        Me.lblP_order = New DevExpress.XtraEditors.LabelControl()
        Me.lblP_order_text = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no_text = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_description_text = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_quantity = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_quantity_text = New DevExpress.XtraEditors.LabelControl()
        Me.lblNew_planned_quantity = New DevExpress.XtraEditors.LabelControl()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.txtNew_quantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnUpdate.Location = New System.Drawing.Point(222, 128)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnUpdate.Size = New System.Drawing.Size(75, 24)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Update"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCancel.Location = New System.Drawing.Point(3, 128)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'txtNew_quantity
        '
        Me.txtNew_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNew_quantity.Location = New System.Drawing.Point(153, 103)
        Me.txtNew_quantity.Name = "txtNew_quantity"
        Me.txtNew_quantity.Size = New System.Drawing.Size(144, 20)
        Me.txtNew_quantity.TabIndex = 1
        '
        'lblP_order
        '
        Me.lblP_order.Appearance.Options.UseTextOptions = True
        Me.lblP_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblP_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblP_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP_order.Location = New System.Drawing.Point(3, 3)
        Me.lblP_order.Name = "lblP_order"
        Me.lblP_order.Size = New System.Drawing.Size(144, 19)
        Me.lblP_order.TabIndex = 3
        Me.lblP_order.Text = "Tillverkningsorder:"
        '
        'lblP_order_text
        '
        Me.lblP_order_text.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblP_order_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP_order_text.Location = New System.Drawing.Point(153, 3)
        Me.lblP_order_text.Name = "lblP_order_text"
        Me.lblP_order_text.Size = New System.Drawing.Size(144, 19)
        Me.lblP_order_text.TabIndex = 4
        Me.lblP_order_text.Text = "p_order"
        '
        'lblPart_no
        '
        Me.lblPart_no.Appearance.Options.UseTextOptions = True
        Me.lblPart_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(3, 28)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(144, 19)
        Me.lblPart_no.TabIndex = 5
        Me.lblPart_no.Text = "Artikelnummer:"
        '
        'lblPart_no_text
        '
        Me.lblPart_no_text.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPart_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no_text.Location = New System.Drawing.Point(153, 28)
        Me.lblPart_no_text.Name = "lblPart_no_text"
        Me.lblPart_no_text.Size = New System.Drawing.Size(144, 19)
        Me.lblPart_no_text.TabIndex = 6
        Me.lblPart_no_text.Text = "part_no"
        '
        'lblPart_description
        '
        Me.lblPart_description.Appearance.Options.UseTextOptions = True
        Me.lblPart_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPart_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description.Location = New System.Drawing.Point(3, 53)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(144, 19)
        Me.lblPart_description.TabIndex = 7
        Me.lblPart_description.Text = "Artikel beskrivning:"
        '
        'lblPart_description_text
        '
        Me.lblPart_description_text.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPart_description_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description_text.Location = New System.Drawing.Point(153, 53)
        Me.lblPart_description_text.Name = "lblPart_description_text"
        Me.lblPart_description_text.Size = New System.Drawing.Size(144, 19)
        Me.lblPart_description_text.TabIndex = 8
        Me.lblPart_description_text.Text = "part_description"
        '
        'lblPlanned_quantity
        '
        Me.lblPlanned_quantity.Appearance.Options.UseTextOptions = True
        Me.lblPlanned_quantity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPlanned_quantity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPlanned_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_quantity.Location = New System.Drawing.Point(3, 78)
        Me.lblPlanned_quantity.Name = "lblPlanned_quantity"
        Me.lblPlanned_quantity.Size = New System.Drawing.Size(144, 19)
        Me.lblPlanned_quantity.TabIndex = 9
        Me.lblPlanned_quantity.Text = "Planerat antal:"
        '
        'lblPlanned_quantity_text
        '
        Me.lblPlanned_quantity_text.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPlanned_quantity_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_quantity_text.Location = New System.Drawing.Point(153, 78)
        Me.lblPlanned_quantity_text.Name = "lblPlanned_quantity_text"
        Me.lblPlanned_quantity_text.Size = New System.Drawing.Size(144, 19)
        Me.lblPlanned_quantity_text.TabIndex = 10
        Me.lblPlanned_quantity_text.Text = "planned_quantity"
        '
        'lblNew_planned_quantity
        '
        Me.lblNew_planned_quantity.Appearance.Options.UseTextOptions = True
        Me.lblNew_planned_quantity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNew_planned_quantity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNew_planned_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNew_planned_quantity.Location = New System.Drawing.Point(3, 103)
        Me.lblNew_planned_quantity.Name = "lblNew_planned_quantity"
        Me.lblNew_planned_quantity.Size = New System.Drawing.Size(144, 19)
        Me.lblNew_planned_quantity.TabIndex = 11
        Me.lblNew_planned_quantity.Text = "New quantity:"
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Controls.Add(Me.lblP_order, 0, 0)
        Me.tblpMain.Controls.Add(Me.txtNew_quantity, 1, 4)
        Me.tblpMain.Controls.Add(Me.lblNew_planned_quantity, 0, 4)
        Me.tblpMain.Controls.Add(Me.lblP_order_text, 1, 0)
        Me.tblpMain.Controls.Add(Me.lblPlanned_quantity_text, 1, 3)
        Me.tblpMain.Controls.Add(Me.lblPart_no, 0, 1)
        Me.tblpMain.Controls.Add(Me.lblPlanned_quantity, 0, 3)
        Me.tblpMain.Controls.Add(Me.lblPart_no_text, 1, 1)
        Me.tblpMain.Controls.Add(Me.lblPart_description_text, 1, 2)
        Me.tblpMain.Controls.Add(Me.lblPart_description, 0, 2)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 5)
        Me.tblpMain.Controls.Add(Me.btnUpdate, 1, 5)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 7
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(304, 161)
        Me.tblpMain.TabIndex = 12
        '
        'frmEdit_work_order_planned_amount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 161)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmEdit_work_order_planned_amount.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(320, 200)
        Me.MinimumSize = New System.Drawing.Size(306, 193)
        Me.Name = "frmEdit_work_order_planned_amount"
        Me.Text = "Work Order"
        CType(Me.txtNew_quantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNew_quantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblP_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblP_order_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_description_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_quantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_quantity_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNew_planned_quantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tblpMain As TableLayoutPanel
End Class
