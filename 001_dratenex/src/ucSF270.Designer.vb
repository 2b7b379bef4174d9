<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF270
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSF270))
        Me.tlpSF270_main = New System.Windows.Forms.TableLayoutPanel()
        Me.gcRunning_order = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblRunning_part_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblRunning_quantity = New DevExpress.XtraEditors.LabelControl()
        Me.lblRunning_part = New DevExpress.XtraEditors.LabelControl()
        Me.lblRunning_order = New DevExpress.XtraEditors.LabelControl()
        Me.gcPlanned_order = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.peStartSelectedOrder = New DevExpress.XtraEditors.PictureEdit()
        Me.lblPlanned_part_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_quantity = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_part = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_order = New DevExpress.XtraEditors.LabelControl()
        Me.peArrowUp = New DevExpress.XtraEditors.PictureEdit()
        Me.peArrowDown = New DevExpress.XtraEditors.PictureEdit()
        Me.gcImage = New DevExpress.XtraEditors.GroupControl()
        Me.pbStatus_image = New System.Windows.Forms.PictureBox()
        Me.gbValue_4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValue_4 = New DevExpress.XtraEditors.LabelControl()
        Me.gbValue_3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValue_3 = New DevExpress.XtraEditors.LabelControl()
        Me.gbValue_2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValue_2 = New DevExpress.XtraEditors.LabelControl()
        Me.gbValue_1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValue_1 = New DevExpress.XtraEditors.LabelControl()
        Me.tmrUpdate_values = New System.Windows.Forms.Timer(Me.components)
        Me.bgwLoadSqlValues = New System.ComponentModel.BackgroundWorker()
        Me.tlpSF270_main.SuspendLayout()
        CType(Me.gcRunning_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRunning_order.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.gcPlanned_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcPlanned_order.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.peStartSelectedOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peArrowUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peArrowDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcImage.SuspendLayout()
        CType(Me.pbStatus_image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbValue_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbValue_4.SuspendLayout()
        CType(Me.gbValue_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbValue_3.SuspendLayout()
        CType(Me.gbValue_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbValue_2.SuspendLayout()
        CType(Me.gbValue_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbValue_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpSF270_main
        '
        Me.tlpSF270_main.ColumnCount = 7
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpSF270_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpSF270_main.Controls.Add(Me.gcRunning_order, 3, 1)
        Me.tlpSF270_main.Controls.Add(Me.gcPlanned_order, 0, 1)
        Me.tlpSF270_main.Controls.Add(Me.gcImage, 5, 0)
        Me.tlpSF270_main.Controls.Add(Me.gbValue_4, 4, 0)
        Me.tlpSF270_main.Controls.Add(Me.gbValue_3, 2, 0)
        Me.tlpSF270_main.Controls.Add(Me.gbValue_2, 1, 0)
        Me.tlpSF270_main.Controls.Add(Me.gbValue_1, 0, 0)
        Me.tlpSF270_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSF270_main.Location = New System.Drawing.Point(0, 0)
        Me.tlpSF270_main.Name = "tlpSF270_main"
        Me.tlpSF270_main.RowCount = 4
        Me.tlpSF270_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpSF270_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpSF270_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpSF270_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.tlpSF270_main.Size = New System.Drawing.Size(1096, 712)
        Me.tlpSF270_main.TabIndex = 0
        '
        'gcRunning_order
        '
        Me.tlpSF270_main.SetColumnSpan(Me.gcRunning_order, 4)
        Me.gcRunning_order.Controls.Add(Me.TableLayoutPanel2)
        Me.gcRunning_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRunning_order.Location = New System.Drawing.Point(550, 109)
        Me.gcRunning_order.Name = "gcRunning_order"
        Me.gcRunning_order.Size = New System.Drawing.Size(543, 136)
        Me.gcRunning_order.TabIndex = 12
        Me.gcRunning_order.Text = "gcRunning_order"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblRunning_part_description, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRunning_quantity, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRunning_part, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRunning_order, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(539, 111)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'lblRunning_part_description
        '
        Me.lblRunning_part_description.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunning_part_description.Appearance.Options.UseFont = True
        Me.lblRunning_part_description.Appearance.Options.UseTextOptions = True
        Me.lblRunning_part_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblRunning_part_description.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblRunning_part_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRunning_part_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRunning_part_description.Location = New System.Drawing.Point(3, 77)
        Me.lblRunning_part_description.Name = "lblRunning_part_description"
        Me.lblRunning_part_description.Size = New System.Drawing.Size(371, 31)
        Me.lblRunning_part_description.TabIndex = 5
        Me.lblRunning_part_description.Text = "lblRunning_part_description"
        '
        'lblRunning_quantity
        '
        Me.lblRunning_quantity.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunning_quantity.Appearance.Options.UseFont = True
        Me.lblRunning_quantity.Appearance.Options.UseTextOptions = True
        Me.lblRunning_quantity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblRunning_quantity.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblRunning_quantity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRunning_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRunning_quantity.Location = New System.Drawing.Point(380, 40)
        Me.lblRunning_quantity.Name = "lblRunning_quantity"
        Me.TableLayoutPanel2.SetRowSpan(Me.lblRunning_quantity, 2)
        Me.lblRunning_quantity.Size = New System.Drawing.Size(156, 68)
        Me.lblRunning_quantity.TabIndex = 3
        Me.lblRunning_quantity.Text = "lblRunning_quantity"
        '
        'lblRunning_part
        '
        Me.lblRunning_part.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunning_part.Appearance.Options.UseFont = True
        Me.lblRunning_part.Appearance.Options.UseTextOptions = True
        Me.lblRunning_part.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblRunning_part.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblRunning_part.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRunning_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRunning_part.Location = New System.Drawing.Point(3, 40)
        Me.lblRunning_part.Name = "lblRunning_part"
        Me.lblRunning_part.Size = New System.Drawing.Size(371, 31)
        Me.lblRunning_part.TabIndex = 2
        Me.lblRunning_part.Text = "lblRunning_part"
        '
        'lblRunning_order
        '
        Me.lblRunning_order.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunning_order.Appearance.Options.UseFont = True
        Me.lblRunning_order.Appearance.Options.UseTextOptions = True
        Me.lblRunning_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblRunning_order.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblRunning_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRunning_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRunning_order.Location = New System.Drawing.Point(3, 3)
        Me.lblRunning_order.Name = "lblRunning_order"
        Me.lblRunning_order.Size = New System.Drawing.Size(371, 31)
        Me.lblRunning_order.TabIndex = 1
        Me.lblRunning_order.Text = "lblRunning_order"
        '
        'gcPlanned_order
        '
        Me.tlpSF270_main.SetColumnSpan(Me.gcPlanned_order, 3)
        Me.gcPlanned_order.Controls.Add(Me.TableLayoutPanel1)
        Me.gcPlanned_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPlanned_order.Location = New System.Drawing.Point(3, 109)
        Me.gcPlanned_order.Name = "gcPlanned_order"
        Me.gcPlanned_order.Size = New System.Drawing.Size(541, 136)
        Me.gcPlanned_order.TabIndex = 11
        Me.gcPlanned_order.Text = "gcPlanned_order"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Controls.Add(Me.peStartSelectedOrder, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlanned_part_description, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlanned_quantity, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlanned_part, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlanned_order, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.peArrowUp, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.peArrowDown, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(537, 111)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'peStartSelectedOrder
        '
        Me.peStartSelectedOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.peStartSelectedOrder.EditValue = My.Resources.Resources.refresh
        Me.peStartSelectedOrder.Location = New System.Drawing.Point(472, 3)
        Me.peStartSelectedOrder.Name = "peStartSelectedOrder"
        Me.peStartSelectedOrder.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.peStartSelectedOrder.Properties.Appearance.Options.UseBackColor = True
        Me.peStartSelectedOrder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.peStartSelectedOrder.Properties.PictureAlignment = System.Drawing.ContentAlignment.TopRight
        Me.peStartSelectedOrder.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.peStartSelectedOrder.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peStartSelectedOrder.Size = New System.Drawing.Size(62, 31)
        Me.peStartSelectedOrder.TabIndex = 7
        '
        'lblPlanned_part_description
        '
        Me.lblPlanned_part_description.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_part_description.Appearance.Options.UseFont = True
        Me.lblPlanned_part_description.Appearance.Options.UseTextOptions = True
        Me.lblPlanned_part_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPlanned_part_description.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblPlanned_part_description.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPlanned_part_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_part_description.Location = New System.Drawing.Point(3, 77)
        Me.lblPlanned_part_description.Name = "lblPlanned_part_description"
        Me.lblPlanned_part_description.Size = New System.Drawing.Size(396, 31)
        Me.lblPlanned_part_description.TabIndex = 4
        Me.lblPlanned_part_description.Text = "lblPlanned_part_description"
        '
        'lblPlanned_quantity
        '
        Me.lblPlanned_quantity.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_quantity.Appearance.Options.UseFont = True
        Me.lblPlanned_quantity.Appearance.Options.UseTextOptions = True
        Me.lblPlanned_quantity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPlanned_quantity.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblPlanned_quantity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPlanned_quantity, 2)
        Me.lblPlanned_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_quantity.Location = New System.Drawing.Point(405, 77)
        Me.lblPlanned_quantity.Name = "lblPlanned_quantity"
        Me.lblPlanned_quantity.Size = New System.Drawing.Size(129, 31)
        Me.lblPlanned_quantity.TabIndex = 3
        Me.lblPlanned_quantity.Text = "lblPlanned_quantity"
        '
        'lblPlanned_part
        '
        Me.lblPlanned_part.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_part.Appearance.Options.UseFont = True
        Me.lblPlanned_part.Appearance.Options.UseTextOptions = True
        Me.lblPlanned_part.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPlanned_part.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPlanned_part.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPlanned_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_part.Location = New System.Drawing.Point(3, 40)
        Me.lblPlanned_part.Name = "lblPlanned_part"
        Me.lblPlanned_part.Size = New System.Drawing.Size(396, 31)
        Me.lblPlanned_part.TabIndex = 2
        Me.lblPlanned_part.Text = "lblPlanned_part"
        '
        'lblPlanned_order
        '
        Me.lblPlanned_order.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order.Appearance.Options.UseFont = True
        Me.lblPlanned_order.Appearance.Options.UseTextOptions = True
        Me.lblPlanned_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPlanned_order.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPlanned_order.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPlanned_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_order.Location = New System.Drawing.Point(3, 3)
        Me.lblPlanned_order.Name = "lblPlanned_order"
        Me.lblPlanned_order.Size = New System.Drawing.Size(396, 31)
        Me.lblPlanned_order.TabIndex = 1
        Me.lblPlanned_order.Text = "lblPlanned_order"
        '
        'peArrowUp
        '
        Me.peArrowUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.peArrowUp.EditValue = CType(resources.GetObject("peArrowUp.EditValue"), Object)
        Me.peArrowUp.Location = New System.Drawing.Point(405, 3)
        Me.peArrowUp.Name = "peArrowUp"
        Me.peArrowUp.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.peArrowUp.Properties.Appearance.Options.UseBackColor = True
        Me.peArrowUp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.peArrowUp.Properties.PictureAlignment = System.Drawing.ContentAlignment.TopRight
        Me.peArrowUp.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.peArrowUp.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peArrowUp.Size = New System.Drawing.Size(61, 31)
        Me.peArrowUp.TabIndex = 5
        '
        'peArrowDown
        '
        Me.peArrowDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.peArrowDown.EditValue = CType(resources.GetObject("peArrowDown.EditValue"), Object)
        Me.peArrowDown.Location = New System.Drawing.Point(405, 40)
        Me.peArrowDown.Name = "peArrowDown"
        Me.peArrowDown.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.peArrowDown.Properties.Appearance.Options.UseBackColor = True
        Me.peArrowDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.peArrowDown.Properties.PictureAlignment = System.Drawing.ContentAlignment.TopRight
        Me.peArrowDown.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.peArrowDown.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peArrowDown.Size = New System.Drawing.Size(61, 31)
        Me.peArrowDown.TabIndex = 6
        '
        'gcImage
        '
        Me.tlpSF270_main.SetColumnSpan(Me.gcImage, 2)
        Me.gcImage.Controls.Add(Me.pbStatus_image)
        Me.gcImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcImage.Location = New System.Drawing.Point(878, 3)
        Me.gcImage.Name = "gcImage"
        Me.gcImage.Size = New System.Drawing.Size(215, 100)
        Me.gcImage.TabIndex = 10
        '
        'pbStatus_image
        '
        Me.pbStatus_image.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbStatus_image.Location = New System.Drawing.Point(2, 23)
        Me.pbStatus_image.MinimumSize = New System.Drawing.Size(46, 46)
        Me.pbStatus_image.Name = "pbStatus_image"
        Me.pbStatus_image.Size = New System.Drawing.Size(211, 75)
        Me.pbStatus_image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbStatus_image.TabIndex = 4
        Me.pbStatus_image.TabStop = False
        '
        'gbValue_4
        '
        Me.gbValue_4.Controls.Add(Me.lblValue_4)
        Me.gbValue_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbValue_4.Location = New System.Drawing.Point(659, 3)
        Me.gbValue_4.Name = "gbValue_4"
        Me.gbValue_4.Size = New System.Drawing.Size(213, 100)
        Me.gbValue_4.TabIndex = 9
        Me.gbValue_4.Text = "GroupControl4"
        '
        'lblValue_4
        '
        Me.lblValue_4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblValue_4.Appearance.Options.UseFont = True
        Me.lblValue_4.Appearance.Options.UseTextOptions = True
        Me.lblValue_4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblValue_4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblValue_4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValue_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_4.Location = New System.Drawing.Point(2, 23)
        Me.lblValue_4.Name = "lblValue_4"
        Me.lblValue_4.Size = New System.Drawing.Size(209, 75)
        Me.lblValue_4.TabIndex = 1
        Me.lblValue_4.Text = "lblValue_4"
        '
        'gbValue_3
        '
        Me.tlpSF270_main.SetColumnSpan(Me.gbValue_3, 2)
        Me.gbValue_3.Controls.Add(Me.lblValue_3)
        Me.gbValue_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbValue_3.Location = New System.Drawing.Point(441, 3)
        Me.gbValue_3.Name = "gbValue_3"
        Me.gbValue_3.Size = New System.Drawing.Size(212, 100)
        Me.gbValue_3.TabIndex = 8
        Me.gbValue_3.Text = "GroupControl3"
        '
        'lblValue_3
        '
        Me.lblValue_3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblValue_3.Appearance.Options.UseFont = True
        Me.lblValue_3.Appearance.Options.UseTextOptions = True
        Me.lblValue_3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblValue_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblValue_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValue_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_3.Location = New System.Drawing.Point(2, 23)
        Me.lblValue_3.Name = "lblValue_3"
        Me.lblValue_3.Size = New System.Drawing.Size(208, 75)
        Me.lblValue_3.TabIndex = 1
        Me.lblValue_3.Text = "lblValue_3"
        '
        'gbValue_2
        '
        Me.gbValue_2.Controls.Add(Me.lblValue_2)
        Me.gbValue_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbValue_2.Location = New System.Drawing.Point(222, 3)
        Me.gbValue_2.Name = "gbValue_2"
        Me.gbValue_2.Size = New System.Drawing.Size(213, 100)
        Me.gbValue_2.TabIndex = 7
        Me.gbValue_2.Text = "GroupControl2"
        '
        'lblValue_2
        '
        Me.lblValue_2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblValue_2.Appearance.Options.UseFont = True
        Me.lblValue_2.Appearance.Options.UseTextOptions = True
        Me.lblValue_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblValue_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblValue_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValue_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_2.Location = New System.Drawing.Point(2, 23)
        Me.lblValue_2.Name = "lblValue_2"
        Me.lblValue_2.Size = New System.Drawing.Size(209, 75)
        Me.lblValue_2.TabIndex = 1
        Me.lblValue_2.Text = "lblValue_2"
        '
        'gbValue_1
        '
        Me.gbValue_1.Controls.Add(Me.lblValue_1)
        Me.gbValue_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbValue_1.Location = New System.Drawing.Point(3, 3)
        Me.gbValue_1.Name = "gbValue_1"
        Me.gbValue_1.Size = New System.Drawing.Size(213, 100)
        Me.gbValue_1.TabIndex = 6
        Me.gbValue_1.Text = "GroupControl1"
        '
        'lblValue_1
        '
        Me.lblValue_1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblValue_1.Appearance.Options.UseFont = True
        Me.lblValue_1.Appearance.Options.UseTextOptions = True
        Me.lblValue_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblValue_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblValue_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValue_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_1.Location = New System.Drawing.Point(2, 23)
        Me.lblValue_1.Name = "lblValue_1"
        Me.lblValue_1.Size = New System.Drawing.Size(209, 75)
        Me.lblValue_1.TabIndex = 0
        Me.lblValue_1.Text = "lblValue_1"
        '
        'tmrUpdate_values
        '
        Me.tmrUpdate_values.Interval = 120000
        '
        'bgwLoadSqlValues
        '
        '
        'ucSF270
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpSF270_main)
        Me.Name = "ucSF270"
        Me.Size = New System.Drawing.Size(1096, 712)
        Me.tlpSF270_main.ResumeLayout(False)
        CType(Me.gcRunning_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRunning_order.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.gcPlanned_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcPlanned_order.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.peStartSelectedOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peArrowUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peArrowDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcImage.ResumeLayout(False)
        CType(Me.pbStatus_image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbValue_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbValue_4.ResumeLayout(False)
        CType(Me.gbValue_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbValue_3.ResumeLayout(False)
        CType(Me.gbValue_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbValue_2.ResumeLayout(False)
        CType(Me.gbValue_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbValue_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpSF270_main As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tmrUpdate_values As System.Windows.Forms.Timer
    Friend WithEvents gbValue_4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblValue_4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gbValue_3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblValue_3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gbValue_2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblValue_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gbValue_1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblValue_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcImage As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pbStatus_image As System.Windows.Forms.PictureBox
    Friend WithEvents gcRunning_order As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcPlanned_order As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPlanned_quantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_part As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblRunning_quantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRunning_part As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRunning_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRunning_part_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_part_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents peStartSelectedOrder As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents peArrowUp As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents peArrowDown As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents bgwLoadSqlValues As ComponentModel.BackgroundWorker
End Class
