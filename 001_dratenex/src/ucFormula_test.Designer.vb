<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFormula_test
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
        Me.gcFormula_values = New DevExpress.XtraGrid.GridControl()
        Me.gvFormula_values = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEvaluate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEvaluatedResult = New System.Windows.Forms.Label()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcFormula_values, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFormula_values, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.ColumnCount = 2
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.Controls.Add(Me.gcFormula_values, 0, 0)
        Me.tlpMain.Controls.Add(Me.btnClose, 1, 3)
        Me.tlpMain.Controls.Add(Me.btnEvaluate, 0, 3)
        Me.tlpMain.Controls.Add(Me.lblEvaluatedResult, 0, 2)
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 4
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpMain.Size = New System.Drawing.Size(665, 443)
        Me.tlpMain.TabIndex = 0
        '
        'gcFormula_values
        '
        Me.tlpMain.SetColumnSpan(Me.gcFormula_values, 2)
        Me.gcFormula_values.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFormula_values.Location = New System.Drawing.Point(3, 3)
        Me.gcFormula_values.MainView = Me.gvFormula_values
        Me.gcFormula_values.Name = "gcFormula_values"
        Me.tlpMain.SetRowSpan(Me.gcFormula_values, 2)
        Me.gcFormula_values.Size = New System.Drawing.Size(659, 356)
        Me.gcFormula_values.TabIndex = 0
        Me.gcFormula_values.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFormula_values})
        '
        'gvFormula_values
        '
        Me.gvFormula_values.GridControl = Me.gcFormula_values
        Me.gvFormula_values.Name = "gvFormula_values"
        Me.gvFormula_values.OptionsView.ShowGroupPanel = False
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(335, 405)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(327, 35)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        '
        'btnEvaluate
        '
        Me.btnEvaluate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEvaluate.Location = New System.Drawing.Point(3, 405)
        Me.btnEvaluate.Name = "btnEvaluate"
        Me.btnEvaluate.Size = New System.Drawing.Size(326, 35)
        Me.btnEvaluate.TabIndex = 1
        Me.btnEvaluate.Text = "Evaluate"
        '
        'lblEvaluatedResult
        '
        Me.tlpMain.SetColumnSpan(Me.lblEvaluatedResult, 2)
        Me.lblEvaluatedResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEvaluatedResult.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaluatedResult.Location = New System.Drawing.Point(3, 362)
        Me.lblEvaluatedResult.Name = "lblEvaluatedResult"
        Me.lblEvaluatedResult.Size = New System.Drawing.Size(659, 40)
        Me.lblEvaluatedResult.TabIndex = 3
        Me.lblEvaluatedResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucFormula_test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "ucFormula_test"
        Me.Size = New System.Drawing.Size(668, 459)
        Me.tlpMain.ResumeLayout(False)
        CType(Me.gcFormula_values, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFormula_values, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents gcFormula_values As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFormula_values As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEvaluate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEvaluatedResult As Label
End Class
