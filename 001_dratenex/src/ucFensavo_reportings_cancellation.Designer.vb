<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavo_reportings_cancellation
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gcCancellations = New DevExpress.XtraGrid.GridControl()
        Me.gvCancellations = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSend_transaction = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_cancellations = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcCancellations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCancellations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 6
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.gcCancellations, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnSend_transaction, 5, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(572, 321)
        Me.tblpMain.TabIndex = 4
        '
        'gcCancellations
        '
        Me.tblpMain.SetColumnSpan(Me.gcCancellations, 6)
        Me.gcCancellations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCancellations.Location = New System.Drawing.Point(3, 3)
        Me.gcCancellations.MainView = Me.gvCancellations
        Me.gcCancellations.Name = "gcCancellations"
        Me.gcCancellations.Size = New System.Drawing.Size(566, 285)
        Me.gcCancellations.TabIndex = 0
        Me.gcCancellations.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCancellations})
        '
        'gvCancellations
        '
        Me.gvCancellations.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCancellations.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCancellations.GridControl = Me.gcCancellations
        Me.gvCancellations.Name = "gvCancellations"
        Me.gvCancellations.OptionsLayout.StoreAllOptions = True
        Me.gvCancellations.OptionsLayout.StoreAppearance = True
        Me.gvCancellations.OptionsLayout.StoreFormatRules = True
        Me.gvCancellations.OptionsSelection.MultiSelect = True
        Me.gvCancellations.OptionsView.EnableAppearanceOddRow = True
        Me.gvCancellations.OptionsView.ShowGroupPanel = False
        '
        'btnSend_transaction
        '
        Me.btnSend_transaction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSend_transaction.Location = New System.Drawing.Point(475, 294)
        Me.btnSend_transaction.Name = "btnSend_transaction"
        Me.btnSend_transaction.Size = New System.Drawing.Size(94, 24)
        Me.btnSend_transaction.TabIndex = 4
        Me.btnSend_transaction.Text = "Send"
        '
        'bgwLoad_cancellations
        '
        '
        'ucFensavo_reportings_cancellation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucFensavo_reportings_cancellation"
        Me.Size = New System.Drawing.Size(572, 321)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.gcCancellations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCancellations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents gcCancellations As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCancellations As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSend_transaction As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_cancellations As System.ComponentModel.BackgroundWorker
End Class
