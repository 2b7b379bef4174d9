<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc5054_edit_SF90_box
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFetch_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 5
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Controls.Add(Me.btnEdit_col, 0, 1)
        Me.tlpMain.Controls.Add(Me.gcData, 0, 0)
        Me.tlpMain.Controls.Add(Me.btnClose, 4, 1)
        Me.tlpMain.Controls.Add(Me.btnFetch_flag, 2, 1)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 4
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tlpMain.Size = New System.Drawing.Size(601, 196)
        Me.tlpMain.TabIndex = 1
        '
        'btnEdit_col
        '
        Me.btnEdit_col.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit_col.Location = New System.Drawing.Point(3, 123)
        Me.btnEdit_col.Name = "btnEdit_col"
        Me.tlpMain.SetRowSpan(Me.btnEdit_col, 2)
        Me.btnEdit_col.Size = New System.Drawing.Size(114, 38)
        Me.btnEdit_col.TabIndex = 8
        Me.btnEdit_col.Text = "Redigera kolumn"
        '
        'gcData
        '
        Me.tlpMain.SetColumnSpan(Me.gcData, 5)
        Me.gcData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcData.Location = New System.Drawing.Point(3, 3)
        Me.gcData.MainView = Me.gvData
        Me.gcData.Name = "gcData"
        Me.gcData.Size = New System.Drawing.Size(595, 114)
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
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(483, 123)
        Me.btnClose.Name = "btnClose"
        Me.tlpMain.SetRowSpan(Me.btnClose, 2)
        Me.btnClose.Size = New System.Drawing.Size(115, 38)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Stäng"
        '
        'btnFetch_flag
        '
        Me.btnFetch_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFetch_flag.Location = New System.Drawing.Point(243, 123)
        Me.btnFetch_flag.Name = "btnFetch_flag"
        Me.tlpMain.SetRowSpan(Me.btnFetch_flag, 2)
        Me.btnFetch_flag.Size = New System.Drawing.Size(114, 38)
        Me.btnFetch_flag.TabIndex = 1
        Me.btnFetch_flag.Text = "Hämta box"
        '
        'uc5054_edit_SF90_box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "uc5054_edit_SF90_box"
        Me.Size = New System.Drawing.Size(601, 196)
        Me.tlpMain.ResumeLayout(False)
        CType(Me.gcData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents btnEdit_col As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcData As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFetch_flag As DevExpress.XtraEditors.SimpleButton
End Class
