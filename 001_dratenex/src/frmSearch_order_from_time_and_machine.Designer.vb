<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearch_order_from_time_and_machine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch_order_from_time_and_machine))
        Me.tblpSearch_order = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpSearch_work_orders = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSearch_orders_fields = New System.Windows.Forms.TableLayoutPanel()
        Me.deTime_to = New DevExpress.XtraEditors.DateEdit()
        Me.lblTime_to = New DevExpress.XtraEditors.LabelControl()
        Me.deDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.gcWork_orders = New DevExpress.XtraGrid.GridControl()
        Me.gvWork_orders = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpSearch_order.SuspendLayout()
        CType(Me.gcpSearch_work_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSearch_work_orders.SuspendLayout()
        Me.tblpSearch_orders_fields.SuspendLayout()
        CType(Me.deTime_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTime_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcWork_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWork_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpSearch_order
        '
        Me.tblpSearch_order.ColumnCount = 2
        Me.tblpSearch_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch_order.Controls.Add(Me.gcpSearch_work_orders, 0, 0)
        Me.tblpSearch_order.Controls.Add(Me.gcWork_orders, 0, 1)
        Me.tblpSearch_order.Controls.Add(Me.btnOk, 1, 2)
        Me.tblpSearch_order.Controls.Add(Me.btnCancel, 0, 2)
        Me.tblpSearch_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch_order.Location = New System.Drawing.Point(0, 0)
        Me.tblpSearch_order.Name = "tblpSearch_order"
        Me.tblpSearch_order.RowCount = 3
        Me.tblpSearch_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch_order.Size = New System.Drawing.Size(668, 492)
        Me.tblpSearch_order.TabIndex = 0
        '
        'gcpSearch_work_orders
        '
        Me.tblpSearch_order.SetColumnSpan(Me.gcpSearch_work_orders, 2)
        Me.gcpSearch_work_orders.Controls.Add(Me.tblpSearch_orders_fields)
        Me.gcpSearch_work_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSearch_work_orders.Location = New System.Drawing.Point(3, 3)
        Me.gcpSearch_work_orders.Name = "gcpSearch_work_orders"
        Me.gcpSearch_work_orders.Size = New System.Drawing.Size(662, 94)
        Me.gcpSearch_work_orders.TabIndex = 0
        Me.gcpSearch_work_orders.Text = "Sök"
        '
        'tblpSearch_orders_fields
        '
        Me.tblpSearch_orders_fields.ColumnCount = 4
        Me.tblpSearch_orders_fields.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSearch_orders_fields.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSearch_orders_fields.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpSearch_orders_fields.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch_orders_fields.Controls.Add(Me.deTime_to, 1, 1)
        Me.tblpSearch_orders_fields.Controls.Add(Me.lblTime_to, 0, 1)
        Me.tblpSearch_orders_fields.Controls.Add(Me.deDate, 1, 0)
        Me.tblpSearch_orders_fields.Controls.Add(Me.lblDate, 0, 0)
        Me.tblpSearch_orders_fields.Controls.Add(Me.btnSearch, 2, 1)
        Me.tblpSearch_orders_fields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch_orders_fields.Location = New System.Drawing.Point(2, 23)
        Me.tblpSearch_orders_fields.Name = "tblpSearch_orders_fields"
        Me.tblpSearch_orders_fields.RowCount = 3
        Me.tblpSearch_orders_fields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch_orders_fields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch_orders_fields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch_orders_fields.Size = New System.Drawing.Size(658, 69)
        Me.tblpSearch_orders_fields.TabIndex = 0
        '
        'deTime_to
        '
        Me.deTime_to.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deTime_to.EditValue = Nothing
        Me.deTime_to.Location = New System.Drawing.Point(153, 33)
        Me.deTime_to.Name = "deTime_to"
        Me.deTime_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTime_to.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTime_to.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deTime_to.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_to.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deTime_to.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_to.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.deTime_to.Size = New System.Drawing.Size(144, 20)
        Me.deTime_to.TabIndex = 5
        '
        'lblTime_to
        '
        Me.lblTime_to.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_to.Location = New System.Drawing.Point(3, 33)
        Me.lblTime_to.Name = "lblTime_to"
        Me.lblTime_to.Size = New System.Drawing.Size(144, 24)
        Me.lblTime_to.TabIndex = 4
        Me.lblTime_to.Text = "Starttid till:"
        '
        'deDate
        '
        Me.deDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deDate.EditValue = Nothing
        Me.deDate.Location = New System.Drawing.Point(153, 3)
        Me.deDate.Name = "deDate"
        Me.deDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.deDate.Size = New System.Drawing.Size(144, 20)
        Me.deDate.TabIndex = 2
        '
        'lblDate
        '
        Me.lblDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate.Location = New System.Drawing.Point(3, 3)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(144, 24)
        Me.lblDate.TabIndex = 3
        Me.lblDate.Text = "Starttid från:"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(303, 33)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(69, 23)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Sök"
        '
        'gcWork_orders
        '
        Me.tblpSearch_order.SetColumnSpan(Me.gcWork_orders, 2)
        Me.gcWork_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWork_orders.Location = New System.Drawing.Point(3, 103)
        Me.gcWork_orders.MainView = Me.gvWork_orders
        Me.gcWork_orders.Name = "gcWork_orders"
        Me.gcWork_orders.Size = New System.Drawing.Size(662, 356)
        Me.gcWork_orders.TabIndex = 1
        Me.gcWork_orders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWork_orders})
        '
        'gvWork_orders
        '
        Me.gvWork_orders.Appearance.OddRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvWork_orders.Appearance.OddRow.Options.UseBackColor = True
        Me.gvWork_orders.GridControl = Me.gcWork_orders
        Me.gvWork_orders.Name = "gvWork_orders"
        Me.gvWork_orders.OptionsBehavior.Editable = False
        Me.gvWork_orders.OptionsSelection.MultiSelect = True
        Me.gvWork_orders.OptionsView.EnableAppearanceOddRow = True
        Me.gvWork_orders.OptionsView.ShowGroupPanel = False
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(590, 466)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(3, 466)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Avbryt"
        '
        'frmSearch_order_from_time_and_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 492)
        Me.Controls.Add(Me.tblpSearch_order)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSearch_order_from_time_and_machine.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSearch_order_from_time_and_machine"
        Me.Text = "Sök order"
        Me.tblpSearch_order.ResumeLayout(False)
        CType(Me.gcpSearch_work_orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSearch_work_orders.ResumeLayout(False)
        Me.tblpSearch_orders_fields.ResumeLayout(False)
        Me.tblpSearch_orders_fields.PerformLayout()
        CType(Me.deTime_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTime_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcWork_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWork_orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpSearch_order As TableLayoutPanel
    Friend WithEvents gcpSearch_work_orders As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcWork_orders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvWork_orders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpSearch_orders_fields As TableLayoutPanel
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deTime_to As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTime_to As DevExpress.XtraEditors.LabelControl
End Class
