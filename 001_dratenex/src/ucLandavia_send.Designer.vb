<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucLandavia_send
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.lblScan = New DevExpress.XtraEditors.LabelControl()
        Me.btnHome = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.lblScanned_amount = New DevExpress.XtraEditors.LabelControl()
        Me.gcSend = New DevExpress.XtraGrid.GridControl()
        Me.gvSend = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_pallet = New System.ComponentModel.BackgroundWorker()
        Me.tmrLoad_pallet = New System.Windows.Forms.Timer(Me.components)
        Me.tblpMain.SuspendLayout()
        CType(Me.gcSend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.Controls.Add(Me.lblScan, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnHome, 2, 4)
        Me.tblpMain.Controls.Add(Me.btnSend, 2, 1)
        Me.tblpMain.Controls.Add(Me.lblScanned_amount, 0, 1)
        Me.tblpMain.Controls.Add(Me.gcSend, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 6
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1024, 768)
        Me.tblpMain.TabIndex = 0
        '
        'lblScan
        '
        Me.lblScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan.Location = New System.Drawing.Point(3, 3)
        Me.lblScan.Name = "lblScan"
        Me.lblScan.Size = New System.Drawing.Size(431, 44)
        Me.lblScan.TabIndex = 1
        Me.lblScan.Text = "-"
        '
        'btnHome
        '
        Me.btnHome.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHome.Appearance.Options.UseFont = True
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHome.Location = New System.Drawing.Point(877, 503)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(144, 144)
        Me.btnHome.TabIndex = 2
        Me.btnHome.Text = "Backa"
        '
        'btnSend
        '
        Me.btnSend.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Appearance.Options.UseFont = True
        Me.btnSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSend.Location = New System.Drawing.Point(877, 53)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(144, 144)
        Me.btnSend.TabIndex = 3
        Me.btnSend.Text = "Skicka"
        '
        'lblScanned_amount
        '
        Me.lblScanned_amount.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanned_amount.Appearance.Options.UseFont = True
        Me.lblScanned_amount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScanned_amount.Location = New System.Drawing.Point(3, 53)
        Me.lblScanned_amount.Name = "lblScanned_amount"
        Me.lblScanned_amount.Size = New System.Drawing.Size(431, 144)
        Me.lblScanned_amount.TabIndex = 4
        Me.lblScanned_amount.Text = "-"
        '
        'gcSend
        '
        Me.tblpMain.SetColumnSpan(Me.gcSend, 2)
        Me.gcSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSend.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcSend.Location = New System.Drawing.Point(3, 203)
        Me.gcSend.MainView = Me.gvSend
        Me.gcSend.Name = "gcSend"
        Me.tblpMain.SetRowSpan(Me.gcSend, 4)
        Me.gcSend.Size = New System.Drawing.Size(868, 562)
        Me.gcSend.TabIndex = 5
        Me.gcSend.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSend})
        '
        'gvSend
        '
        Me.gvSend.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSend.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSend.GridControl = Me.gcSend
        Me.gvSend.Name = "gvSend"
        Me.gvSend.OptionsBehavior.Editable = False
        Me.gvSend.OptionsView.EnableAppearanceOddRow = True
        Me.gvSend.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_pallet
        '
        '
        'tmrLoad_pallet
        '
        Me.tmrLoad_pallet.Enabled = True
        Me.tmrLoad_pallet.Interval = 500
        '
        'ucLandavia_send
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucLandavia_send"
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.gcSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As Windows.Forms.TableLayoutPanel
    Friend WithEvents lblScan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHome As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_pallet As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrLoad_pallet As Windows.Forms.Timer
    Friend WithEvents lblScanned_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcSend As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSend As DevExpress.XtraGrid.Views.Grid.GridView
End Class
