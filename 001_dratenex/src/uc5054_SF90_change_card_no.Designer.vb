<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc5054_SF90_change_card_no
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
        Me.lblOld_card_no = New DevExpress.XtraEditors.LabelControl()
        Me.txtOld_report_no = New DevExpress.XtraEditors.TextEdit()
        Me.lblNew_card_no = New DevExpress.XtraEditors.LabelControl()
        Me.txtNew_card_no = New DevExpress.XtraEditors.TextEdit()
        Me.btnFetch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChange_card_no = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtOld_report_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNew_card_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOld_card_no
        '
        Me.lblOld_card_no.Location = New System.Drawing.Point(23, 21)
        Me.lblOld_card_no.Name = "lblOld_card_no"
        Me.lblOld_card_no.Size = New System.Drawing.Size(118, 13)
        Me.lblOld_card_no.TabIndex = 0
        Me.lblOld_card_no.Text = "Gammalt rapportnummer"
        '
        'txtOld_report_no
        '
        Me.txtOld_report_no.Location = New System.Drawing.Point(23, 40)
        Me.txtOld_report_no.Name = "txtOld_report_no"
        Me.txtOld_report_no.Size = New System.Drawing.Size(148, 20)
        Me.txtOld_report_no.TabIndex = 1
        '
        'lblNew_card_no
        '
        Me.lblNew_card_no.Location = New System.Drawing.Point(23, 66)
        Me.lblNew_card_no.Name = "lblNew_card_no"
        Me.lblNew_card_no.Size = New System.Drawing.Size(98, 13)
        Me.lblNew_card_no.TabIndex = 2
        Me.lblNew_card_no.Text = "Nytt rapportnummer"
        '
        'txtNew_card_no
        '
        Me.txtNew_card_no.Location = New System.Drawing.Point(23, 85)
        Me.txtNew_card_no.Name = "txtNew_card_no"
        Me.txtNew_card_no.Size = New System.Drawing.Size(146, 20)
        Me.txtNew_card_no.TabIndex = 3
        '
        'btnFetch
        '
        Me.btnFetch.Location = New System.Drawing.Point(23, 121)
        Me.btnFetch.Name = "btnFetch"
        Me.btnFetch.Size = New System.Drawing.Size(148, 23)
        Me.btnFetch.TabIndex = 4
        Me.btnFetch.Text = "Hämta"
        '
        'btnChange_card_no
        '
        Me.btnChange_card_no.Enabled = False
        Me.btnChange_card_no.Location = New System.Drawing.Point(21, 274)
        Me.btnChange_card_no.Name = "btnChange_card_no"
        Me.btnChange_card_no.Size = New System.Drawing.Size(148, 23)
        Me.btnChange_card_no.TabIndex = 5
        Me.btnChange_card_no.Text = "Byt rapportnummer"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(23, 312)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(148, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Stäng"
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Options.UseTextOptions = True
        Me.lblInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblInfo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInfo.Location = New System.Drawing.Point(23, 150)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(148, 13)
        Me.lblInfo.TabIndex = 7
        Me.lblInfo.Text = "Hämtad information :"
        '
        'uc5054_SF90_change_card_no
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnChange_card_no)
        Me.Controls.Add(Me.btnFetch)
        Me.Controls.Add(Me.txtNew_card_no)
        Me.Controls.Add(Me.lblNew_card_no)
        Me.Controls.Add(Me.txtOld_report_no)
        Me.Controls.Add(Me.lblOld_card_no)
        Me.Name = "uc5054_SF90_change_card_no"
        Me.Size = New System.Drawing.Size(194, 355)
        CType(Me.txtOld_report_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNew_card_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOld_card_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOld_report_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNew_card_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNew_card_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnFetch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChange_card_no As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
End Class
