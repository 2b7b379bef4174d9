<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucSF240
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
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.txtWarehouse = New DevExpress.XtraEditors.TextEdit()
        Me.gcSF240 = New DevExpress.XtraGrid.GridControl()
        Me.gvGridview = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain.SuspendLayout()
        CType(Me.txtWarehouse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSF240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGridview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(416, 311)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "OK"
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.txtWarehouse)
        Me.gpbMain.Controls.Add(Me.gcSF240)
        Me.gpbMain.Controls.Add(Me.btnCancel)
        Me.gpbMain.Controls.Add(Me.btnOk)
        Me.gpbMain.Location = New System.Drawing.Point(0, 3)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(497, 341)
        Me.gpbMain.TabIndex = 1
        Me.gpbMain.TabStop = False
        '
        'txtWarehouse
        '
        Me.txtWarehouse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWarehouse.Location = New System.Drawing.Point(116, 303)
        Me.txtWarehouse.Name = "txtWarehouse"
        Me.txtWarehouse.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarehouse.Properties.Appearance.Options.UseFont = True
        Me.txtWarehouse.Size = New System.Drawing.Size(266, 32)
        Me.txtWarehouse.TabIndex = 3
        '
        'gcSF240
        '
        Me.gcSF240.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSF240.Location = New System.Drawing.Point(6, 16)
        Me.gcSF240.MainView = Me.gvGridview
        Me.gcSF240.Name = "gcSF240"
        Me.gcSF240.Size = New System.Drawing.Size(485, 264)
        Me.gcSF240.TabIndex = 2
        Me.gcSF240.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGridview})
        '
        'gvGridview
        '
        Me.gvGridview.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.gvGridview.Appearance.Row.Options.UseFont = True
        Me.gvGridview.GridControl = Me.gcSF240
        Me.gvGridview.Name = "gvGridview"
        Me.gvGridview.OptionsBehavior.Editable = False
        Me.gvGridview.OptionsView.ShowGroupPanel = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(6, 311)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Avbryt"
        '
        'ucSF240
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbMain)
        Me.Name = "ucSF240"
        Me.Size = New System.Drawing.Size(500, 347)
        Me.gpbMain.ResumeLayout(False)
        CType(Me.txtWarehouse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSF240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGridview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbMain As GroupBox
    Friend WithEvents gcSF240 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGridview As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtWarehouse As DevExpress.XtraEditors.TextEdit
End Class
