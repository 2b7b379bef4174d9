<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScrap_difference_batch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScrap_difference_batch))
        Me.dgvScrap_difference = New System.Windows.Forms.DataGridView()
        Me.btnAccept_correction = New System.Windows.Forms.Button()
        Me.btnRevoke = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.gpbScrap_by_structure_head = New System.Windows.Forms.GroupBox()
        Me.picScrap_batch_difference = New System.Windows.Forms.PictureBox()
        Me.lblScrap_batch_diff_header = New System.Windows.Forms.Label()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpStart_date = New System.Windows.Forms.DateTimePicker()
        Me.dtpTo_date = New System.Windows.Forms.DateTimePicker()
        CType(Me.dgvScrap_difference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbScrap_by_structure_head.SuspendLayout()
        CType(Me.picScrap_batch_difference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvScrap_difference
        '
        Me.dgvScrap_difference.AllowUserToAddRows = False
        Me.dgvScrap_difference.AllowUserToDeleteRows = False
        Me.dgvScrap_difference.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvScrap_difference.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvScrap_difference.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvScrap_difference.Location = New System.Drawing.Point(1, 98)
        Me.dgvScrap_difference.Name = "dgvScrap_difference"
        Me.dgvScrap_difference.ReadOnly = True
        Me.dgvScrap_difference.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvScrap_difference.Size = New System.Drawing.Size(1052, 606)
        Me.dgvScrap_difference.TabIndex = 0
        '
        'btnAccept_correction
        '
        Me.btnAccept_correction.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccept_correction.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnAccept_correction.Location = New System.Drawing.Point(1059, 98)
        Me.btnAccept_correction.Name = "btnAccept_correction"
        Me.btnAccept_correction.Size = New System.Drawing.Size(210, 60)
        Me.btnAccept_correction.TabIndex = 1
        Me.btnAccept_correction.Text = "Korrigera"
        Me.btnAccept_correction.UseVisualStyleBackColor = True
        '
        'btnRevoke
        '
        Me.btnRevoke.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRevoke.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnRevoke.Location = New System.Drawing.Point(1059, 189)
        Me.btnRevoke.Name = "btnRevoke"
        Me.btnRevoke.Size = New System.Drawing.Size(210, 60)
        Me.btnRevoke.TabIndex = 2
        Me.btnRevoke.Text = "Makulera"
        Me.btnRevoke.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(1059, 644)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(220, 60)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Avbryt"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(1134, -14)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(149, 50)
        Me.picLogga.TabIndex = 78
        Me.picLogga.TabStop = False
        '
        'gpbScrap_by_structure_head
        '
        Me.gpbScrap_by_structure_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap_by_structure_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbScrap_by_structure_head.Controls.Add(Me.picScrap_batch_difference)
        Me.gpbScrap_by_structure_head.Controls.Add(Me.lblScrap_batch_diff_header)
        Me.gpbScrap_by_structure_head.Location = New System.Drawing.Point(1, 42)
        Me.gpbScrap_by_structure_head.Name = "gpbScrap_by_structure_head"
        Me.gpbScrap_by_structure_head.Size = New System.Drawing.Size(1278, 40)
        Me.gpbScrap_by_structure_head.TabIndex = 76
        Me.gpbScrap_by_structure_head.TabStop = False
        '
        'picScrap_batch_difference
        '
        Me.picScrap_batch_difference.Image = CType(resources.GetObject("picScrap_batch_difference.Image"), System.Drawing.Image)
        Me.picScrap_batch_difference.Location = New System.Drawing.Point(8, 12)
        Me.picScrap_batch_difference.Name = "picScrap_batch_difference"
        Me.picScrap_batch_difference.Size = New System.Drawing.Size(30, 28)
        Me.picScrap_batch_difference.TabIndex = 1
        Me.picScrap_batch_difference.TabStop = False
        '
        'lblScrap_batch_diff_header
        '
        Me.lblScrap_batch_diff_header.AutoSize = True
        Me.lblScrap_batch_diff_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_batch_diff_header.Location = New System.Drawing.Point(34, 12)
        Me.lblScrap_batch_diff_header.Name = "lblScrap_batch_diff_header"
        Me.lblScrap_batch_diff_header.Size = New System.Drawing.Size(268, 24)
        Me.lblScrap_batch_diff_header.TabIndex = 0
        Me.lblScrap_batch_diff_header.Text = "Kassation via batchdifferens"
        '
        'picTop
        '
        Me.picTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(1, 1)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1258, 35)
        Me.picTop.TabIndex = 77
        Me.picTop.TabStop = False
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSearch.Location = New System.Drawing.Point(1059, 438)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(220, 60)
        Me.btnSearch.TabIndex = 79
        Me.btnSearch.Text = "Sök"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(1059, 293)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 20)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Från och med datum"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(1059, 360)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 20)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Till och med datum"
        '
        'dtpStart_date
        '
        Me.dtpStart_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpStart_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtpStart_date.Location = New System.Drawing.Point(1059, 316)
        Me.dtpStart_date.Name = "dtpStart_date"
        Me.dtpStart_date.Size = New System.Drawing.Size(220, 26)
        Me.dtpStart_date.TabIndex = 84
        '
        'dtpTo_date
        '
        Me.dtpTo_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpTo_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo_date.Location = New System.Drawing.Point(1059, 383)
        Me.dtpTo_date.Name = "dtpTo_date"
        Me.dtpTo_date.Size = New System.Drawing.Size(220, 26)
        Me.dtpTo_date.TabIndex = 85
        '
        'frmScrap_difference_batch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 716)
        Me.Controls.Add(Me.dtpTo_date)
        Me.Controls.Add(Me.dtpStart_date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.gpbScrap_by_structure_head)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRevoke)
        Me.Controls.Add(Me.btnAccept_correction)
        Me.Controls.Add(Me.dgvScrap_difference)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmScrap_difference_batch"
        Me.Text = "frmScrap_difference_batch"
        CType(Me.dgvScrap_difference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbScrap_by_structure_head.ResumeLayout(False)
        Me.gpbScrap_by_structure_head.PerformLayout()
        CType(Me.picScrap_batch_difference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvScrap_difference As DataGridView
    Friend WithEvents btnAccept_correction As Button
    Friend WithEvents btnRevoke As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents gpbScrap_by_structure_head As GroupBox
    Friend WithEvents picScrap_batch_difference As PictureBox
    Friend WithEvents lblScrap_batch_diff_header As Label
    Friend WithEvents picTop As PictureBox
    Friend WithEvents btnSearch As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpStart_date As DateTimePicker
    Friend WithEvents dtpTo_date As DateTimePicker
End Class
