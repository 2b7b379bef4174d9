<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF90_mapped_rows_admin
    Inherits System.Windows.Forms.Form

    'Formuläröverskrivningar dispose används för att rensa komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Krävs av Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Form Designer
    'Den kan ändras med hjälp av Windows Form Designer.  
    'Ändra den inte med kodredigeraren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.gcSF90_Printout_mapped_row_admin = New DevExpress.XtraGrid.GridControl()
        Me.gvSF90_printout_mapped_row_admin = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoadRecords = New System.ComponentModel.BackgroundWorker()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcSF90_Printout_mapped_row_admin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSF90_printout_mapped_row_admin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 10
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpMain.Controls.Add(Me.btnUpdate, 0, 3)
        Me.tlpMain.Controls.Add(Me.gcSF90_Printout_mapped_row_admin, 0, 0)
        Me.tlpMain.Controls.Add(Me.btnClose, 9, 3)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 4
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpMain.Size = New System.Drawing.Size(1181, 701)
        Me.tlpMain.TabIndex = 0
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.Location = New System.Drawing.Point(3, 663)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(194, 35)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Uppdatera DB"
        '
        'gcSF90_Printout_mapped_row_admin
        '
        Me.gcSF90_Printout_mapped_row_admin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.SetColumnSpan(Me.gcSF90_Printout_mapped_row_admin, 10)
        Me.gcSF90_Printout_mapped_row_admin.Location = New System.Drawing.Point(3, 3)
        Me.gcSF90_Printout_mapped_row_admin.MainView = Me.gvSF90_printout_mapped_row_admin
        Me.gcSF90_Printout_mapped_row_admin.Name = "gcSF90_Printout_mapped_row_admin"
        Me.tlpMain.SetRowSpan(Me.gcSF90_Printout_mapped_row_admin, 2)
        Me.gcSF90_Printout_mapped_row_admin.Size = New System.Drawing.Size(1175, 594)
        Me.gcSF90_Printout_mapped_row_admin.TabIndex = 0
        Me.gcSF90_Printout_mapped_row_admin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSF90_printout_mapped_row_admin})
        '
        'gvSF90_printout_mapped_row_admin
        '
        Me.gvSF90_printout_mapped_row_admin.GridControl = Me.gcSF90_Printout_mapped_row_admin
        Me.gvSF90_printout_mapped_row_admin.Name = "gvSF90_printout_mapped_row_admin"
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(979, 663)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(199, 35)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Stäng"
        '
        'frmSF90_mapped_rows_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1181, 701)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpMain)
        Me.MinimumSize = New System.Drawing.Size(1197, 740)
        Me.Name = "frmSF90_mapped_rows_admin"
        Me.Text = "frmSF90_mapped_rows_admin"
        Me.tlpMain.ResumeLayout(False)
        CType(Me.gcSF90_Printout_mapped_row_admin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSF90_printout_mapped_row_admin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcSF90_Printout_mapped_row_admin As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSF90_printout_mapped_row_admin As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoadRecords As System.ComponentModel.BackgroundWorker
End Class
