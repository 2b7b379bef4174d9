<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc5054_SF90_edit_pallet_flag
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
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnEdit_col = New DevExpress.XtraEditors.SimpleButton()
        Me.gcData = New DevExpress.XtraGrid.GridControl()
        Me.gvData = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUndo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRedo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReprint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFetch_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssign_dates = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tlpMain.ColumnCount = 6
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.tlpMain.Controls.Add(Me.btnEdit_col, 5, 4)
        Me.tlpMain.Controls.Add(Me.gcData, 0, 0)
        Me.tlpMain.Controls.Add(Me.btnUndo, 4, 1)
        Me.tlpMain.Controls.Add(Me.btnRedo, 0, 1)
        Me.tlpMain.Controls.Add(Me.btnUpdate_flag, 1, 1)
        Me.tlpMain.Controls.Add(Me.btnReprint, 2, 1)
        Me.tlpMain.Controls.Add(Me.btnClose, 2, 5)
        Me.tlpMain.Controls.Add(Me.btnFetch_flag, 5, 1)
        Me.tlpMain.Controls.Add(Me.btnAssign_dates, 3, 1)
        Me.tlpMain.Location = New System.Drawing.Point(3, 3)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 7
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Size = New System.Drawing.Size(749, 254)
        Me.tlpMain.TabIndex = 0
        '
        'btnEdit_col
        '
        Me.btnEdit_col.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit_col.Location = New System.Drawing.Point(623, 189)
        Me.btnEdit_col.Name = "btnEdit_col"
        Me.tlpMain.SetRowSpan(Me.btnEdit_col, 2)
        Me.btnEdit_col.Size = New System.Drawing.Size(123, 38)
        Me.btnEdit_col.TabIndex = 8
        Me.btnEdit_col.Text = "Redigera kolumn"
        '
        'gcData
        '
        Me.tlpMain.SetColumnSpan(Me.gcData, 6)
        Me.gcData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcData.Location = New System.Drawing.Point(3, 3)
        Me.gcData.MainView = Me.gvData
        Me.gcData.Name = "gcData"
        Me.gcData.Size = New System.Drawing.Size(743, 114)
        Me.gcData.TabIndex = 0
        Me.gcData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvData})
        '
        'gvData
        '
        Me.gvData.GridControl = Me.gcData
        Me.gvData.Name = "gvData"
        Me.gvData.OptionsBehavior.Editable = False
        Me.gvData.OptionsLayout.StoreAllOptions = True
        '
        'btnUndo
        '
        Me.btnUndo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUndo.Location = New System.Drawing.Point(499, 123)
        Me.btnUndo.Name = "btnUndo"
        Me.tlpMain.SetRowSpan(Me.btnUndo, 2)
        Me.btnUndo.Size = New System.Drawing.Size(118, 38)
        Me.btnUndo.TabIndex = 3
        Me.btnUndo.Text = "Ångra"
        '
        'btnRedo
        '
        Me.btnRedo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRedo.Location = New System.Drawing.Point(3, 123)
        Me.btnRedo.Name = "btnRedo"
        Me.tlpMain.SetRowSpan(Me.btnRedo, 2)
        Me.btnRedo.Size = New System.Drawing.Size(118, 38)
        Me.btnRedo.TabIndex = 4
        Me.btnRedo.Text = "Ångra ""Ångra"""
        '
        'btnUpdate_flag
        '
        Me.btnUpdate_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate_flag.Location = New System.Drawing.Point(127, 123)
        Me.btnUpdate_flag.Name = "btnUpdate_flag"
        Me.tlpMain.SetRowSpan(Me.btnUpdate_flag, 2)
        Me.btnUpdate_flag.Size = New System.Drawing.Size(118, 38)
        Me.btnUpdate_flag.TabIndex = 2
        Me.btnUpdate_flag.Text = "Uppdatera flagga"
        '
        'btnReprint
        '
        Me.btnReprint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReprint.Location = New System.Drawing.Point(251, 123)
        Me.btnReprint.Name = "btnReprint"
        Me.tlpMain.SetRowSpan(Me.btnReprint, 2)
        Me.btnReprint.Size = New System.Drawing.Size(118, 38)
        Me.btnReprint.TabIndex = 5
        Me.btnReprint.Text = "Återutskrift"
        '
        'btnClose
        '
        Me.tlpMain.SetColumnSpan(Me.btnClose, 2)
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(251, 211)
        Me.btnClose.Name = "btnClose"
        Me.tlpMain.SetRowSpan(Me.btnClose, 2)
        Me.btnClose.Size = New System.Drawing.Size(242, 40)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Stäng"
        '
        'btnFetch_flag
        '
        Me.btnFetch_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFetch_flag.Location = New System.Drawing.Point(623, 123)
        Me.btnFetch_flag.Name = "btnFetch_flag"
        Me.tlpMain.SetRowSpan(Me.btnFetch_flag, 2)
        Me.btnFetch_flag.Size = New System.Drawing.Size(123, 38)
        Me.btnFetch_flag.TabIndex = 1
        Me.btnFetch_flag.Text = "Hämta flagga"
        '
        'btnAssign_dates
        '
        Me.btnAssign_dates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAssign_dates.Location = New System.Drawing.Point(375, 123)
        Me.btnAssign_dates.Name = "btnAssign_dates"
        Me.tlpMain.SetRowSpan(Me.btnAssign_dates, 2)
        Me.btnAssign_dates.Size = New System.Drawing.Size(118, 38)
        Me.btnAssign_dates.TabIndex = 7
        Me.btnAssign_dates.Text = "Tilldela datum"
        '
        'uc5054_SF90_edit_pallet_flag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "uc5054_SF90_edit_pallet_flag"
        Me.Size = New System.Drawing.Size(755, 265)
        Me.tlpMain.ResumeLayout(False)
        CType(Me.gcData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents gcData As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnFetch_flag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUndo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRedo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate_flag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReprint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAssign_dates As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit_col As DevExpress.XtraEditors.SimpleButton
End Class
