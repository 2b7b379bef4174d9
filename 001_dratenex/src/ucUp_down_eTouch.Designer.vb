<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUp_down_eTouch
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucUp_down_eTouch))
        Me.tlpUp_down = New System.Windows.Forms.TableLayoutPanel()
        Me.pbUp = New System.Windows.Forms.PictureBox()
        Me.pbDown = New System.Windows.Forms.PictureBox()
        Me.tmrScroll = New System.Windows.Forms.Timer(Me.components)
        Me.tlpUp_down.SuspendLayout()
        CType(Me.pbUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpUp_down
        '
        Me.tlpUp_down.ColumnCount = 1
        Me.tlpUp_down.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUp_down.Controls.Add(Me.pbUp, 0, 0)
        Me.tlpUp_down.Controls.Add(Me.pbDown, 0, 2)
        Me.tlpUp_down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpUp_down.Location = New System.Drawing.Point(0, 0)
        Me.tlpUp_down.Name = "tlpUp_down"
        Me.tlpUp_down.RowCount = 3
        Me.tlpUp_down.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpUp_down.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpUp_down.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpUp_down.Size = New System.Drawing.Size(77, 182)
        Me.tlpUp_down.TabIndex = 0
        '
        'pbUp
        '
        Me.pbUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbUp.Image = CType(resources.GetObject("pbUp.Image"), System.Drawing.Image)
        Me.pbUp.Location = New System.Drawing.Point(3, 3)
        Me.pbUp.Name = "pbUp"
        Me.pbUp.Size = New System.Drawing.Size(71, 54)
        Me.pbUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbUp.TabIndex = 0
        Me.pbUp.TabStop = False
        '
        'pbDown
        '
        Me.pbDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbDown.Image = CType(resources.GetObject("pbDown.Image"), System.Drawing.Image)
        Me.pbDown.Location = New System.Drawing.Point(3, 125)
        Me.pbDown.Name = "pbDown"
        Me.pbDown.Size = New System.Drawing.Size(71, 54)
        Me.pbDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDown.TabIndex = 1
        Me.pbDown.TabStop = False
        '
        'tmrScroll
        '
        Me.tmrScroll.Enabled = True
        Me.tmrScroll.Interval = 700
        '
        'ucUp_down_eTouch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpUp_down)
        Me.Name = "ucUp_down_eTouch"
        Me.Size = New System.Drawing.Size(77, 182)
        Me.tlpUp_down.ResumeLayout(False)
        CType(Me.pbUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpUp_down As TableLayoutPanel
    Friend WithEvents pbUp As PictureBox
    Friend WithEvents pbDown As PictureBox
    Friend WithEvents tmrScroll As Timer
End Class
