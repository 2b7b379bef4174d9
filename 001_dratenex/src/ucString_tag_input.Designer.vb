<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucString_tag_input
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
        Me.tbxText = New System.Windows.Forms.TextBox()
        Me.tblpPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpPanel
        '
        Me.tblpPanel.ColumnCount = 2
        Me.tblpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblpPanel.Controls.Add(Me.lblLabel, 0, 0)
        Me.tblpPanel.Controls.Add(Me.tbxText, 1, 0)
        Me.tblpPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpPanel.Location = New System.Drawing.Point(0, 0)
        Me.tblpPanel.Name = "tblpPanel"
        Me.tblpPanel.RowCount = 1
        Me.tblpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpPanel.Size = New System.Drawing.Size(350, 50)
        Me.tblpPanel.TabIndex = 0
        '
        'lblLabel
        '
        Me.lblLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLabel.Location = New System.Drawing.Point(3, 0)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(194, 23)
        Me.lblLabel.TabIndex = 0
        Me.lblLabel.Text = "Label"
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxText
        '
        Me.tbxText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxText.Location = New System.Drawing.Point(203, 3)
        Me.tbxText.Name = "tbxText"
        Me.tbxText.Size = New System.Drawing.Size(144, 20)
        Me.tbxText.TabIndex = 1
        '
        'ucString_tag_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpPanel)
        Me.Name = "ucString_tag_input"
        Me.Size = New System.Drawing.Size(350, 50)
        Me.tblpPanel.ResumeLayout(False)
        Me.tblpPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpPanel As TableLayoutPanel
    Friend WithEvents lblLabel As Label
    Friend WithEvents tbxText As TextBox
End Class
