<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInteger_tag_input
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
        Me.tblpPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.teTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.tblpPanel.SuspendLayout()
        CType(Me.teTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpPanel
        '
        Me.tblpPanel.ColumnCount = 2
        Me.tblpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblpPanel.Controls.Add(Me.lblLabel, 0, 0)
        Me.tblpPanel.Controls.Add(Me.teTextEdit, 1, 0)
        Me.tblpPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpPanel.Location = New System.Drawing.Point(0, 0)
        Me.tblpPanel.Name = "tblpPanel"
        Me.tblpPanel.RowCount = 1
        Me.tblpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpPanel.Size = New System.Drawing.Size(350, 50)
        Me.tblpPanel.TabIndex = 2
        '
        'lblLabel
        '
        Me.lblLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLabel.Location = New System.Drawing.Point(3, 0)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(194, 20)
        Me.lblLabel.TabIndex = 0
        Me.lblLabel.Text = "Label"
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'teTextEdit
        '
        Me.teTextEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.teTextEdit.Location = New System.Drawing.Point(203, 3)
        Me.teTextEdit.Name = "teTextEdit"
        Me.teTextEdit.Size = New System.Drawing.Size(144, 20)
        Me.teTextEdit.TabIndex = 1
        '
        'ucInteger_tag_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpPanel)
        Me.Name = "ucInteger_tag_input"
        Me.Size = New System.Drawing.Size(350, 50)
        Me.tblpPanel.ResumeLayout(False)
        CType(Me.teTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpPanel As TableLayoutPanel
    Friend WithEvents lblLabel As Label
    Friend WithEvents teTextEdit As DevExpress.XtraEditors.TextEdit
End Class
