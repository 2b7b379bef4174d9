<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOverviewViewer
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tmrUpdateFrequency = New System.Windows.Forms.Timer(Me.components)
        Me.bgwLoadData = New System.ComponentModel.BackgroundWorker()
        Me.tlpOverview = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.scLabelSplitter = New System.Windows.Forms.SplitContainer()
        Me.lblLastUpdate = New DevExpress.XtraEditors.LabelControl()
        Me.tlpOverview.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.scLabelSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scLabelSplitter.Panel1.SuspendLayout()
        Me.scLabelSplitter.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrUpdateFrequency
        '
        '
        'bgwLoadData
        '
        '
        'tlpOverview
        '
        Me.tlpOverview.ColumnCount = 2
        Me.tlpOverview.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpOverview.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpOverview.Controls.Add(Me.SplitContainer1, 1, 0)
        Me.tlpOverview.Controls.Add(Me.scLabelSplitter, 0, 0)
        Me.tlpOverview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOverview.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview.Name = "tlpOverview"
        Me.tlpOverview.RowCount = 2
        Me.tlpOverview.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview.Size = New System.Drawing.Size(505, 412)
        Me.tlpOverview.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(255, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnUpdate)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2Collapsed = True
        Me.SplitContainer1.Size = New System.Drawing.Size(247, 19)
        Me.SplitContainer1.SplitterDistance = 196
        Me.SplitContainer1.TabIndex = 3
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(169, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 19)
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.Text = "update"
        '
        'scLabelSplitter
        '
        Me.scLabelSplitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scLabelSplitter.Location = New System.Drawing.Point(3, 3)
        Me.scLabelSplitter.Name = "scLabelSplitter"
        '
        'scLabelSplitter.Panel1
        '
        Me.scLabelSplitter.Panel1.Controls.Add(Me.lblLastUpdate)
        '
        'scLabelSplitter.Panel2
        '
        Me.scLabelSplitter.Panel2Collapsed = True
        Me.scLabelSplitter.Size = New System.Drawing.Size(246, 19)
        Me.scLabelSplitter.SplitterDistance = 196
        Me.scLabelSplitter.TabIndex = 2
        '
        'lblLastUpdate
        '
        Me.lblLastUpdate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLastUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLastUpdate.Location = New System.Drawing.Point(0, 0)
        Me.lblLastUpdate.Name = "lblLastUpdate"
        Me.lblLastUpdate.Size = New System.Drawing.Size(246, 19)
        Me.lblLastUpdate.TabIndex = 0
        Me.lblLastUpdate.Text = "lastUpdate"
        '
        'frmOverviewViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 412)
        Me.Controls.Add(Me.tlpOverview)
        Me.IconOptions.Image = Global.dratenex.My.Resources.Resources.fensavo_icon
        Me.KeyPreview = True
        Me.Name = "frmOverviewViewer"
        Me.Text = "tab"
        Me.tlpOverview.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.scLabelSplitter.Panel1.ResumeLayout(False)
        CType(Me.scLabelSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scLabelSplitter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrUpdateFrequency As System.Windows.Forms.Timer
    Friend WithEvents bgwLoadData As System.ComponentModel.BackgroundWorker
    Friend WithEvents tlpOverview As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblLastUpdate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents scLabelSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
End Class
