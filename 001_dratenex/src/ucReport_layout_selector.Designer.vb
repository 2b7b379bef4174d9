<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReport_layout_selector
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnRemove_layout = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeSelected_layout = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEdit_layouts = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_layouts = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.cbeSelected_layout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.Controls.Add(Me.btnRemove_layout, 2, 0)
        Me.tblpMain.Controls.Add(Me.cbeSelected_layout, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnEdit_layouts, 1, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 1
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(382, 30)
        Me.tblpMain.TabIndex = 0
        '
        'btnRemove_layout
        '
        Me.btnRemove_layout.Location = New System.Drawing.Point(358, 1)
        Me.btnRemove_layout.Margin = New System.Windows.Forms.Padding(1)
        Me.btnRemove_layout.Name = "btnRemove_layout"
        Me.btnRemove_layout.Size = New System.Drawing.Size(23, 23)
        Me.btnRemove_layout.TabIndex = 2
        Me.btnRemove_layout.Text = "-"
        '
        'cbeSelected_layout
        '
        Me.cbeSelected_layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeSelected_layout.Location = New System.Drawing.Point(3, 3)
        Me.cbeSelected_layout.Name = "cbeSelected_layout"
        Me.cbeSelected_layout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeSelected_layout.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeSelected_layout.Size = New System.Drawing.Size(326, 20)
        Me.cbeSelected_layout.TabIndex = 0
        '
        'btnEdit_layouts
        '
        Me.btnEdit_layouts.Location = New System.Drawing.Point(333, 1)
        Me.btnEdit_layouts.Margin = New System.Windows.Forms.Padding(1)
        Me.btnEdit_layouts.Name = "btnEdit_layouts"
        Me.btnEdit_layouts.Size = New System.Drawing.Size(23, 23)
        Me.btnEdit_layouts.TabIndex = 1
        Me.btnEdit_layouts.Text = "+"
        '
        'ucReport_layout_selector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucReport_layout_selector"
        Me.Size = New System.Drawing.Size(382, 30)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.cbeSelected_layout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbeSelected_layout As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnEdit_layouts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_layouts As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnRemove_layout As DevExpress.XtraEditors.SimpleButton

End Class
