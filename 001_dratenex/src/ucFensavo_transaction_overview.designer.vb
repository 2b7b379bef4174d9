<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavo_transaction_overview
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
        Me.gcTransactions = New DevExpress.XtraGrid.GridControl()
        Me.gvTransactions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_transactions = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCompress_transactions = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSend_transaction = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate_material_outtake = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwCompress_transactions = New System.ComponentModel.BackgroundWorker()
        Me.btnSendAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMaterialAll = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcTransactions
        '
        Me.tblpMain.SetColumnSpan(Me.gcTransactions, 8)
        Me.gcTransactions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTransactions.Location = New System.Drawing.Point(3, 3)
        Me.gcTransactions.MainView = Me.gvTransactions
        Me.gcTransactions.Name = "gcTransactions"
        Me.gcTransactions.Size = New System.Drawing.Size(928, 653)
        Me.gcTransactions.TabIndex = 0
        Me.gcTransactions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTransactions})
        '
        'gvTransactions
        '
        Me.gvTransactions.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvTransactions.Appearance.OddRow.Options.UseBackColor = True
        Me.gvTransactions.GridControl = Me.gcTransactions
        Me.gvTransactions.Name = "gvTransactions"
        Me.gvTransactions.OptionsLayout.StoreAllOptions = True
        Me.gvTransactions.OptionsLayout.StoreAppearance = True
        Me.gvTransactions.OptionsLayout.StoreFormatRules = True
        Me.gvTransactions.OptionsSelection.MultiSelect = True
        Me.gvTransactions.OptionsView.EnableAppearanceOddRow = True
        Me.gvTransactions.OptionsView.ShowGroupPanel = False
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 8
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnMaterialAll, 2, 1)
        Me.tblpMain.Controls.Add(Me.btnSendAll, 1, 1)
        Me.tblpMain.Controls.Add(Me.gcTransactions, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnCompress_transactions, 4, 1)
        Me.tblpMain.Controls.Add(Me.btnDelete, 3, 1)
        Me.tblpMain.Controls.Add(Me.btnSend_transaction, 5, 1)
        Me.tblpMain.Controls.Add(Me.btnCreate_material_outtake, 6, 1)
        Me.tblpMain.Controls.Add(Me.btnUpdate, 7, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(934, 689)
        Me.tblpMain.TabIndex = 2
        '
        'btnCompress_transactions
        '
        Me.btnCompress_transactions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCompress_transactions.Location = New System.Drawing.Point(537, 662)
        Me.btnCompress_transactions.Name = "btnCompress_transactions"
        Me.btnCompress_transactions.Size = New System.Drawing.Size(94, 24)
        Me.btnCompress_transactions.TabIndex = 2
        Me.btnCompress_transactions.Text = "Compress"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(437, 662)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(94, 24)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete"
        '
        'btnSend_transaction
        '
        Me.btnSend_transaction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSend_transaction.Location = New System.Drawing.Point(637, 662)
        Me.btnSend_transaction.Name = "btnSend_transaction"
        Me.btnSend_transaction.Size = New System.Drawing.Size(94, 24)
        Me.btnSend_transaction.TabIndex = 4
        Me.btnSend_transaction.Text = "Send"
        '
        'btnCreate_material_outtake
        '
        Me.btnCreate_material_outtake.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCreate_material_outtake.Location = New System.Drawing.Point(737, 662)
        Me.btnCreate_material_outtake.Name = "btnCreate_material_outtake"
        Me.btnCreate_material_outtake.Size = New System.Drawing.Size(94, 23)
        Me.btnCreate_material_outtake.TabIndex = 5
        Me.btnCreate_material_outtake.Text = "Material"
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.Location = New System.Drawing.Point(837, 662)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(94, 24)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "Update"
        '
        'btnSendAll
        '
        Me.btnSendAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSendAll.Location = New System.Drawing.Point(237, 662)
        Me.btnSendAll.Name = "btnSendAll"
        Me.btnSendAll.Size = New System.Drawing.Size(94, 24)
        Me.btnSendAll.TabIndex = 7
        Me.btnSendAll.Text = "Send all"
        '
        'btnMaterialAll
        '
        Me.btnMaterialAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMaterialAll.Location = New System.Drawing.Point(337, 662)
        Me.btnMaterialAll.Name = "btnMaterialAll"
        Me.btnMaterialAll.Size = New System.Drawing.Size(94, 24)
        Me.btnMaterialAll.TabIndex = 8
        Me.btnMaterialAll.Text = "Material all"
        '
        'ucFensavo_transaction_overview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucFensavo_transaction_overview"
        Me.Size = New System.Drawing.Size(934, 689)
        CType(Me.gcTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcTransactions As DevExpress.XtraGrid.GridControl
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCompress_transactions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSend_transaction As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate_material_outtake As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvTransactions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_transactions As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwCompress_transactions As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMaterialAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSendAll As DevExpress.XtraEditors.SimpleButton
End Class
