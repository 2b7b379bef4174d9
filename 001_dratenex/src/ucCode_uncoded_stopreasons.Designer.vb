<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCode_uncoded_stopreasons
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
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tpStopreason_groups = New System.Windows.Forms.TabPage()
        Me.gcStopreason_groups = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tpStopreason_codes = New System.Windows.Forms.TabPage()
        Me.tpStopreason_text = New System.Windows.Forms.TabPage()
        Me.gcStopreasons = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabpStopreason_history = New System.Windows.Forms.TabPage()
        Me.meStopreason_text = New DevExpress.XtraEditors.MemoEdit()
        Me.gcStopreason_history = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tcMain.SuspendLayout()
        Me.tpStopreason_groups.SuspendLayout()
        CType(Me.gcStopreason_groups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpStopreason_codes.SuspendLayout()
        Me.tpStopreason_text.SuspendLayout()
        CType(Me.gcStopreasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStopreason_history.SuspendLayout()
        CType(Me.meStopreason_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStopreason_history, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcMain
        '
        Me.tcMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tcMain.Controls.Add(Me.tpStopreason_groups)
        Me.tcMain.Controls.Add(Me.tpStopreason_codes)
        Me.tcMain.Controls.Add(Me.tpStopreason_text)
        Me.tcMain.Controls.Add(Me.tabpStopreason_history)
        Me.tcMain.Location = New System.Drawing.Point(0, 3)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(576, 477)
        Me.tcMain.TabIndex = 0
        '
        'tpStopreason_groups
        '
        Me.tpStopreason_groups.Controls.Add(Me.gcStopreason_groups)
        Me.tpStopreason_groups.Location = New System.Drawing.Point(4, 22)
        Me.tpStopreason_groups.Name = "tpStopreason_groups"
        Me.tpStopreason_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tpStopreason_groups.Size = New System.Drawing.Size(568, 451)
        Me.tpStopreason_groups.TabIndex = 0
        Me.tpStopreason_groups.Text = "Stopreason_groups"
        Me.tpStopreason_groups.UseVisualStyleBackColor = True
        '
        'gcStopreason_groups
        '
        Me.gcStopreason_groups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcStopreason_groups.Location = New System.Drawing.Point(6, 6)
        Me.gcStopreason_groups.MainView = Me.GridView1
        Me.gcStopreason_groups.Name = "gcStopreason_groups"
        Me.gcStopreason_groups.Size = New System.Drawing.Size(559, 439)
        Me.gcStopreason_groups.TabIndex = 0
        Me.gcStopreason_groups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcStopreason_groups
        Me.GridView1.Name = "GridView1"
        '
        'tpStopreason_codes
        '
        Me.tpStopreason_codes.Controls.Add(Me.gcStopreasons)
        Me.tpStopreason_codes.Location = New System.Drawing.Point(4, 22)
        Me.tpStopreason_codes.Name = "tpStopreason_codes"
        Me.tpStopreason_codes.Padding = New System.Windows.Forms.Padding(3)
        Me.tpStopreason_codes.Size = New System.Drawing.Size(568, 451)
        Me.tpStopreason_codes.TabIndex = 1
        Me.tpStopreason_codes.Text = "Stopreason_codes"
        Me.tpStopreason_codes.UseVisualStyleBackColor = True
        '
        'tpStopreason_text
        '
        Me.tpStopreason_text.Controls.Add(Me.meStopreason_text)
        Me.tpStopreason_text.Location = New System.Drawing.Point(4, 22)
        Me.tpStopreason_text.Name = "tpStopreason_text"
        Me.tpStopreason_text.Size = New System.Drawing.Size(568, 451)
        Me.tpStopreason_text.TabIndex = 2
        Me.tpStopreason_text.Text = "Stopreason_text"
        Me.tpStopreason_text.UseVisualStyleBackColor = True
        '
        'gcStopreasons
        '
        Me.gcStopreasons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcStopreasons.Location = New System.Drawing.Point(6, 6)
        Me.gcStopreasons.MainView = Me.GridView2
        Me.gcStopreasons.Name = "gcStopreasons"
        Me.gcStopreasons.Size = New System.Drawing.Size(556, 439)
        Me.gcStopreasons.TabIndex = 0
        Me.gcStopreasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcStopreasons
        Me.GridView2.Name = "GridView2"
        '
        'tabpStopreason_history
        '
        Me.tabpStopreason_history.Controls.Add(Me.gcStopreason_history)
        Me.tabpStopreason_history.Location = New System.Drawing.Point(4, 22)
        Me.tabpStopreason_history.Name = "tabpStopreason_history"
        Me.tabpStopreason_history.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStopreason_history.Size = New System.Drawing.Size(568, 451)
        Me.tabpStopreason_history.TabIndex = 3
        Me.tabpStopreason_history.Text = "Stopreason history"
        Me.tabpStopreason_history.UseVisualStyleBackColor = True
        '
        'meStopreason_text
        '
        Me.meStopreason_text.Location = New System.Drawing.Point(3, 20)
        Me.meStopreason_text.Name = "meStopreason_text"
        Me.meStopreason_text.Properties.ReadOnly = True
        Me.meStopreason_text.Size = New System.Drawing.Size(562, 364)
        Me.meStopreason_text.TabIndex = 0
        '
        'gcStopreason_history
        '
        Me.gcStopreason_history.Location = New System.Drawing.Point(6, 6)
        Me.gcStopreason_history.MainView = Me.GridView3
        Me.gcStopreason_history.Name = "gcStopreason_history"
        Me.gcStopreason_history.Size = New System.Drawing.Size(556, 439)
        Me.gcStopreason_history.TabIndex = 0
        Me.gcStopreason_history.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcStopreason_history
        Me.GridView3.Name = "GridView3"
        '
        'ucCode_uncoded_stopreasons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tcMain)
        Me.Name = "ucCode_uncoded_stopreasons"
        Me.Size = New System.Drawing.Size(593, 495)
        Me.tcMain.ResumeLayout(False)
        Me.tpStopreason_groups.ResumeLayout(False)
        CType(Me.gcStopreason_groups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpStopreason_codes.ResumeLayout(False)
        Me.tpStopreason_text.ResumeLayout(False)
        CType(Me.gcStopreasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopreason_history.ResumeLayout(False)
        CType(Me.meStopreason_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStopreason_history, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tcMain As TabControl
    Friend WithEvents tpStopreason_groups As TabPage
    Friend WithEvents tpStopreason_codes As TabPage
    Friend WithEvents tpStopreason_text As TabPage
    Friend WithEvents gcStopreason_groups As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcStopreasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabpStopreason_history As System.Windows.Forms.TabPage
    Friend WithEvents meStopreason_text As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents gcStopreason_history As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
