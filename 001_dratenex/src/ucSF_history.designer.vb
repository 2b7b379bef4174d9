<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF_history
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
        Me.gcSF_history = New DevExpress.XtraGrid.GridControl()
        Me.gvSF_history = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_records = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.chkShow_all = New System.Windows.Forms.CheckBox()
        Me.ssMgr = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(WaitForm1), True, True, GetType(System.Windows.Forms.UserControl))
        CType(Me.gcSF_history, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSF_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcSF_history
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gcSF_history, 3)
        Me.gcSF_history.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSF_history.Location = New System.Drawing.Point(3, 3)
        Me.gcSF_history.MainView = Me.gvSF_history
        Me.gcSF_history.Name = "gcSF_history"
        Me.gcSF_history.Size = New System.Drawing.Size(922, 485)
        Me.gcSF_history.TabIndex = 0
        Me.gcSF_history.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSF_history})
        '
        'gvSF_history
        '
        Me.gvSF_history.Appearance.Row.Options.UseTextOptions = True
        Me.gvSF_history.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gvSF_history.GridControl = Me.gcSF_history
        Me.gvSF_history.Name = "gvSF_history"
        Me.gvSF_history.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvSF_history.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvSF_history.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvSF_history.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSF_history.OptionsClipboard.AllowTxtFormat = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSF_history.OptionsCustomization.AllowRowSizing = True
        Me.gvSF_history.OptionsLayout.StoreAllOptions = True
        Me.gvSF_history.OptionsLayout.StoreAppearance = True
        Me.gvSF_history.OptionsLayout.StoreFormatRules = True
        Me.gvSF_history.OptionsView.RowAutoHeight = True
        Me.gvSF_history.OptionsView.ShowGroupPanel = False
        Me.gvSF_history.RowHeight = 30
        '
        'bgwLoad_records
        '
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcSF_history, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnReload, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOk, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.chkShow_all, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 94.24184!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.758157!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(928, 521)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'btnReload
        '
        Me.btnReload.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnReload.Location = New System.Drawing.Point(3, 494)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(114, 24)
        Me.btnReload.TabIndex = 1
        Me.btnReload.Text = "Reload"
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOk.Location = New System.Drawing.Point(832, 494)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(93, 24)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "OK"
        '
        'chkShow_all
        '
        Me.chkShow_all.AutoSize = True
        Me.chkShow_all.Location = New System.Drawing.Point(407, 494)
        Me.chkShow_all.Name = "chkShow_all"
        Me.chkShow_all.Size = New System.Drawing.Size(66, 17)
        Me.chkShow_all.TabIndex = 3
        Me.chkShow_all.Text = "Show all"
        Me.chkShow_all.UseVisualStyleBackColor = True
        '
        'ssMgr
        '
        Me.ssMgr.ClosingDelay = 500
        '
        'ucSF_history
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucSF_history"
        Me.Size = New System.Drawing.Size(928, 521)
        CType(Me.gcSF_history, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSF_history, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcSF_history As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSF_history As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_records As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnReload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkShow_all As CheckBox
    Friend WithEvents ssMgr As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
