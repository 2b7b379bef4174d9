<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArticleQuery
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArticleQuery))
        Me.tabArticlePlanning = New System.Windows.Forms.TabControl()
        Me.tabpPlanning = New System.Windows.Forms.TabPage()
        Me.dgvPlanning = New System.Windows.Forms.DataGridView()
        Me.tabpStorageLog = New System.Windows.Forms.TabPage()
        Me.dgvStorageView = New System.Windows.Forms.DataGridView()
        Me.lblPartNo = New System.Windows.Forms.Label()
        Me.gbHeader = New System.Windows.Forms.GroupBox()
        Me.btnArticleQuery_abort = New System.Windows.Forms.Button()
        Me.lblPartDesc = New System.Windows.Forms.Label()
        Me.cbPartNo = New System.Windows.Forms.ComboBox()
        Me.lbleTouch_font = New System.Windows.Forms.Label()
        Me.lblClient_font = New System.Windows.Forms.Label()
        Me.tabArticlePlanning.SuspendLayout()
        Me.tabpPlanning.SuspendLayout()
        CType(Me.dgvPlanning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStorageLog.SuspendLayout()
        CType(Me.dgvStorageView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabArticlePlanning
        '
        Me.tabArticlePlanning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabArticlePlanning.Controls.Add(Me.tabpPlanning)
        Me.tabArticlePlanning.Controls.Add(Me.tabpStorageLog)
        Me.tabArticlePlanning.Location = New System.Drawing.Point(0, 77)
        Me.tabArticlePlanning.Name = "tabArticlePlanning"
        Me.tabArticlePlanning.SelectedIndex = 0
        Me.tabArticlePlanning.Size = New System.Drawing.Size(1002, 612)
        Me.tabArticlePlanning.TabIndex = 0
        '
        'tabpPlanning
        '
        Me.tabpPlanning.BackColor = System.Drawing.SystemColors.Control
        Me.tabpPlanning.Controls.Add(Me.dgvPlanning)
        Me.tabpPlanning.Location = New System.Drawing.Point(4, 22)
        Me.tabpPlanning.Name = "tabpPlanning"
        Me.tabpPlanning.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPlanning.Size = New System.Drawing.Size(994, 586)
        Me.tabpPlanning.TabIndex = 0
        Me.tabpPlanning.Text = "Planering"
        '
        'dgvPlanning
        '
        Me.dgvPlanning.AllowUserToAddRows = False
        Me.dgvPlanning.AllowUserToDeleteRows = False
        Me.dgvPlanning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvPlanning.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPlanning.Location = New System.Drawing.Point(3, 3)
        Me.dgvPlanning.Name = "dgvPlanning"
        Me.dgvPlanning.ReadOnly = True
        Me.dgvPlanning.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPlanning.Size = New System.Drawing.Size(987, 562)
        Me.dgvPlanning.TabIndex = 0
        '
        'tabpStorageLog
        '
        Me.tabpStorageLog.BackColor = System.Drawing.SystemColors.Control
        Me.tabpStorageLog.Controls.Add(Me.dgvStorageView)
        Me.tabpStorageLog.Location = New System.Drawing.Point(4, 22)
        Me.tabpStorageLog.Name = "tabpStorageLog"
        Me.tabpStorageLog.Size = New System.Drawing.Size(994, 586)
        Me.tabpStorageLog.TabIndex = 1
        Me.tabpStorageLog.Text = "Lagerlogg"
        '
        'dgvStorageView
        '
        Me.dgvStorageView.AllowUserToAddRows = False
        Me.dgvStorageView.AllowUserToDeleteRows = False
        Me.dgvStorageView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvStorageView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStorageView.Location = New System.Drawing.Point(3, 3)
        Me.dgvStorageView.Name = "dgvStorageView"
        Me.dgvStorageView.ReadOnly = True
        Me.dgvStorageView.Size = New System.Drawing.Size(987, 556)
        Me.dgvStorageView.TabIndex = 0
        '
        'lblPartNo
        '
        Me.lblPartNo.AutoSize = True
        Me.lblPartNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartNo.Location = New System.Drawing.Point(6, 16)
        Me.lblPartNo.Name = "lblPartNo"
        Me.lblPartNo.Size = New System.Drawing.Size(50, 16)
        Me.lblPartNo.TabIndex = 2
        Me.lblPartNo.Text = "PartNo"
        '
        'gbHeader
        '
        Me.gbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbHeader.Controls.Add(Me.btnArticleQuery_abort)
        Me.gbHeader.Controls.Add(Me.lblPartDesc)
        Me.gbHeader.Controls.Add(Me.cbPartNo)
        Me.gbHeader.Controls.Add(Me.lblPartNo)
        Me.gbHeader.Location = New System.Drawing.Point(4, 4)
        Me.gbHeader.Name = "gbHeader"
        Me.gbHeader.Size = New System.Drawing.Size(998, 59)
        Me.gbHeader.TabIndex = 3
        Me.gbHeader.TabStop = False
        '
        'btnArticleQuery_abort
        '
        Me.btnArticleQuery_abort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnArticleQuery_abort.Location = New System.Drawing.Point(854, 19)
        Me.btnArticleQuery_abort.Name = "btnArticleQuery_abort"
        Me.btnArticleQuery_abort.Size = New System.Drawing.Size(136, 32)
        Me.btnArticleQuery_abort.TabIndex = 5
        Me.btnArticleQuery_abort.Text = "Avbryt"
        Me.btnArticleQuery_abort.UseVisualStyleBackColor = True
        '
        'lblPartDesc
        '
        Me.lblPartDesc.AutoSize = True
        Me.lblPartDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartDesc.Location = New System.Drawing.Point(353, 16)
        Me.lblPartDesc.Name = "lblPartDesc"
        Me.lblPartDesc.Size = New System.Drawing.Size(64, 16)
        Me.lblPartDesc.TabIndex = 4
        Me.lblPartDesc.Text = "PartDesc"
        '
        'cbPartNo
        '
        Me.cbPartNo.FormattingEnabled = True
        Me.cbPartNo.Location = New System.Drawing.Point(71, 15)
        Me.cbPartNo.Name = "cbPartNo"
        Me.cbPartNo.Size = New System.Drawing.Size(276, 21)
        Me.cbPartNo.TabIndex = 3
        '
        'lbleTouch_font
        '
        Me.lbleTouch_font.AutoSize = True
        Me.lbleTouch_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_font.Location = New System.Drawing.Point(1165, 60)
        Me.lbleTouch_font.Name = "lbleTouch_font"
        Me.lbleTouch_font.Size = New System.Drawing.Size(158, 29)
        Me.lbleTouch_font.TabIndex = 1
        Me.lbleTouch_font.Text = "eTouch_font"
        Me.lbleTouch_font.Visible = False
        '
        'lblClient_font
        '
        Me.lblClient_font.AutoSize = True
        Me.lblClient_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient_font.Location = New System.Drawing.Point(1165, 102)
        Me.lblClient_font.Name = "lblClient_font"
        Me.lblClient_font.Size = New System.Drawing.Size(78, 18)
        Me.lblClient_font.TabIndex = 4
        Me.lblClient_font.Text = "Client_font"
        Me.lblClient_font.Visible = False
        '
        'frmArticleQuery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 701)
        Me.Controls.Add(Me.lblClient_font)
        Me.Controls.Add(Me.lbleTouch_font)
        Me.Controls.Add(Me.gbHeader)
        Me.Controls.Add(Me.tabArticlePlanning)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmArticleQuery"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Artikelfråga"
        Me.tabArticlePlanning.ResumeLayout(False)
        Me.tabpPlanning.ResumeLayout(False)
        CType(Me.dgvPlanning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStorageLog.ResumeLayout(False)
        CType(Me.dgvStorageView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbHeader.ResumeLayout(False)
        Me.gbHeader.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabArticlePlanning As TabControl
    Friend WithEvents tabpPlanning As TabPage
    Friend WithEvents lblPartNo As Label
    Friend WithEvents gbHeader As GroupBox
    Friend WithEvents dgvPlanning As DataGridView
    Friend WithEvents cbPartNo As ComboBox
    Friend WithEvents lblPartDesc As Label
    Friend WithEvents tabpStorageLog As TabPage
    Friend WithEvents dgvStorageView As DataGridView
    Friend WithEvents lbleTouch_font As Label
    Friend WithEvents lblClient_font As Label
    Friend WithEvents btnArticleQuery_abort As Button
End Class
