<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDashboardMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboardMenu))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.bbiCreateWindows = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiOrderWindows = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiLayer = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiGridSize = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiSaveSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiPauseUpdate = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiExitDashboard = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiClearStartfile = New DevExpress.XtraBars.BarButtonItem()
        Me.bsiSelectDashboard = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.gcControls = New DevExpress.XtraGrid.GridControl()
        Me.gvControls = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoadDashboardTypes = New System.ComponentModel.BackgroundWorker()
        Me.bbiDownloadNewVersion = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcControls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.AllowMinimizeRibbon = False
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.bbiCreateWindows, Me.bbiOrderWindows, Me.bbiLayer, Me.bbiGridSize, Me.bbiSaveSettings, Me.bbiPauseUpdate, Me.bbiExitDashboard, Me.BarButtonItem1, Me.bbiClearStartfile, Me.bsiSelectDashboard, Me.RibbonControl.SearchEditItem, Me.bbiDownloadNewVersion})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 14
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.Size = New System.Drawing.Size(1045, 132)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'bbiCreateWindows
        '
        Me.bbiCreateWindows.Caption = "create window"
        Me.bbiCreateWindows.Id = 2
        Me.bbiCreateWindows.ImageOptions.Image = CType(resources.GetObject("bbiCreateWindows.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiCreateWindows.ImageOptions.LargeImage = CType(resources.GetObject("bbiCreateWindows.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiCreateWindows.Name = "bbiCreateWindows"
        '
        'bbiOrderWindows
        '
        Me.bbiOrderWindows.Caption = "order windows"
        Me.bbiOrderWindows.Id = 3
        Me.bbiOrderWindows.ImageOptions.Image = CType(resources.GetObject("bbiOrderWindows.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiOrderWindows.ImageOptions.LargeImage = CType(resources.GetObject("bbiOrderWindows.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiOrderWindows.Name = "bbiOrderWindows"
        Me.bbiOrderWindows.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bbiLayer
        '
        Me.bbiLayer.Caption = "Layer"
        Me.bbiLayer.Id = 4
        Me.bbiLayer.ImageOptions.Image = CType(resources.GetObject("bbiLayer.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiLayer.ImageOptions.LargeImage = CType(resources.GetObject("bbiLayer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiLayer.Name = "bbiLayer"
        '
        'bbiGridSize
        '
        Me.bbiGridSize.Caption = "grid size"
        Me.bbiGridSize.Id = 5
        Me.bbiGridSize.ImageOptions.Image = CType(resources.GetObject("bbiGridSize.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiGridSize.ImageOptions.LargeImage = CType(resources.GetObject("bbiGridSize.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiGridSize.Name = "bbiGridSize"
        '
        'bbiSaveSettings
        '
        Me.bbiSaveSettings.Caption = "save settings"
        Me.bbiSaveSettings.Id = 6
        Me.bbiSaveSettings.ImageOptions.Image = CType(resources.GetObject("bbiSaveSettings.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiSaveSettings.ImageOptions.LargeImage = CType(resources.GetObject("bbiSaveSettings.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiSaveSettings.Name = "bbiSaveSettings"
        '
        'bbiPauseUpdate
        '
        Me.bbiPauseUpdate.Caption = "pause update"
        Me.bbiPauseUpdate.Id = 7
        Me.bbiPauseUpdate.ImageOptions.Image = CType(resources.GetObject("bbiPauseUpdate.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiPauseUpdate.ImageOptions.LargeImage = CType(resources.GetObject("bbiPauseUpdate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiPauseUpdate.Name = "bbiPauseUpdate"
        '
        'bbiExitDashboard
        '
        Me.bbiExitDashboard.Caption = "exit"
        Me.bbiExitDashboard.Id = 8
        Me.bbiExitDashboard.ImageOptions.Image = CType(resources.GetObject("bbiExitDashboard.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiExitDashboard.ImageOptions.LargeImage = CType(resources.GetObject("bbiExitDashboard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiExitDashboard.Name = "bbiExitDashboard"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 9
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'bbiClearStartfile
        '
        Me.bbiClearStartfile.Caption = "Clear startfile"
        Me.bbiClearStartfile.Id = 10
        Me.bbiClearStartfile.ImageOptions.Image = CType(resources.GetObject("bbiClearStartfile.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiClearStartfile.ImageOptions.LargeImage = CType(resources.GetObject("bbiClearStartfile.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiClearStartfile.Name = "bbiClearStartfile"
        Me.bbiClearStartfile.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bsiSelectDashboard
        '
        Me.bsiSelectDashboard.Caption = "Select Dashboard"
        Me.bsiSelectDashboard.Id = 12
        Me.bsiSelectDashboard.ImageOptions.Image = CType(resources.GetObject("bsiSelectDashboard.ImageOptions.Image"), System.Drawing.Image)
        Me.bsiSelectDashboard.ImageOptions.LargeImage = CType(resources.GetObject("bsiSelectDashboard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bsiSelectDashboard.Name = "bsiSelectDashboard"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiCreateWindows)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiOrderWindows)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiLayer)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiGridSize)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiSaveSettings)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiPauseUpdate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bsiSelectDashboard)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiDownloadNewVersion)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiClearStartfile)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbiExitDashboard)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 648)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1045, 24)
        '
        'gcControls
        '
        Me.gcControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcControls.Location = New System.Drawing.Point(0, 132)
        Me.gcControls.MainView = Me.gvControls
        Me.gcControls.MenuManager = Me.RibbonControl
        Me.gcControls.Name = "gcControls"
        Me.gcControls.Size = New System.Drawing.Size(1045, 516)
        Me.gcControls.TabIndex = 2
        Me.gcControls.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvControls})
        '
        'gvControls
        '
        Me.gvControls.GridControl = Me.gcControls
        Me.gvControls.Name = "gvControls"
        Me.gvControls.OptionsView.ShowGroupPanel = False
        '
        'bbiDownloadNewVersion
        '
        Me.bbiDownloadNewVersion.Caption = "Download new version"
        Me.bbiDownloadNewVersion.Id = 13
        Me.bbiDownloadNewVersion.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.bbiDownloadNewVersion.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.bbiDownloadNewVersion.Name = "bbiDownloadNewVersion"
        '
        'frmDashboardMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1045, 672)
        Me.Controls.Add(Me.gcControls)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDashboardMenu.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDashboardMenu"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmDashboardMenu"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcControls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents bbiCreateWindows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiOrderWindows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiLayer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiGridSize As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiSaveSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiPauseUpdate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiExitDashboard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcControls As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvControls As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoadDashboardTypes As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbiClearStartfile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bsiSelectDashboard As DevExpress.XtraBars.BarSubItem
    Friend WithEvents bbiDownloadNewVersion As DevExpress.XtraBars.BarButtonItem
End Class
