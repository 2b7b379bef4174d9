<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucSF374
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
        Me.gcSF374 = New DevExpress.XtraGrid.GridControl()
        Me.gvSF374 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOk = New System.Windows.Forms.Button()
        CType(Me.gcSF374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSF374, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcSF374
        '
        Me.gcSF374.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcSF374.Location = New System.Drawing.Point(3, 3)
        Me.gcSF374.MainView = Me.gvSF374
        Me.gcSF374.Name = "gcSF374"
        Me.gcSF374.Size = New System.Drawing.Size(664, 258)
        Me.gcSF374.TabIndex = 0
        Me.gcSF374.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSF374})
        '
        'gvSF374
        '
        Me.gvSF374.GridControl = Me.gcSF374
        Me.gvSF374.Name = "gvSF374"
        Me.gvSF374.OptionsBehavior.Editable = false
        Me.gvSF374.OptionsLayout.StoreAllOptions = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(545, 267)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(122, 40)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'ucSF374
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.gcSF374)
        Me.Name = "ucSF374"
        Me.Size = New System.Drawing.Size(670, 310)
        CType(Me.gcSF374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSF374, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcSF374 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSF374 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOk As Button
End Class
