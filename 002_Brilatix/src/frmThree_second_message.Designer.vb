<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmThree_second_message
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
        Me.components = New System.ComponentModel.Container()
        Me.tmrCount_three_seconds = New System.Windows.Forms.Timer(Me.components)
        Me.lblThree_second_message_header = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.tmrFlash_warning = New System.Windows.Forms.Timer(Me.components)
        Me.tlpThree_second_message = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpThree_second_message.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrCount_three_seconds
        '
        '
        'lblThree_second_message_header
        '
        Me.lblThree_second_message_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblThree_second_message_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThree_second_message_header.Location = New System.Drawing.Point(3, 0)
        Me.lblThree_second_message_header.Name = "lblThree_second_message_header"
        Me.lblThree_second_message_header.Size = New System.Drawing.Size(500, 31)
        Me.lblThree_second_message_header.TabIndex = 1
        Me.lblThree_second_message_header.Text = "Three second message header"
        Me.lblThree_second_message_header.UseWaitCursor = True
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Location = New System.Drawing.Point(3, 31)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(500, 182)
        Me.lblMessage.TabIndex = 2
        Me.lblMessage.Text = "Label1"
        Me.lblMessage.UseWaitCursor = True
        '
        'tmrFlash_warning
        '
        '
        'tlpThree_second_message
        '
        Me.tlpThree_second_message.ColumnCount = 1
        Me.tlpThree_second_message.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpThree_second_message.Controls.Add(Me.lblMessage, 0, 1)
        Me.tlpThree_second_message.Controls.Add(Me.lblThree_second_message_header, 0, 0)
        Me.tlpThree_second_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpThree_second_message.Location = New System.Drawing.Point(0, 0)
        Me.tlpThree_second_message.Name = "tlpThree_second_message"
        Me.tlpThree_second_message.RowCount = 2
        Me.tlpThree_second_message.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpThree_second_message.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.tlpThree_second_message.Size = New System.Drawing.Size(506, 213)
        Me.tlpThree_second_message.TabIndex = 3
        Me.tlpThree_second_message.UseWaitCursor = True
        '
        'frmThree_second_message
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 213)
        Me.ControlBox = False
        Me.Controls.Add(Me.tlpThree_second_message)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmThree_second_message"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.UseWaitCursor = True
        Me.tlpThree_second_message.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tmrCount_three_seconds As Timer
    Friend WithEvents lblThree_second_message_header As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents tmrFlash_warning As Timer
    Friend WithEvents tlpThree_second_message As TableLayoutPanel
End Class
