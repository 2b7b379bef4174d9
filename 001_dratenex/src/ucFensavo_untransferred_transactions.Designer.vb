<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFensavo_untransferred_transactions
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.gcUntransferred = New DevExpress.XtraGrid.GridControl()
        Me.gvUntransferred_rows = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnShow = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcUntransferred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUntransferred_rows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 2
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.Controls.Add(Me.btnRefresh, 1, 1)
        Me.tlpMain.Controls.Add(Me.gcUntransferred, 0, 0)
        Me.tlpMain.Controls.Add(Me.btnShow, 0, 1)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 2
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.tlpMain.Size = New System.Drawing.Size(1193, 818)
        Me.tlpMain.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(616, 789)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(574, 26)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = "Refresh"
        '
        'gcUntransferred
        '
        Me.tlpMain.SetColumnSpan(Me.gcUntransferred, 2)
        Me.gcUntransferred.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUntransferred.Location = New System.Drawing.Point(3, 3)
        Me.gcUntransferred.MainView = Me.gvUntransferred_rows
        Me.gcUntransferred.Name = "gcUntransferred"
        Me.gcUntransferred.Size = New System.Drawing.Size(1187, 780)
        Me.gcUntransferred.TabIndex = 1
        Me.gcUntransferred.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUntransferred_rows})
        '
        'gvUntransferred_rows
        '
        Me.gvUntransferred_rows.GridControl = Me.gcUntransferred
        Me.gvUntransferred_rows.Name = "gvUntransferred_rows"
        Me.gvUntransferred_rows.OptionsBehavior.Editable = False
        '
        'btnShow
        '
        Me.btnShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow.Location = New System.Drawing.Point(3, 789)
        Me.btnShow.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(573, 26)
        Me.btnShow.TabIndex = 2
        Me.btnShow.Text = "Show"
        '
        'ucFensavo_untransferred_transactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "ucFensavo_untransferred_transactions"
        Me.Size = New System.Drawing.Size(1193, 818)
        Me.tlpMain.ResumeLayout(False)
        CType(Me.gcUntransferred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUntransferred_rows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcUntransferred As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUntransferred_rows As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnShow As DevExpress.XtraEditors.SimpleButton
End Class
