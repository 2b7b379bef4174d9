<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReason_coder
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.bgwLoad_reasons = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpCoder = New DevExpress.XtraTab.XtraTabPage()
        Me.btnChange_view = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCodes_down = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCodes_up = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCode = New DevExpress.XtraEditors.SimpleButton()
        Me.scSplitter = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcReasons = New DevExpress.XtraGrid.GridControl()
        Me.gvReasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.accReason_groups = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.tabReason_coder = New DevExpress.XtraTab.XtraTabControl()
        Me.bgwLoad_reason_codes = New System.ComponentModel.BackgroundWorker()
        Me.tabpCoder.SuspendLayout()
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplitter.SuspendLayout()
        CType(Me.gcReasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accReason_groups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabReason_coder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReason_coder.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(892, 499)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'tabpCoder
        '
        Me.tabpCoder.Controls.Add(Me.btnChange_view)
        Me.tabpCoder.Controls.Add(Me.btnCodes_down)
        Me.tabpCoder.Controls.Add(Me.btnCodes_up)
        Me.tabpCoder.Controls.Add(Me.btnCancel)
        Me.tabpCoder.Controls.Add(Me.btnCode)
        Me.tabpCoder.Controls.Add(Me.scSplitter)
        Me.tabpCoder.Name = "tabpCoder"
        Me.tabpCoder.Size = New System.Drawing.Size(892, 499)
        Me.tabpCoder.Text = "tabpCoder"
        '
        'btnChange_view
        '
        Me.btnChange_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnChange_view.Location = New System.Drawing.Point(152, 445)
        Me.btnChange_view.Name = "btnChange_view"
        Me.btnChange_view.Size = New System.Drawing.Size(143, 51)
        Me.btnChange_view.TabIndex = 8
        Me.btnChange_view.Text = "Change view"
        '
        'btnCodes_down
        '
        Me.btnCodes_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCodes_down.Location = New System.Drawing.Point(524, 445)
        Me.btnCodes_down.Name = "btnCodes_down"
        Me.btnCodes_down.Size = New System.Drawing.Size(71, 51)
        Me.btnCodes_down.TabIndex = 7
        Me.btnCodes_down.Text = "▼"
        Me.btnCodes_down.Visible = False
        '
        'btnCodes_up
        '
        Me.btnCodes_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCodes_up.Location = New System.Drawing.Point(601, 445)
        Me.btnCodes_up.Name = "btnCodes_up"
        Me.btnCodes_up.Size = New System.Drawing.Size(74, 51)
        Me.btnCodes_up.TabIndex = 6
        Me.btnCodes_up.Text = "▲"
        Me.btnCodes_up.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(3, 445)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(143, 51)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'btnCode
        '
        Me.btnCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCode.Location = New System.Drawing.Point(681, 445)
        Me.btnCode.Name = "btnCode"
        Me.btnCode.Size = New System.Drawing.Size(208, 51)
        Me.btnCode.TabIndex = 3
        Me.btnCode.Text = "Code"
        '
        'scSplitter
        '
        Me.scSplitter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scSplitter.Location = New System.Drawing.Point(3, 3)
        Me.scSplitter.Name = "scSplitter"
        '
        'scSplitter.Panel1
        '
        Me.scSplitter.Panel1.Controls.Add(Me.gcReasons)
        Me.scSplitter.Panel1.Text = "Panel1"
        '
        'scSplitter.Panel2
        '
        Me.scSplitter.Panel2.Controls.Add(Me.accReason_groups)
        Me.scSplitter.Panel2.Text = "Panel2"
        Me.scSplitter.Size = New System.Drawing.Size(886, 436)
        Me.scSplitter.SplitterPosition = 672
        Me.scSplitter.TabIndex = 2
        Me.scSplitter.Text = "SplitContainerControl1"
        '
        'gcReasons
        '
        Me.gcReasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcReasons.Location = New System.Drawing.Point(0, 0)
        Me.gcReasons.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcReasons.MainView = Me.gvReasons
        Me.gcReasons.Name = "gcReasons"
        Me.gcReasons.Size = New System.Drawing.Size(672, 436)
        Me.gcReasons.TabIndex = 0
        Me.gcReasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReasons})
        '
        'gvReasons
        '
        Me.gvReasons.GridControl = Me.gcReasons
        Me.gvReasons.Name = "gvReasons"
        Me.gvReasons.OptionsBehavior.Editable = False
        Me.gvReasons.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvReasons.OptionsLayout.Columns.StoreAppearance = True
        Me.gvReasons.OptionsLayout.StoreAllOptions = True
        Me.gvReasons.OptionsLayout.StoreAppearance = True
        Me.gvReasons.OptionsLayout.StoreFormatRules = True
        Me.gvReasons.OptionsSelection.MultiSelect = True
        Me.gvReasons.OptionsView.ShowGroupPanel = False
        '
        'accReason_groups
        '
        Me.accReason_groups.AllowItemSelection = True
        Me.accReason_groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.accReason_groups.Location = New System.Drawing.Point(0, 0)
        Me.accReason_groups.Name = "accReason_groups"
        Me.accReason_groups.Size = New System.Drawing.Size(209, 436)
        Me.accReason_groups.TabIndex = 1
        Me.accReason_groups.Text = "AccordionControl1"
        '
        'tabReason_coder
        '
        Me.tabReason_coder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabReason_coder.Location = New System.Drawing.Point(0, 0)
        Me.tabReason_coder.Name = "tabReason_coder"
        Me.tabReason_coder.SelectedTabPage = Me.tabpCoder
        Me.tabReason_coder.Size = New System.Drawing.Size(898, 527)
        Me.tabReason_coder.TabIndex = 0
        Me.tabReason_coder.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpCoder, Me.XtraTabPage2})
        '
        'ucReason_coder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabReason_coder)
        Me.Name = "ucReason_coder"
        Me.Size = New System.Drawing.Size(898, 527)
        Me.tabpCoder.ResumeLayout(False)
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplitter.ResumeLayout(False)
        CType(Me.gcReasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accReason_groups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabReason_coder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReason_coder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bgwLoad_reasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpCoder As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents scSplitter As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gcReasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents accReason_groups As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents tabReason_coder As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents bgwLoad_reason_codes As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCodes_down As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCodes_up As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChange_view As DevExpress.XtraEditors.SimpleButton
End Class
