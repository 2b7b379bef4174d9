<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavoStepper
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFensavoStepper))
        Me.StepProgressBarItem1 = New DevExpress.XtraEditors.StepProgressBarItem()
        Me.spbStepper = New DevExpress.XtraEditors.StepProgressBar()
        Me.tlpActiveStep = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.spbStepper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StepProgressBarItem1
        '
        Me.StepProgressBarItem1.ContentBlock2.Caption = "Item1"
        Me.StepProgressBarItem1.Name = "StepProgressBarItem1"
        Me.StepProgressBarItem1.Options.Indicator.ActiveStateImageOptions.Image = CType(resources.GetObject("StepProgressBarItem1.Options.Indicator.ActiveStateImageOptions.Image"), System.Drawing.Image)
        '
        'spbStepper
        '
        Me.spbStepper.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spbStepper.Items.Add(Me.StepProgressBarItem1)
        Me.spbStepper.Location = New System.Drawing.Point(0, 0)
        Me.spbStepper.Name = "spbStepper"
        Me.spbStepper.Size = New System.Drawing.Size(404, 94)
        Me.spbStepper.TabIndex = 1
        '
        'tlpActiveStep
        '
        Me.tlpActiveStep.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpActiveStep.ColumnCount = 1
        Me.tlpActiveStep.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpActiveStep.Location = New System.Drawing.Point(3, 100)
        Me.tlpActiveStep.Name = "tlpActiveStep"
        Me.tlpActiveStep.RowCount = 1
        Me.tlpActiveStep.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpActiveStep.Size = New System.Drawing.Size(401, 221)
        Me.tlpActiveStep.TabIndex = 2
        '
        'ucFensavoStepper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpActiveStep)
        Me.Controls.Add(Me.spbStepper)
        Me.Name = "ucFensavoStepper"
        Me.Size = New System.Drawing.Size(407, 324)
        CType(Me.spbStepper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StepProgressBarItem1 As DevExpress.XtraEditors.StepProgressBarItem
    Friend WithEvents spbStepper As DevExpress.XtraEditors.StepProgressBar
    Friend WithEvents tlpActiveStep As System.Windows.Forms.TableLayoutPanel
End Class
