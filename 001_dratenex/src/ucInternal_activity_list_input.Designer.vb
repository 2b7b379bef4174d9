<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucInternal_activity_list_input
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activity_list_input))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lbxList = New DevExpress.XtraEditors.ListBoxControl()
        Me.tblpMain.SuspendLayout()
        CType(Me.lbxList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 5
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpMain.Controls.Add(Me.btnUp, 4, 0)
        Me.tblpMain.Controls.Add(Me.btnDown, 4, 1)
        Me.tblpMain.Controls.Add(Me.btnDisplay_details, 4, 2)
        Me.tblpMain.Controls.Add(Me.btnExit, 4, 4)
        Me.tblpMain.Controls.Add(Me.lbxList, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 5
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpMain.Size = New System.Drawing.Size(733, 456)
        Me.tblpMain.TabIndex = 0
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(551, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(179, 85)
        Me.btnUp.TabIndex = 28
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(551, 94)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(179, 85)
        Me.btnDown.TabIndex = 29
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(551, 185)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(179, 85)
        Me.btnDisplay_details.TabIndex = 30
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(551, 367)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(179, 86)
        Me.btnExit.TabIndex = 27
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lbxList
        '
        Me.lbxList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lbxList.Appearance.Options.UseFont = True
        Me.tblpMain.SetColumnSpan(Me.lbxList, 4)
        Me.lbxList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxList.Location = New System.Drawing.Point(3, 3)
        Me.lbxList.Name = "lbxList"
        Me.tblpMain.SetRowSpan(Me.lbxList, 5)
        Me.lbxList.Size = New System.Drawing.Size(542, 450)
        Me.lbxList.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.lbxList.TabIndex = 31
        '
        'ucInternal_activity_list_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucInternal_activity_list_input"
        Me.Size = New System.Drawing.Size(733, 456)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.lbxList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnDown As Button
    Friend WithEvents btnUp As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents btnDisplay_details As Button
    Friend WithEvents lbxList As DevExpress.XtraEditors.ListBoxControl
End Class
