<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGet_order_for_saved_point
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGet_order_for_saved_point))
        Me.gcEdit = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSelection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTool = New DevExpress.XtraEditors.LabelControl()
        Me.lblShow_p_order = New DevExpress.XtraEditors.LabelControl()
        Me.teTool = New DevExpress.XtraEditors.TextEdit()
        Me.ceOnly_p_order = New DevExpress.XtraEditors.CheckEdit()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.gcOrders = New DevExpress.XtraGrid.GridControl()
        Me.gvOrders = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcEdit.SuspendLayout()
        Me.tblpSelection.SuspendLayout()
        CType(Me.teTool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOnly_p_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcEdit
        '
        Me.tblpMain.SetColumnSpan(Me.gcEdit, 3)
        Me.gcEdit.Controls.Add(Me.tblpSelection)
        Me.gcEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcEdit.Location = New System.Drawing.Point(3, 3)
        Me.gcEdit.Name = "gcEdit"
        Me.gcEdit.Size = New System.Drawing.Size(722, 123)
        Me.gcEdit.TabIndex = 0
        Me.gcEdit.Text = "Sök"
        '
        'tblpSelection
        '
        Me.tblpSelection.ColumnCount = 3
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSelection.Controls.Add(Me.lblTool, 0, 0)
        Me.tblpSelection.Controls.Add(Me.lblShow_p_order, 0, 1)
        Me.tblpSelection.Controls.Add(Me.teTool, 1, 0)
        Me.tblpSelection.Controls.Add(Me.ceOnly_p_order, 1, 1)
        Me.tblpSelection.Controls.Add(Me.btnSearch, 2, 2)
        Me.tblpSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSelection.Location = New System.Drawing.Point(2, 20)
        Me.tblpSelection.Name = "tblpSelection"
        Me.tblpSelection.RowCount = 4
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSelection.Size = New System.Drawing.Size(718, 101)
        Me.tblpSelection.TabIndex = 0
        '
        'lblTool
        '
        Me.lblTool.Appearance.Options.UseTextOptions = True
        Me.lblTool.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool.Location = New System.Drawing.Point(3, 3)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Size = New System.Drawing.Size(103, 24)
        Me.lblTool.TabIndex = 0
        Me.lblTool.Text = "Verktyg:"
        '
        'lblShow_p_order
        '
        Me.lblShow_p_order.Appearance.Options.UseTextOptions = True
        Me.lblShow_p_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblShow_p_order.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblShow_p_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShow_p_order.Location = New System.Drawing.Point(3, 33)
        Me.lblShow_p_order.Name = "lblShow_p_order"
        Me.lblShow_p_order.Size = New System.Drawing.Size(103, 24)
        Me.lblShow_p_order.TabIndex = 1
        Me.lblShow_p_order.Text = "Visa endast P-order:"
        '
        'teTool
        '
        Me.tblpSelection.SetColumnSpan(Me.teTool, 2)
        Me.teTool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teTool.Location = New System.Drawing.Point(112, 3)
        Me.teTool.Name = "teTool"
        Me.teTool.Size = New System.Drawing.Size(603, 20)
        Me.teTool.TabIndex = 2
        '
        'ceOnly_p_order
        '
        Me.ceOnly_p_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceOnly_p_order.EditValue = True
        Me.ceOnly_p_order.Location = New System.Drawing.Point(112, 33)
        Me.ceOnly_p_order.Name = "ceOnly_p_order"
        Me.ceOnly_p_order.Properties.Caption = ""
        Me.ceOnly_p_order.Size = New System.Drawing.Size(503, 24)
        Me.ceOnly_p_order.TabIndex = 3
        '
        'btnSearch
        '
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSearch.Location = New System.Drawing.Point(621, 63)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(94, 24)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Sök"
        '
        'gcOrders
        '
        Me.tblpMain.SetColumnSpan(Me.gcOrders, 3)
        Me.gcOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcOrders.Location = New System.Drawing.Point(3, 132)
        Me.gcOrders.MainView = Me.gvOrders
        Me.gcOrders.Name = "gcOrders"
        Me.gcOrders.Size = New System.Drawing.Size(722, 438)
        Me.gcOrders.TabIndex = 1
        Me.gcOrders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrders})
        '
        'gvOrders
        '
        Me.gvOrders.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvOrders.Appearance.OddRow.Options.UseBackColor = True
        Me.gvOrders.GridControl = Me.gcOrders
        Me.gvOrders.Name = "gvOrders"
        Me.gvOrders.OptionsBehavior.Editable = False
        Me.gvOrders.OptionsView.EnableAppearanceOddRow = True
        Me.gvOrders.OptionsView.ShowGroupPanel = False
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.gcOrders, 0, 1)
        Me.tblpMain.Controls.Add(Me.gcEdit, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnOk, 2, 2)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.51309!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 77.48691!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(728, 604)
        Me.tblpMain.TabIndex = 2
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Location = New System.Drawing.Point(631, 576)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(94, 25)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Välj"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 576)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 25)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Avbryt"
        '
        'frmGet_order_for_saved_point
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 604)
        Me.Controls.Add(Me.tblpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGet_order_for_saved_point"
        Me.Text = "Sparade punkter"
        CType(Me.gcEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcEdit.ResumeLayout(False)
        Me.tblpSelection.ResumeLayout(False)
        Me.tblpSelection.PerformLayout()
        CType(Me.teTool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOnly_p_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcEdit As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents gcOrders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOrders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpSelection As TableLayoutPanel
    Friend WithEvents lblTool As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblShow_p_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teTool As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceOnly_p_order As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
End Class
