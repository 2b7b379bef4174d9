<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternalActivityMultipleChecklists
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
        Me.tblpMultipleChecklists = New System.Windows.Forms.TableLayoutPanel()
        Me.lbxUnselectedChecklists = New System.Windows.Forms.ListBox()
        Me.lbxSelectedChecklists = New System.Windows.Forms.ListBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.bgwLoadLists = New System.ComponentModel.BackgroundWorker()
        Me.tblpMultipleChecklists.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMultipleChecklists
        '
        Me.tblpMultipleChecklists.ColumnCount = 3
        Me.tblpMultipleChecklists.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMultipleChecklists.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpMultipleChecklists.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMultipleChecklists.Controls.Add(Me.lbxUnselectedChecklists, 0, 0)
        Me.tblpMultipleChecklists.Controls.Add(Me.lbxSelectedChecklists, 2, 0)
        Me.tblpMultipleChecklists.Controls.Add(Me.btnAdd, 1, 1)
        Me.tblpMultipleChecklists.Controls.Add(Me.btnDelete, 1, 2)
        Me.tblpMultipleChecklists.Controls.Add(Me.btnUp, 1, 3)
        Me.tblpMultipleChecklists.Controls.Add(Me.btnDown, 1, 4)
        Me.tblpMultipleChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMultipleChecklists.Location = New System.Drawing.Point(0, 0)
        Me.tblpMultipleChecklists.Name = "tblpMultipleChecklists"
        Me.tblpMultipleChecklists.RowCount = 6
        Me.tblpMultipleChecklists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMultipleChecklists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpMultipleChecklists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpMultipleChecklists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpMultipleChecklists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpMultipleChecklists.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMultipleChecklists.Size = New System.Drawing.Size(386, 256)
        Me.tblpMultipleChecklists.TabIndex = 0
        '
        'lbxUnselectedChecklists
        '
        Me.lbxUnselectedChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxUnselectedChecklists.FormattingEnabled = True
        Me.lbxUnselectedChecklists.Location = New System.Drawing.Point(3, 3)
        Me.lbxUnselectedChecklists.Name = "lbxUnselectedChecklists"
        Me.tblpMultipleChecklists.SetRowSpan(Me.lbxUnselectedChecklists, 6)
        Me.lbxUnselectedChecklists.Size = New System.Drawing.Size(167, 250)
        Me.lbxUnselectedChecklists.Sorted = True
        Me.lbxUnselectedChecklists.TabIndex = 0
        '
        'lbxSelectedChecklists
        '
        Me.lbxSelectedChecklists.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxSelectedChecklists.FormattingEnabled = True
        Me.lbxSelectedChecklists.Location = New System.Drawing.Point(216, 3)
        Me.lbxSelectedChecklists.Name = "lbxSelectedChecklists"
        Me.tblpMultipleChecklists.SetRowSpan(Me.lbxSelectedChecklists, 6)
        Me.lbxSelectedChecklists.Size = New System.Drawing.Size(167, 250)
        Me.lbxSelectedChecklists.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd.Location = New System.Drawing.Point(176, 51)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(34, 34)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "→"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(176, 91)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(34, 34)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "←"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Location = New System.Drawing.Point(176, 131)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(34, 34)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "↑"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Location = New System.Drawing.Point(176, 171)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(34, 34)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "↓"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'bgwLoadLists
        '
        '
        'ucInternalActivityMultipleChecklists
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMultipleChecklists)
        Me.Name = "ucInternalActivityMultipleChecklists"
        Me.Size = New System.Drawing.Size(386, 256)
        Me.tblpMultipleChecklists.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMultipleChecklists As TableLayoutPanel
    Friend WithEvents lbxUnselectedChecklists As ListBox
    Friend WithEvents lbxSelectedChecklists As ListBox
    Friend WithEvents btnAdd As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents bgwLoadLists As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
End Class
