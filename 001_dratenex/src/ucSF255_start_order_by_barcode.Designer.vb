<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF255_start_order_by_barcode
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
        Me.gcStarted_orders = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvStarted_orders = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwStart_wo = New System.ComponentModel.BackgroundWorker()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.pbScan_status_ok = New System.Windows.Forms.PictureBox()
        Me.pbScan_status_not_ready = New System.Windows.Forms.PictureBox()
        Me.bgwOk_button_enabled = New System.ComponentModel.BackgroundWorker()
        Me.lblOrders_started = New System.Windows.Forms.Label()
        Me.lblOrders_failed = New System.Windows.Forms.Label()
        Me.lblOrders_started_value = New System.Windows.Forms.Label()
        Me.lblOrder_failed_value = New System.Windows.Forms.Label()
        Me.btnRetry_failed_orders = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcStarted_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStarted_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbScan_status_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbScan_status_not_ready, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcStarted_orders
        '
        Me.gcStarted_orders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStarted_orders.Location = New System.Drawing.Point(0, 0)
        Me.gcStarted_orders.MainView = Me.GridView1
        Me.gcStarted_orders.Name = "gcStarted_orders"
        Me.gcStarted_orders.Size = New System.Drawing.Size(468, 256)
        Me.gcStarted_orders.TabIndex = 5
        Me.gcStarted_orders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcStarted_orders
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'gvStarted_orders
        '
        Me.gvStarted_orders.Name = "gvStarted_orders"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(372, 316)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(3, 316)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'bgwStart_wo
        '
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(172, 479)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblInfo.TabIndex = 3
        '
        'txtInput
        '
        Me.txtInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInput.Location = New System.Drawing.Point(0, 262)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(468, 20)
        Me.txtInput.TabIndex = 4
        Me.txtInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbScan_status_ok
        '
        Me.pbScan_status_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbScan_status_ok.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pbScan_status_ok.Location = New System.Drawing.Point(207, 316)
        Me.pbScan_status_ok.Name = "pbScan_status_ok"
        Me.pbScan_status_ok.Size = New System.Drawing.Size(57, 21)
        Me.pbScan_status_ok.TabIndex = 1
        Me.pbScan_status_ok.TabStop = False
        '
        'pbScan_status_not_ready
        '
        Me.pbScan_status_not_ready.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbScan_status_not_ready.BackColor = System.Drawing.Color.Red
        Me.pbScan_status_not_ready.Location = New System.Drawing.Point(207, 316)
        Me.pbScan_status_not_ready.Name = "pbScan_status_not_ready"
        Me.pbScan_status_not_ready.Size = New System.Drawing.Size(57, 21)
        Me.pbScan_status_not_ready.TabIndex = 0
        Me.pbScan_status_not_ready.TabStop = False
        '
        'bgwOk_button_enabled
        '
        '
        'lblOrders_started
        '
        Me.lblOrders_started.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOrders_started.AutoSize = True
        Me.lblOrders_started.Location = New System.Drawing.Point(3, 285)
        Me.lblOrders_started.Name = "lblOrders_started"
        Me.lblOrders_started.Size = New System.Drawing.Size(71, 13)
        Me.lblOrders_started.TabIndex = 6
        Me.lblOrders_started.Text = "orders started"
        '
        'lblOrders_failed
        '
        Me.lblOrders_failed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOrders_failed.AutoSize = True
        Me.lblOrders_failed.Location = New System.Drawing.Point(3, 300)
        Me.lblOrders_failed.Name = "lblOrders_failed"
        Me.lblOrders_failed.Size = New System.Drawing.Size(64, 13)
        Me.lblOrders_failed.TabIndex = 7
        Me.lblOrders_failed.Text = "orders failed"
        '
        'lblOrders_started_value
        '
        Me.lblOrders_started_value.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOrders_started_value.AutoSize = True
        Me.lblOrders_started_value.Location = New System.Drawing.Point(97, 285)
        Me.lblOrders_started_value.Name = "lblOrders_started_value"
        Me.lblOrders_started_value.Size = New System.Drawing.Size(24, 13)
        Me.lblOrders_started_value.TabIndex = 8
        Me.lblOrders_started_value.Text = "0/0"
        '
        'lblOrder_failed_value
        '
        Me.lblOrder_failed_value.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOrder_failed_value.AutoSize = True
        Me.lblOrder_failed_value.Location = New System.Drawing.Point(97, 298)
        Me.lblOrder_failed_value.Name = "lblOrder_failed_value"
        Me.lblOrder_failed_value.Size = New System.Drawing.Size(13, 13)
        Me.lblOrder_failed_value.TabIndex = 9
        Me.lblOrder_failed_value.Text = "0"
        '
        'btnRetry_failed_orders
        '
        Me.btnRetry_failed_orders.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRetry_failed_orders.Location = New System.Drawing.Point(149, 288)
        Me.btnRetry_failed_orders.Name = "btnRetry_failed_orders"
        Me.btnRetry_failed_orders.Size = New System.Drawing.Size(188, 23)
        Me.btnRetry_failed_orders.TabIndex = 10
        Me.btnRetry_failed_orders.Text = "Retry failed"
        '
        'ucSF255_start_order_by_barcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnRetry_failed_orders)
        Me.Controls.Add(Me.lblOrder_failed_value)
        Me.Controls.Add(Me.lblOrders_started_value)
        Me.Controls.Add(Me.lblOrders_failed)
        Me.Controls.Add(Me.lblOrders_started)
        Me.Controls.Add(Me.pbScan_status_not_ready)
        Me.Controls.Add(Me.pbScan_status_ok)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gcStarted_orders)
        Me.Name = "ucSF255_start_order_by_barcode"
        Me.Size = New System.Drawing.Size(471, 351)
        CType(Me.gcStarted_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStarted_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbScan_status_ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbScan_status_not_ready, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcStarted_orders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStarted_orders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwStart_wo As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents pbScan_status_ok As System.Windows.Forms.PictureBox
    Friend WithEvents pbScan_status_not_ready As System.Windows.Forms.PictureBox
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwOk_button_enabled As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblOrders_started As System.Windows.Forms.Label
    Friend WithEvents lblOrders_failed As System.Windows.Forms.Label
    Friend WithEvents lblOrders_started_value As System.Windows.Forms.Label
    Friend WithEvents lblOrder_failed_value As System.Windows.Forms.Label
    Friend WithEvents btnRetry_failed_orders As DevExpress.XtraEditors.SimpleButton
End Class
