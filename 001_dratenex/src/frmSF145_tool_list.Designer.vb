<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF145_tool_list
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF145_tool_list))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.gpbSF114_header = New System.Windows.Forms.GroupBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.lblSF145_main_header = New System.Windows.Forms.Label()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpTool_list = New System.Windows.Forms.TableLayoutPanel()
        Me.gcInserts = New DevExpress.XtraGrid.GridControl()
        Me.gvInserts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnApprove = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbApprove = New System.Windows.Forms.GroupBox()
        Me.txtEmployee_sign = New System.Windows.Forms.TextBox()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSF114_header.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpTool_list.SuspendLayout()
        CType(Me.gcInserts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInserts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbApprove.SuspendLayout()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(-2, -1)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(862, 35)
        Me.picTop.TabIndex = 75
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(857, -16)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 76
        Me.picLogga.TabStop = False
        '
        'gpbSF114_header
        '
        Me.gpbSF114_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSF114_header.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF114_header.Controls.Add(Me.PictureBox10)
        Me.gpbSF114_header.Controls.Add(Me.lblSF145_main_header)
        Me.gpbSF114_header.Location = New System.Drawing.Point(12, 40)
        Me.gpbSF114_header.Name = "gpbSF114_header"
        Me.gpbSF114_header.Size = New System.Drawing.Size(984, 40)
        Me.gpbSF114_header.TabIndex = 142
        Me.gpbSF114_header.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(6, 11)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(30, 25)
        Me.PictureBox10.TabIndex = 74
        Me.PictureBox10.TabStop = False
        '
        'lblSF145_main_header
        '
        Me.lblSF145_main_header.AutoSize = True
        Me.lblSF145_main_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF145_main_header.Location = New System.Drawing.Point(34, 12)
        Me.lblSF145_main_header.Name = "lblSF145_main_header"
        Me.lblSF145_main_header.Size = New System.Drawing.Size(83, 24)
        Me.lblSF145_main_header.TabIndex = 0
        Me.lblSF145_main_header.Text = "Tool list"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(869, 434)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(127, 37)
        Me.btnClose.TabIndex = 143
        Me.btnClose.Text = "Close"
        '
        'tlpTool_list
        '
        Me.tlpTool_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpTool_list.ColumnCount = 1
        Me.tlpTool_list.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTool_list.Controls.Add(Me.gcInserts, 0, 1)
        Me.tlpTool_list.Location = New System.Drawing.Point(15, 88)
        Me.tlpTool_list.Name = "tlpTool_list"
        Me.tlpTool_list.RowCount = 2
        Me.tlpTool_list.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.tlpTool_list.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTool_list.Size = New System.Drawing.Size(980, 337)
        Me.tlpTool_list.TabIndex = 144
        '
        'gcInserts
        '
        Me.gcInserts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInserts.Location = New System.Drawing.Point(3, 272)
        Me.gcInserts.MainView = Me.gvInserts
        Me.gcInserts.Name = "gcInserts"
        Me.gcInserts.Size = New System.Drawing.Size(974, 62)
        Me.gcInserts.TabIndex = 0
        Me.gcInserts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInserts})
        '
        'gvInserts
        '
        Me.gvInserts.GridControl = Me.gcInserts
        Me.gvInserts.Name = "gvInserts"
        Me.gvInserts.OptionsLayout.StoreAllOptions = True
        Me.gvInserts.OptionsLayout.StoreAppearance = True
        Me.gvInserts.OptionsLayout.StoreFormatRules = True
        Me.gvInserts.OptionsView.ShowGroupPanel = False
        '
        'btnApprove
        '
        Me.btnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApprove.Location = New System.Drawing.Point(214, 10)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(127, 37)
        Me.btnApprove.TabIndex = 145
        Me.btnApprove.Text = "Approve"
        '
        'gpbApprove
        '
        Me.gpbApprove.Controls.Add(Me.txtEmployee_sign)
        Me.gpbApprove.Controls.Add(Me.btnApprove)
        Me.gpbApprove.Location = New System.Drawing.Point(206, 431)
        Me.gpbApprove.Name = "gpbApprove"
        Me.gpbApprove.Size = New System.Drawing.Size(347, 53)
        Me.gpbApprove.TabIndex = 146
        Me.gpbApprove.TabStop = False
        Me.gpbApprove.Text = "Approve"
        '
        'txtEmployee_sign
        '
        Me.txtEmployee_sign.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtEmployee_sign.Location = New System.Drawing.Point(6, 18)
        Me.txtEmployee_sign.Name = "txtEmployee_sign"
        Me.txtEmployee_sign.Size = New System.Drawing.Size(189, 29)
        Me.txtEmployee_sign.TabIndex = 146
        '
        'frmSF145_tool_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 483)
        Me.Controls.Add(Me.gpbApprove)
        Me.Controls.Add(Me.tlpTool_list)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gpbSF114_header)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF145_tool_list"
        Me.Text = "frmSF145_tool_list"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSF114_header.ResumeLayout(False)
        Me.gpbSF114_header.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpTool_list.ResumeLayout(False)
        CType(Me.gcInserts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInserts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbApprove.ResumeLayout(False)
        Me.gpbApprove.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents gpbSF114_header As GroupBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents lblSF145_main_header As Label
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpTool_list As TableLayoutPanel
    Friend WithEvents btnApprove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbApprove As GroupBox
    Friend WithEvents txtEmployee_sign As TextBox
    Friend WithEvents gcInserts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInserts As DevExpress.XtraGrid.Views.Grid.GridView
End Class
