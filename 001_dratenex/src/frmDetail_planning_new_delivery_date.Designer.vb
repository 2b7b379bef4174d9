<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDetail_planning_new_delivery_date
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetail_planning_new_delivery_date))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.ccDelivery_date = New DevExpress.XtraEditors.Controls.CalendarControl()
        Me.tblpMain.SuspendLayout()
        CType(Me.ccDelivery_date.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnOk, 2, 1)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 1)
        Me.tblpMain.Controls.Add(Me.ccDelivery_date, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(284, 261)
        Me.tblpMain.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Location = New System.Drawing.Point(187, 234)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(94, 24)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 234)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 24)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Avbryt"
        '
        'ccDelivery_date
        '
        Me.ccDelivery_date.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tblpMain.SetColumnSpan(Me.ccDelivery_date, 3)
        Me.ccDelivery_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccDelivery_date.Location = New System.Drawing.Point(3, 3)
        Me.ccDelivery_date.Name = "ccDelivery_date"
        Me.ccDelivery_date.Size = New System.Drawing.Size(278, 225)
        Me.ccDelivery_date.TabIndex = 2
        '
        'frmDetail_planning_new_delivery_date
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.tblpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(300, 300)
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "frmDetail_planning_new_delivery_date"
        Me.Text = "Leveransdag"
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.ccDelivery_date.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ccDelivery_date As DevExpress.XtraEditors.Controls.CalendarControl
End Class
