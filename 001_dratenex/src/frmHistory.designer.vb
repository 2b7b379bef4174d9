<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmHistory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHistory))
        Me.tabHistory = New System.Windows.Forms.TabControl()
        Me.tabpHistory = New System.Windows.Forms.TabPage()
        Me.gpbHistory = New System.Windows.Forms.GroupBox()
        Me.btnHistory_cancel = New System.Windows.Forms.Button()
        Me.dgvHistory = New System.Windows.Forms.DataGridView()
        Me.gpbHistory_head = New System.Windows.Forms.GroupBox()
        Me.picHistory = New System.Windows.Forms.PictureBox()
        Me.lblHistory_head = New System.Windows.Forms.Label()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.tabHistory.SuspendLayout()
        Me.tabpHistory.SuspendLayout()
        Me.gpbHistory.SuspendLayout()
        CType(Me.dgvHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHistory_head.SuspendLayout()
        CType(Me.picHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabHistory
        '
        Me.tabHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabHistory.Controls.Add(Me.tabpHistory)
        Me.tabHistory.Location = New System.Drawing.Point(0, 13)
        Me.tabHistory.Multiline = True
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.SelectedIndex = 0
        Me.tabHistory.Size = New System.Drawing.Size(1023, 705)
        Me.tabHistory.TabIndex = 13
        Me.tabHistory.TabStop = False
        '
        'tabpHistory
        '
        Me.tabpHistory.Controls.Add(Me.gpbHistory)
        Me.tabpHistory.Controls.Add(Me.gpbHistory_head)
        Me.tabpHistory.Location = New System.Drawing.Point(4, 22)
        Me.tabpHistory.Name = "tabpHistory"
        Me.tabpHistory.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpHistory.Size = New System.Drawing.Size(1015, 679)
        Me.tabpHistory.TabIndex = 0
        Me.tabpHistory.Text = "History"
        Me.tabpHistory.UseVisualStyleBackColor = True
        '
        'gpbHistory
        '
        Me.gpbHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbHistory.BackColor = System.Drawing.Color.Transparent
        Me.gpbHistory.Controls.Add(Me.btnHistory_cancel)
        Me.gpbHistory.Controls.Add(Me.dgvHistory)
        Me.gpbHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbHistory.Location = New System.Drawing.Point(3, 39)
        Me.gpbHistory.Name = "gpbHistory"
        Me.gpbHistory.Size = New System.Drawing.Size(1003, 637)
        Me.gpbHistory.TabIndex = 70
        Me.gpbHistory.TabStop = False
        '
        'btnHistory_cancel
        '
        Me.btnHistory_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHistory_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHistory_cancel.Location = New System.Drawing.Point(844, 568)
        Me.btnHistory_cancel.Name = "btnHistory_cancel"
        Me.btnHistory_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnHistory_cancel.TabIndex = 108
        Me.btnHistory_cancel.Text = "Avbryt"
        Me.btnHistory_cancel.UseVisualStyleBackColor = True
        '
        'dgvHistory
        '
        Me.dgvHistory.AllowUserToAddRows = False
        Me.dgvHistory.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvHistory.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvHistory.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Narrow", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvHistory.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvHistory.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvHistory.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvHistory.Location = New System.Drawing.Point(6, 19)
        Me.dgvHistory.MultiSelect = False
        Me.dgvHistory.Name = "dgvHistory"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvHistory.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvHistory.RowHeadersVisible = False
        Me.dgvHistory.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvHistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHistory.Size = New System.Drawing.Size(991, 543)
        Me.dgvHistory.TabIndex = 74
        Me.dgvHistory.TabStop = False
        '
        'gpbHistory_head
        '
        Me.gpbHistory_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHistory_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbHistory_head.Controls.Add(Me.picHistory)
        Me.gpbHistory_head.Controls.Add(Me.lblHistory_head)
        Me.gpbHistory_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbHistory_head.Name = "gpbHistory_head"
        Me.gpbHistory_head.Size = New System.Drawing.Size(1003, 40)
        Me.gpbHistory_head.TabIndex = 69
        Me.gpbHistory_head.TabStop = False
        '
        'picHistory
        '
        Me.picHistory.Image = CType(resources.GetObject("picHistory.Image"), System.Drawing.Image)
        Me.picHistory.Location = New System.Drawing.Point(8, 12)
        Me.picHistory.Name = "picHistory"
        Me.picHistory.Size = New System.Drawing.Size(30, 28)
        Me.picHistory.TabIndex = 1
        Me.picHistory.TabStop = False
        '
        'lblHistory_head
        '
        Me.lblHistory_head.AutoSize = True
        Me.lblHistory_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHistory_head.Location = New System.Drawing.Point(34, 12)
        Me.lblHistory_head.Name = "lblHistory_head"
        Me.lblHistory_head.Size = New System.Drawing.Size(79, 24)
        Me.lblHistory_head.TabIndex = 0
        Me.lblHistory_head.Text = "Historik"
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1029, 35)
        Me.picTop.TabIndex = 75
        Me.picTop.TabStop = False
        '
        'frmHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 719)
        Me.Controls.Add(Me.tabHistory)
        Me.Controls.Add(Me.picTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHistory"
        Me.Text = "Historik"
        Me.tabHistory.ResumeLayout(False)
        Me.tabpHistory.ResumeLayout(False)
        Me.gpbHistory.ResumeLayout(False)
        CType(Me.dgvHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHistory_head.ResumeLayout(False)
        Me.gpbHistory_head.PerformLayout()
        CType(Me.picHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabHistory As TabControl
    Friend WithEvents tabpHistory As TabPage
    Friend WithEvents gpbHistory As GroupBox
    Friend WithEvents gpbHistory_head As GroupBox
    Friend WithEvents picHistory As PictureBox
    Friend WithEvents lblHistory_head As Label
    Friend WithEvents picTop As PictureBox
    Friend WithEvents dgvHistory As DataGridView
    Friend WithEvents btnHistory_cancel As Button
End Class
