<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF278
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
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.gcSF278 = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid_view = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gpbMain.SuspendLayout()
        CType(Me.gcSF278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.gcSF278)
        Me.gpbMain.Controls.Add(Me.lblHeader)
        Me.gpbMain.Controls.Add(Me.btnCancel)
        Me.gpbMain.Controls.Add(Me.btnOK)
        Me.gpbMain.Location = New System.Drawing.Point(0, 0)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(505, 270)
        Me.gpbMain.TabIndex = 0
        Me.gpbMain.TabStop = False
        '
        'gcSF278
        '
        Me.gcSF278.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSF278.Location = New System.Drawing.Point(6, 50)
        Me.gcSF278.MainView = Me.gvGrid_view
        Me.gcSF278.Name = "gcSF278"
        Me.gcSF278.Size = New System.Drawing.Size(493, 169)
        Me.gcSF278.TabIndex = 0
        Me.gcSF278.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid_view})
        '
        'gvGrid_view
        '
        Me.gvGrid_view.GridControl = Me.gcSF278
        Me.gvGrid_view.Name = "gvGrid_view"
        Me.gvGrid_view.OptionsBehavior.Editable = False
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!)
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseTextOptions = True
        Me.lblHeader.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHeader.Location = New System.Drawing.Point(6, 11)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(493, 33)
        Me.lblHeader.TabIndex = 10
        Me.lblHeader.Text = "Enter roll ID's"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!)
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(6, 225)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(117, 36)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!)
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Location = New System.Drawing.Point(382, 225)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(117, 36)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        '
        'gvGrid
        '
        Me.gvGrid.Name = "gvGrid"
        '
        'ucSF278
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbMain)
        Me.Name = "ucSF278"
        Me.Size = New System.Drawing.Size(505, 270)
        Me.gpbMain.ResumeLayout(False)
        CType(Me.gcSF278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbMain As GroupBox
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcSF278 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvGrid_view As DevExpress.XtraGrid.Views.Grid.GridView
End Class
