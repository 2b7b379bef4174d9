<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmStop_reason_2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStop_reason_2))
        Me.tabStop_reason = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpStop_reason = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpStop_reason_update = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpStop_without_reason = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpStop_reason_adjust = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.navStop_reason = New DevExpress.XtraNavBar.NavBarControl()
        Me.navgStop_reason = New DevExpress.XtraNavBar.NavBarGroup()
        Me.naviStop_reason = New DevExpress.XtraNavBar.NavBarItem()
        Me.naviStop_without_reason = New DevExpress.XtraNavBar.NavBarItem()
        Me.navgStop_reason_adjust = New DevExpress.XtraNavBar.NavBarGroup()
        Me.naviStop_update = New DevExpress.XtraNavBar.NavBarItem()
        Me.naviStop_divider = New DevExpress.XtraNavBar.NavBarItem()
        Me.naviStop_reason_adjust = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.tabStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStop_reason.SuspendLayout()
        CType(Me.navStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabStop_reason
        '
        Me.tabStop_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabStop_reason.Location = New System.Drawing.Point(200, 23)
        Me.tabStop_reason.Name = "tabStop_reason"
        Me.tabStop_reason.SelectedTabPage = Me.tabpStop_reason
        Me.tabStop_reason.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.tabStop_reason.Size = New System.Drawing.Size(808, 638)
        Me.tabStop_reason.TabIndex = 4
        Me.tabStop_reason.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpStop_reason, Me.tabpStop_reason_update, Me.tabpStop_without_reason, Me.tabpStop_reason_adjust})
        '
        'tabpStop_reason
        '
        Me.tabpStop_reason.Name = "tabpStop_reason"
        Me.tabpStop_reason.Size = New System.Drawing.Size(802, 610)
        Me.tabpStop_reason.Text = "Stop reason"
        '
        'tabpStop_reason_update
        '
        Me.tabpStop_reason_update.Name = "tabpStop_reason_update"
        Me.tabpStop_reason_update.Size = New System.Drawing.Size(802, 610)
        Me.tabpStop_reason_update.Text = "Stop reason update"
        '
        'tabpStop_without_reason
        '
        Me.tabpStop_without_reason.Name = "tabpStop_without_reason"
        Me.tabpStop_without_reason.Size = New System.Drawing.Size(802, 610)
        Me.tabpStop_without_reason.Text = "Stop without reason"
        '
        'tabpStop_reason_adjust
        '
        Me.tabpStop_reason_adjust.Name = "tabpStop_reason_adjust"
        Me.tabpStop_reason_adjust.Size = New System.Drawing.Size(802, 610)
        Me.tabpStop_reason_adjust.Text = "adjust stop "
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "NavigationPage2"
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(34, 584)
        '
        'navStop_reason
        '
        Me.navStop_reason.ActiveGroup = Me.navgStop_reason
        Me.navStop_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.navStop_reason.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navgStop_reason, Me.navgStop_reason_adjust})
        Me.navStop_reason.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.naviStop_reason, Me.naviStop_without_reason, Me.naviStop_update, Me.naviStop_divider, Me.naviStop_reason_adjust})
        Me.navStop_reason.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInControl
        Me.navStop_reason.Location = New System.Drawing.Point(20, 23)
        Me.navStop_reason.Name = "navStop_reason"
        Me.navStop_reason.OptionsNavPane.ExpandedWidth = 174
        Me.navStop_reason.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.navStop_reason.Size = New System.Drawing.Size(174, 633)
        Me.navStop_reason.TabIndex = 5
        '
        'navgStop_reason
        '
        Me.navgStop_reason.Caption = "Stop reasons"
        Me.navgStop_reason.Expanded = True
        Me.navgStop_reason.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.naviStop_reason), New DevExpress.XtraNavBar.NavBarItemLink(Me.naviStop_without_reason)})
        Me.navgStop_reason.Name = "navgStop_reason"
        Me.navgStop_reason.SelectedLinkIndex = 0
        '
        'naviStop_reason
        '
        Me.naviStop_reason.Caption = "Stop Reason"
        Me.naviStop_reason.Name = "naviStop_reason"
        '
        'naviStop_without_reason
        '
        Me.naviStop_without_reason.Caption = "Stop without reason"
        Me.naviStop_without_reason.Name = "naviStop_without_reason"
        '
        'navgStop_reason_adjust
        '
        Me.navgStop_reason_adjust.Caption = "Adjust stop reasons"
        Me.navgStop_reason_adjust.Expanded = True
        Me.navgStop_reason_adjust.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.naviStop_update), New DevExpress.XtraNavBar.NavBarItemLink(Me.naviStop_divider), New DevExpress.XtraNavBar.NavBarItemLink(Me.naviStop_reason_adjust)})
        Me.navgStop_reason_adjust.Name = "navgStop_reason_adjust"
        Me.navgStop_reason_adjust.SelectedLinkIndex = 2
        '
        'naviStop_update
        '
        Me.naviStop_update.Caption = "Update stop reason"
        Me.naviStop_update.Name = "naviStop_update"
        '
        'naviStop_divider
        '
        Me.naviStop_divider.Caption = "Divide Stop"
        Me.naviStop_divider.Name = "naviStop_divider"
        '
        'naviStop_reason_adjust
        '
        Me.naviStop_reason_adjust.Caption = "Adjust stop"
        Me.naviStop_reason_adjust.Name = "naviStop_reason_adjust"
        '
        'frmStop_reason_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.navStop_reason)
        Me.Controls.Add(Me.tabStop_reason)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStop_reason_2"
        Me.Text = "Stopporsaker"
        CType(Me.tabStop_reason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStop_reason.ResumeLayout(False)
        CType(Me.navStop_reason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabStop_reason As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpStop_reason_update As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents navStop_reason As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents tabpStop_without_reason As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents navgStop_reason As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents naviStop_reason As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents naviStop_without_reason As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navgStop_reason_adjust As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents naviStop_update As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents naviStop_divider As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents naviStop_reason_adjust As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents tabpStop_reason As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpStop_reason_adjust As DevExpress.XtraTab.XtraTabPage
End Class
