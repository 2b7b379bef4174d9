<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelect_input_group
    Inherits DevExpress.XtraEditors.XtraForm

    'Formen överskrider dispose för att rensa upp komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Krävs av Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    'OBS! Följande procedur krävs av Windows Form-Designer
    'Den kan ändras med hjälp av Windows Form-Designer.  
    'Ändra inte med kodredigeraren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelect_input_group))
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.gcInput_group = New DevExpress.XtraGrid.GridControl()
        Me.gvInput_group = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_input_groups = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tmrReset_user = New System.Windows.Forms.Timer(Me.components)
        CType(Me.gcInput_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInput_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.tblpMain.SetColumnSpan(Me.btnCancel, 2)
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 564)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(498, 94)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Klar"
        '
        'gcInput_group
        '
        Me.tblpMain.SetColumnSpan(Me.gcInput_group, 2)
        Me.gcInput_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInput_group.Location = New System.Drawing.Point(3, 3)
        Me.gcInput_group.MainView = Me.gvInput_group
        Me.gcInput_group.Name = "gcInput_group"
        Me.gcInput_group.Size = New System.Drawing.Size(498, 555)
        Me.gcInput_group.TabIndex = 2
        Me.gcInput_group.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInput_group})
        '
        'gvInput_group
        '
        Me.gvInput_group.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvInput_group.Appearance.OddRow.Options.UseBackColor = True
        Me.gvInput_group.GridControl = Me.gcInput_group
        Me.gvInput_group.Name = "gvInput_group"
        Me.gvInput_group.OptionsBehavior.Editable = False
        Me.gvInput_group.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvInput_group.OptionsLayout.Columns.StoreAppearance = True
        Me.gvInput_group.OptionsLayout.StoreAllOptions = True
        Me.gvInput_group.OptionsLayout.StoreAppearance = True
        Me.gvInput_group.OptionsLayout.StoreFormatRules = True
        Me.gvInput_group.OptionsView.EnableAppearanceOddRow = True
        Me.gvInput_group.OptionsView.ShowGroupPanel = False
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 2
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.Controls.Add(Me.gcInput_group, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(504, 661)
        Me.tblpMain.TabIndex = 3
        '
        'tmrReset_user
        '
        Me.tmrReset_user.Enabled = True
        Me.tmrReset_user.Interval = 300000
        '
        'frmSelect_input_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 661)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSelect_input_group.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelect_input_group"
        Me.Text = "Inmatningsgrupp"
        CType(Me.gcInput_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInput_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcInput_group As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInput_group As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_input_groups As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents tmrReset_user As Timer
End Class
