<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocument_list
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocument_list))
    Me.gpbDocuments = New System.Windows.Forms.GroupBox()
    Me.btnDocument_list_cancel = New System.Windows.Forms.Button()
    Me.btnDocument_list_open = New System.Windows.Forms.Button()
    Me.lblDcoument_list = New System.Windows.Forms.Label()
    Me.gpbDocuments.SuspendLayout()
    Me.SuspendLayout()
    '
    'gpbDocuments
    '
    Me.gpbDocuments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gpbDocuments.Controls.Add(Me.btnDocument_list_cancel)
    Me.gpbDocuments.Controls.Add(Me.btnDocument_list_open)
    Me.gpbDocuments.Controls.Add(Me.lblDcoument_list)
    Me.gpbDocuments.Location = New System.Drawing.Point(3, 12)
    Me.gpbDocuments.Name = "gpbDocuments"
    Me.gpbDocuments.Size = New System.Drawing.Size(280, 448)
    Me.gpbDocuments.TabIndex = 84
    Me.gpbDocuments.TabStop = False
    '
    'btnDocument_list_cancel
    '
    Me.btnDocument_list_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnDocument_list_cancel.Location = New System.Drawing.Point(180, 411)
    Me.btnDocument_list_cancel.Name = "btnDocument_list_cancel"
    Me.btnDocument_list_cancel.Size = New System.Drawing.Size(90, 25)
    Me.btnDocument_list_cancel.TabIndex = 86
    Me.btnDocument_list_cancel.Text = "Cancel"
    Me.btnDocument_list_cancel.UseVisualStyleBackColor = True
    '
    'btnDocument_list_open
    '
    Me.btnDocument_list_open.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnDocument_list_open.Location = New System.Drawing.Point(69, 411)
    Me.btnDocument_list_open.Name = "btnDocument_list_open"
    Me.btnDocument_list_open.Size = New System.Drawing.Size(90, 25)
    Me.btnDocument_list_open.TabIndex = 85
    Me.btnDocument_list_open.Text = "Open"
    Me.btnDocument_list_open.UseVisualStyleBackColor = True
    '
    'lblDcoument_list
    '
    Me.lblDcoument_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDcoument_list.Location = New System.Drawing.Point(6, 16)
    Me.lblDcoument_list.Name = "lblDcoument_list"
    Me.lblDcoument_list.Size = New System.Drawing.Size(134, 19)
    Me.lblDcoument_list.TabIndex = 83
    Me.lblDcoument_list.Text = "Documents"
    '
    'frmDocument_list
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(290, 466)
    Me.Controls.Add(Me.gpbDocuments)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmDocument_list"
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.Text = "Documentlist"
    Me.gpbDocuments.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents gpbDocuments As GroupBox
  Friend WithEvents lblDcoument_list As Label
  Friend WithEvents btnDocument_list_cancel As Button
  Friend WithEvents btnDocument_list_open As Button
  Friend WithEvents lstDocument As ListBox
End Class
