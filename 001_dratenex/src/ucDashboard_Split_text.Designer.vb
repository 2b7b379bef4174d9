<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucDashboard_Split_text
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
        Me.components = New System.ComponentModel.Container()
        Me.scSplitter = New System.Windows.Forms.SplitContainer()
        Me.gcLeft = New DevExpress.XtraEditors.GroupControl()
        Me.lblText_left = New System.Windows.Forms.Label()
        Me.gcRight = New DevExpress.XtraEditors.GroupControl()
        Me.lblText_right_2 = New System.Windows.Forms.Label()
        Me.lblText_right_1 = New System.Windows.Forms.Label()
        Me.tmrWarnIfNoStopReason = New System.Windows.Forms.Timer(Me.components)
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplitter.Panel1.SuspendLayout()
        Me.scSplitter.Panel2.SuspendLayout()
        Me.scSplitter.SuspendLayout()
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLeft.SuspendLayout()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'scSplitter
        '
        Me.scSplitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scSplitter.Location = New System.Drawing.Point(0, 0)
        Me.scSplitter.Margin = New System.Windows.Forms.Padding(0)
        Me.scSplitter.Name = "scSplitter"
        '
        'scSplitter.Panel1
        '
        Me.scSplitter.Panel1.Controls.Add(Me.gcLeft)
        '
        'scSplitter.Panel2
        '
        Me.scSplitter.Panel2.Controls.Add(Me.gcRight)
        Me.scSplitter.Size = New System.Drawing.Size(1398, 811)
        Me.scSplitter.SplitterDistance = 654
        Me.scSplitter.TabIndex = 0
        '
        'gcLeft
        '
        Me.gcLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gcLeft.Controls.Add(Me.lblText_left)
        Me.gcLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLeft.Location = New System.Drawing.Point(0, 0)
        Me.gcLeft.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.gcLeft.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.gcLeft.Name = "gcLeft"
        Me.gcLeft.Size = New System.Drawing.Size(654, 811)
        Me.gcLeft.TabIndex = 1
        Me.gcLeft.Text = "GroupControl1"
        '
        'lblText_left
        '
        Me.lblText_left.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblText_left.AutoSize = True
        Me.lblText_left.Location = New System.Drawing.Point(296, 396)
        Me.lblText_left.Name = "lblText_left"
        Me.lblText_left.Size = New System.Drawing.Size(46, 13)
        Me.lblText_left.TabIndex = 1
        Me.lblText_left.Text = "text left"
        Me.lblText_left.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'gcRight
        '
        Me.gcRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gcRight.Controls.Add(Me.lblText_right_2)
        Me.gcRight.Controls.Add(Me.lblText_right_1)
        Me.gcRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRight.Location = New System.Drawing.Point(0, 0)
        Me.gcRight.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.gcRight.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcRight.Margin = New System.Windows.Forms.Padding(0)
        Me.gcRight.Name = "gcRight"
        Me.gcRight.Size = New System.Drawing.Size(740, 811)
        Me.gcRight.TabIndex = 0
        Me.gcRight.Text = "GroupControl2"
        '
        'lblText_right_2
        '
        Me.lblText_right_2.AutoSize = True
        Me.lblText_right_2.Location = New System.Drawing.Point(342, 370)
        Me.lblText_right_2.Name = "lblText_right_2"
        Me.lblText_right_2.Size = New System.Drawing.Size(61, 13)
        Me.lblText_right_2.TabIndex = 1
        Me.lblText_right_2.Text = "text right 2"
        '
        'lblText_right_1
        '
        Me.lblText_right_1.AutoSize = True
        Me.lblText_right_1.Location = New System.Drawing.Point(342, 357)
        Me.lblText_right_1.Name = "lblText_right_1"
        Me.lblText_right_1.Size = New System.Drawing.Size(61, 13)
        Me.lblText_right_1.TabIndex = 0
        Me.lblText_right_1.Text = "text right 1"
        Me.lblText_right_1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tmrWarnIfNoStopReason
        '
        Me.tmrWarnIfNoStopReason.Interval = 1000
        '
        'ucDashboard_Split_text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.scSplitter)
        Me.Name = "ucDashboard_Split_text"
        Me.Size = New System.Drawing.Size(1398, 811)
        Me.scSplitter.Panel1.ResumeLayout(False)
        Me.scSplitter.Panel2.ResumeLayout(False)
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplitter.ResumeLayout(False)
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcLeft.ResumeLayout(False)
        Me.gcLeft.PerformLayout()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRight.ResumeLayout(False)
        Me.gcRight.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents scSplitter As Windows.Forms.SplitContainer
    Friend WithEvents lblText_right_1 As Windows.Forms.Label
    Friend WithEvents lblText_right_2 As Windows.Forms.Label
    Friend WithEvents gcLeft As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcRight As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblText_left As Windows.Forms.Label
    Friend WithEvents tmrWarnIfNoStopReason As Windows.Forms.Timer
End Class
