<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPlanned_order_toolbar_eTouch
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPlanned_order_toolbar_eTouch))
        Me.gbMain = New System.Windows.Forms.GroupBox()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.pbShow_all_running_orders = New System.Windows.Forms.PictureBox()
        Me.pbDefault_planned_order_sorting = New System.Windows.Forms.PictureBox()
        Me.pbRefresh_running_orders = New System.Windows.Forms.PictureBox()
        Me.pbSF_planned_orders = New System.Windows.Forms.PictureBox()
        Me.pbFunction2 = New System.Windows.Forms.PictureBox()
        Me.pbFunction1 = New System.Windows.Forms.PictureBox()
        Me.lblOrder_coming_torder = New System.Windows.Forms.Label()
        Me.lblOrder_coming_part = New System.Windows.Forms.Label()
        Me.lblOrder_coming_plan_start = New System.Windows.Forms.Label()
        Me.lblActive_sorting = New System.Windows.Forms.Label()
        Me.imgColl = New DevExpress.Utils.ImageCollection(Me.components)
        Me.gbMain.SuspendLayout()
        Me.tlpMain.SuspendLayout()
        CType(Me.pbShow_all_running_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDefault_planned_order_sorting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRefresh_running_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF_planned_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFunction2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFunction1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgColl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbMain
        '
        Me.gbMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbMain.Controls.Add(Me.tlpMain)
        Me.gbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbMain.Location = New System.Drawing.Point(3, 3)
        Me.gbMain.Name = "gbMain"
        Me.gbMain.Size = New System.Drawing.Size(690, 53)
        Me.gbMain.TabIndex = 0
        Me.gbMain.TabStop = False
        '
        'tlpMain
        '
        Me.tlpMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpMain.ColumnCount = 10
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.06312!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.72387!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.62722!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.5858!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpMain.Controls.Add(Me.pbShow_all_running_orders, 9, 0)
        Me.tlpMain.Controls.Add(Me.pbDefault_planned_order_sorting, 8, 0)
        Me.tlpMain.Controls.Add(Me.pbRefresh_running_orders, 7, 0)
        Me.tlpMain.Controls.Add(Me.pbSF_planned_orders, 6, 0)
        Me.tlpMain.Controls.Add(Me.pbFunction2, 5, 0)
        Me.tlpMain.Controls.Add(Me.pbFunction1, 4, 0)
        Me.tlpMain.Controls.Add(Me.lblOrder_coming_torder, 1, 0)
        Me.tlpMain.Controls.Add(Me.lblOrder_coming_part, 2, 0)
        Me.tlpMain.Controls.Add(Me.lblOrder_coming_plan_start, 3, 0)
        Me.tlpMain.Controls.Add(Me.lblActive_sorting, 0, 0)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(3, 16)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 1
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Size = New System.Drawing.Size(684, 34)
        Me.tlpMain.TabIndex = 68
        '
        'pbShow_all_running_orders
        '
        Me.pbShow_all_running_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbShow_all_running_orders.Location = New System.Drawing.Point(649, 3)
        Me.pbShow_all_running_orders.Name = "pbShow_all_running_orders"
        Me.pbShow_all_running_orders.Size = New System.Drawing.Size(32, 28)
        Me.pbShow_all_running_orders.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbShow_all_running_orders.TabIndex = 73
        Me.pbShow_all_running_orders.TabStop = False
        '
        'pbDefault_planned_order_sorting
        '
        Me.pbDefault_planned_order_sorting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbDefault_planned_order_sorting.Location = New System.Drawing.Point(614, 3)
        Me.pbDefault_planned_order_sorting.Name = "pbDefault_planned_order_sorting"
        Me.pbDefault_planned_order_sorting.Size = New System.Drawing.Size(29, 28)
        Me.pbDefault_planned_order_sorting.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDefault_planned_order_sorting.TabIndex = 72
        Me.pbDefault_planned_order_sorting.TabStop = False
        '
        'pbRefresh_running_orders
        '
        Me.pbRefresh_running_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbRefresh_running_orders.Location = New System.Drawing.Point(579, 3)
        Me.pbRefresh_running_orders.Name = "pbRefresh_running_orders"
        Me.pbRefresh_running_orders.Size = New System.Drawing.Size(29, 28)
        Me.pbRefresh_running_orders.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRefresh_running_orders.TabIndex = 71
        Me.pbRefresh_running_orders.TabStop = False
        '
        'pbSF_planned_orders
        '
        Me.pbSF_planned_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbSF_planned_orders.Location = New System.Drawing.Point(544, 3)
        Me.pbSF_planned_orders.Name = "pbSF_planned_orders"
        Me.pbSF_planned_orders.Size = New System.Drawing.Size(29, 28)
        Me.pbSF_planned_orders.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSF_planned_orders.TabIndex = 70
        Me.pbSF_planned_orders.TabStop = False
        '
        'pbFunction2
        '
        Me.pbFunction2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbFunction2.Location = New System.Drawing.Point(509, 3)
        Me.pbFunction2.Name = "pbFunction2"
        Me.pbFunction2.Size = New System.Drawing.Size(29, 28)
        Me.pbFunction2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbFunction2.TabIndex = 69
        Me.pbFunction2.TabStop = False
        '
        'pbFunction1
        '
        Me.pbFunction1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbFunction1.Location = New System.Drawing.Point(476, 3)
        Me.pbFunction1.Name = "pbFunction1"
        Me.pbFunction1.Size = New System.Drawing.Size(27, 28)
        Me.pbFunction1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbFunction1.TabIndex = 68
        Me.pbFunction1.TabStop = False
        '
        'lblOrder_coming_torder
        '
        Me.lblOrder_coming_torder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_coming_torder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_coming_torder.Location = New System.Drawing.Point(117, 0)
        Me.lblOrder_coming_torder.Name = "lblOrder_coming_torder"
        Me.lblOrder_coming_torder.Size = New System.Drawing.Size(87, 34)
        Me.lblOrder_coming_torder.TabIndex = 33
        Me.lblOrder_coming_torder.Text = "T-order/Op"
        '
        'lblOrder_coming_part
        '
        Me.lblOrder_coming_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_coming_part.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_coming_part.Location = New System.Drawing.Point(207, 0)
        Me.lblOrder_coming_part.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOrder_coming_part.Name = "lblOrder_coming_part"
        Me.lblOrder_coming_part.Size = New System.Drawing.Size(126, 34)
        Me.lblOrder_coming_part.TabIndex = 34
        Me.lblOrder_coming_part.Text = "Artikel/Benämning"
        '
        'lblOrder_coming_plan_start
        '
        Me.lblOrder_coming_plan_start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_coming_plan_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_coming_plan_start.Location = New System.Drawing.Point(336, 0)
        Me.lblOrder_coming_plan_start.Name = "lblOrder_coming_plan_start"
        Me.lblOrder_coming_plan_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOrder_coming_plan_start.Size = New System.Drawing.Size(134, 34)
        Me.lblOrder_coming_plan_start.TabIndex = 55
        Me.lblOrder_coming_plan_start.Text = "Plan start/Plan klar"
        '
        'lblActive_sorting
        '
        Me.lblActive_sorting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActive_sorting.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActive_sorting.Location = New System.Drawing.Point(3, 0)
        Me.lblActive_sorting.Name = "lblActive_sorting"
        Me.lblActive_sorting.Size = New System.Drawing.Size(108, 34)
        Me.lblActive_sorting.TabIndex = 66
        Me.lblActive_sorting.Text = "Active sorting :"
        '
        'imgColl
        '
        Me.imgColl.ImageSize = New System.Drawing.Size(256, 256)
        Me.imgColl.ImageStream = CType(resources.GetObject("imgColl.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgColl.Images.SetKeyName(0, "trafficlight_green_256_256.png")
        Me.imgColl.Images.SetKeyName(1, "trafficlight_red_256_256.png")
        Me.imgColl.Images.SetKeyName(2, "trafficlight_yellow_256_256.png")
        Me.imgColl.Images.SetKeyName(3, "wrench.png")
        Me.imgColl.Images.SetKeyName(4, "document.png")
        Me.imgColl.Images.SetKeyName(5, "refresh.png")
        Me.imgColl.Images.SetKeyName(6, "tool_status_green.jpg")
        Me.imgColl.Images.SetKeyName(7, "tool_status_red.jpg")
        Me.imgColl.Images.SetKeyName(8, "signal_flag_checkered.png")
        Me.imgColl.Images.SetKeyName(9, "selection_replace.png")
        '
        'ucPlanned_order_toolbar_eTouch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.gbMain)
        Me.Name = "ucPlanned_order_toolbar_eTouch"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.Size = New System.Drawing.Size(696, 59)
        Me.gbMain.ResumeLayout(False)
        Me.tlpMain.ResumeLayout(False)
        CType(Me.pbShow_all_running_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDefault_planned_order_sorting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRefresh_running_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF_planned_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFunction2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFunction1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgColl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbMain As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrder_coming_torder As Label
    Friend WithEvents lblOrder_coming_part As Label
    Friend WithEvents lblOrder_coming_plan_start As Label
    Friend WithEvents lblActive_sorting As Label
    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents imgColl As DevExpress.Utils.ImageCollection
    Friend WithEvents pbShow_all_running_orders As PictureBox
    Friend WithEvents pbDefault_planned_order_sorting As PictureBox
    Friend WithEvents pbRefresh_running_orders As PictureBox
    Friend WithEvents pbSF_planned_orders As PictureBox
    Friend WithEvents pbFunction2 As PictureBox
    Friend WithEvents pbFunction1 As PictureBox
End Class
