<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucErp_reporting_SAP_idoc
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxInfo = New System.Windows.Forms.GroupBox()
        Me.tblpInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCard_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblOp_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblWork_order_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblCancellation_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblGood_qty_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap_reason_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSetup_time_machine_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSetup_time_person_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPerson_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaterial_number_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_unit_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblWarehouse_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMovement_type_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblCard_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblOp_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblWork_order_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblCancellation = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblGood_qty = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap_reason = New DevExpress.XtraEditors.LabelControl()
        Me.lblSetup_time_machine = New DevExpress.XtraEditors.LabelControl()
        Me.lblSetup_time_person = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblPerson_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaterial_number = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_unit = New DevExpress.XtraEditors.LabelControl()
        Me.lblWarehouse = New DevExpress.XtraEditors.LabelControl()
        Me.lblMovement_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblQuantity_material_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblUnit_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaterial_reason_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblQuantity_material = New DevExpress.XtraEditors.LabelControl()
        Me.lblUnit = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaterial_reason = New DevExpress.XtraEditors.LabelControl()
        Me.gbxFiles = New System.Windows.Forms.GroupBox()
        Me.gcFiles = New DevExpress.XtraGrid.GridControl()
        Me.gvFiles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tblpButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.btnTry_again = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_files = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        Me.gbxInfo.SuspendLayout()
        Me.tblpInfo.SuspendLayout()
        Me.gbxFiles.SuspendLayout()
        CType(Me.gcFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 1
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Controls.Add(Me.gbxInfo, 0, 0)
        Me.tblpMain.Controls.Add(Me.gbxFiles, 0, 1)
        Me.tblpMain.Controls.Add(Me.tblpButtons, 0, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.61776!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.38224!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.tblpMain.Size = New System.Drawing.Size(728, 555)
        Me.tblpMain.TabIndex = 0
        '
        'gbxInfo
        '
        Me.gbxInfo.Controls.Add(Me.tblpInfo)
        Me.gbxInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxInfo.Location = New System.Drawing.Point(3, 3)
        Me.gbxInfo.Name = "gbxInfo"
        Me.gbxInfo.Size = New System.Drawing.Size(722, 308)
        Me.gbxInfo.TabIndex = 0
        Me.gbxInfo.TabStop = False
        Me.gbxInfo.Text = "Information"
        '
        'tblpInfo
        '
        Me.tblpInfo.ColumnCount = 4
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInfo.Controls.Add(Me.lblCard_no_label, 0, 0)
        Me.tblpInfo.Controls.Add(Me.lblOp_no_label, 0, 1)
        Me.tblpInfo.Controls.Add(Me.lblWork_order_no_label, 0, 2)
        Me.tblpInfo.Controls.Add(Me.lblCancellation_label, 0, 3)
        Me.tblpInfo.Controls.Add(Me.lblDate_label, 0, 4)
        Me.tblpInfo.Controls.Add(Me.lblGood_qty_label, 0, 5)
        Me.tblpInfo.Controls.Add(Me.lblScrap_label, 0, 6)
        Me.tblpInfo.Controls.Add(Me.lblScrap_reason_label, 0, 7)
        Me.tblpInfo.Controls.Add(Me.lblSetup_time_machine_label, 2, 0)
        Me.tblpInfo.Controls.Add(Me.lblSetup_time_person_label, 2, 1)
        Me.tblpInfo.Controls.Add(Me.lblMachine_time_label, 2, 2)
        Me.tblpInfo.Controls.Add(Me.lblPerson_time_label, 2, 3)
        Me.tblpInfo.Controls.Add(Me.lblMaterial_number_label, 2, 4)
        Me.tblpInfo.Controls.Add(Me.lblProduction_unit_label, 2, 5)
        Me.tblpInfo.Controls.Add(Me.lblWarehouse_label, 2, 6)
        Me.tblpInfo.Controls.Add(Me.lblMovement_type_label, 2, 7)
        Me.tblpInfo.Controls.Add(Me.lblCard_no, 1, 0)
        Me.tblpInfo.Controls.Add(Me.lblOp_no, 1, 1)
        Me.tblpInfo.Controls.Add(Me.lblWork_order_no, 1, 2)
        Me.tblpInfo.Controls.Add(Me.lblCancellation, 1, 3)
        Me.tblpInfo.Controls.Add(Me.lblDate, 1, 4)
        Me.tblpInfo.Controls.Add(Me.lblGood_qty, 1, 5)
        Me.tblpInfo.Controls.Add(Me.lblScrap, 1, 6)
        Me.tblpInfo.Controls.Add(Me.lblScrap_reason, 1, 7)
        Me.tblpInfo.Controls.Add(Me.lblSetup_time_machine, 3, 0)
        Me.tblpInfo.Controls.Add(Me.lblSetup_time_person, 3, 1)
        Me.tblpInfo.Controls.Add(Me.lblMachine_time, 3, 2)
        Me.tblpInfo.Controls.Add(Me.lblPerson_time, 3, 3)
        Me.tblpInfo.Controls.Add(Me.lblMaterial_number, 3, 4)
        Me.tblpInfo.Controls.Add(Me.lblProduction_unit, 3, 5)
        Me.tblpInfo.Controls.Add(Me.lblWarehouse, 3, 6)
        Me.tblpInfo.Controls.Add(Me.lblMovement_type, 3, 7)
        Me.tblpInfo.Controls.Add(Me.lblQuantity_material_label, 2, 8)
        Me.tblpInfo.Controls.Add(Me.lblUnit_label, 2, 9)
        Me.tblpInfo.Controls.Add(Me.lblMaterial_reason_label, 2, 10)
        Me.tblpInfo.Controls.Add(Me.lblQuantity_material, 3, 8)
        Me.tblpInfo.Controls.Add(Me.lblUnit, 3, 9)
        Me.tblpInfo.Controls.Add(Me.lblMaterial_reason, 3, 10)
        Me.tblpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInfo.Location = New System.Drawing.Point(3, 17)
        Me.tblpInfo.Name = "tblpInfo"
        Me.tblpInfo.RowCount = 12
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInfo.Size = New System.Drawing.Size(716, 288)
        Me.tblpInfo.TabIndex = 0
        '
        'lblCard_no_label
        '
        Me.lblCard_no_label.Appearance.Options.UseTextOptions = True
        Me.lblCard_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCard_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCard_no_label.Location = New System.Drawing.Point(3, 3)
        Me.lblCard_no_label.Name = "lblCard_no_label"
        Me.lblCard_no_label.Size = New System.Drawing.Size(132, 19)
        Me.lblCard_no_label.TabIndex = 0
        Me.lblCard_no_label.Text = "Återrapporteringsnummer:"
        '
        'lblOp_no_label
        '
        Me.lblOp_no_label.Appearance.Options.UseTextOptions = True
        Me.lblOp_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOp_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_no_label.Location = New System.Drawing.Point(3, 28)
        Me.lblOp_no_label.Name = "lblOp_no_label"
        Me.lblOp_no_label.Size = New System.Drawing.Size(132, 19)
        Me.lblOp_no_label.TabIndex = 1
        Me.lblOp_no_label.Text = "Operationsnummer:"
        '
        'lblWork_order_no_label
        '
        Me.lblWork_order_no_label.Appearance.Options.UseTextOptions = True
        Me.lblWork_order_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblWork_order_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no_label.Location = New System.Drawing.Point(3, 53)
        Me.lblWork_order_no_label.Name = "lblWork_order_no_label"
        Me.lblWork_order_no_label.Size = New System.Drawing.Size(132, 19)
        Me.lblWork_order_no_label.TabIndex = 2
        Me.lblWork_order_no_label.Text = "Produktionsordernummer:"
        '
        'lblCancellation_label
        '
        Me.lblCancellation_label.Appearance.Options.UseTextOptions = True
        Me.lblCancellation_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCancellation_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCancellation_label.Location = New System.Drawing.Point(3, 78)
        Me.lblCancellation_label.Name = "lblCancellation_label"
        Me.lblCancellation_label.Size = New System.Drawing.Size(132, 19)
        Me.lblCancellation_label.TabIndex = 3
        Me.lblCancellation_label.Text = "Slutrapporteringsindikator:"
        '
        'lblDate_label
        '
        Me.lblDate_label.Appearance.Options.UseTextOptions = True
        Me.lblDate_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDate_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate_label.Location = New System.Drawing.Point(3, 103)
        Me.lblDate_label.Name = "lblDate_label"
        Me.lblDate_label.Size = New System.Drawing.Size(132, 19)
        Me.lblDate_label.TabIndex = 4
        Me.lblDate_label.Text = "Bokningsdatum:"
        '
        'lblGood_qty_label
        '
        Me.lblGood_qty_label.Appearance.Options.UseTextOptions = True
        Me.lblGood_qty_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblGood_qty_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGood_qty_label.Location = New System.Drawing.Point(3, 128)
        Me.lblGood_qty_label.Name = "lblGood_qty_label"
        Me.lblGood_qty_label.Size = New System.Drawing.Size(132, 19)
        Me.lblGood_qty_label.TabIndex = 5
        Me.lblGood_qty_label.Text = "Felfri kvantitet:"
        '
        'lblScrap_label
        '
        Me.lblScrap_label.Appearance.Options.UseTextOptions = True
        Me.lblScrap_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblScrap_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_label.Location = New System.Drawing.Point(3, 153)
        Me.lblScrap_label.Name = "lblScrap_label"
        Me.lblScrap_label.Size = New System.Drawing.Size(132, 19)
        Me.lblScrap_label.TabIndex = 6
        Me.lblScrap_label.Text = "Kassation:"
        '
        'lblScrap_reason_label
        '
        Me.lblScrap_reason_label.Appearance.Options.UseTextOptions = True
        Me.lblScrap_reason_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblScrap_reason_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason_label.Location = New System.Drawing.Point(3, 178)
        Me.lblScrap_reason_label.Name = "lblScrap_reason_label"
        Me.lblScrap_reason_label.Size = New System.Drawing.Size(132, 19)
        Me.lblScrap_reason_label.TabIndex = 7
        Me.lblScrap_reason_label.Text = "Orsakskod:"
        '
        'lblSetup_time_machine_label
        '
        Me.lblSetup_time_machine_label.Appearance.Options.UseTextOptions = True
        Me.lblSetup_time_machine_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSetup_time_machine_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetup_time_machine_label.Location = New System.Drawing.Point(380, 3)
        Me.lblSetup_time_machine_label.Name = "lblSetup_time_machine_label"
        Me.lblSetup_time_machine_label.Size = New System.Drawing.Size(94, 19)
        Me.lblSetup_time_machine_label.TabIndex = 9
        Me.lblSetup_time_machine_label.Text = "Ställtid maskin:"
        '
        'lblSetup_time_person_label
        '
        Me.lblSetup_time_person_label.Appearance.Options.UseTextOptions = True
        Me.lblSetup_time_person_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSetup_time_person_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetup_time_person_label.Location = New System.Drawing.Point(380, 28)
        Me.lblSetup_time_person_label.Name = "lblSetup_time_person_label"
        Me.lblSetup_time_person_label.Size = New System.Drawing.Size(94, 19)
        Me.lblSetup_time_person_label.TabIndex = 10
        Me.lblSetup_time_person_label.Text = "Ställtid personal:"
        '
        'lblMachine_time_label
        '
        Me.lblMachine_time_label.Appearance.Options.UseTextOptions = True
        Me.lblMachine_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_time_label.Location = New System.Drawing.Point(380, 53)
        Me.lblMachine_time_label.Name = "lblMachine_time_label"
        Me.lblMachine_time_label.Size = New System.Drawing.Size(94, 19)
        Me.lblMachine_time_label.TabIndex = 11
        Me.lblMachine_time_label.Text = "Maskintid:"
        '
        'lblPerson_time_label
        '
        Me.lblPerson_time_label.Appearance.Options.UseTextOptions = True
        Me.lblPerson_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPerson_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPerson_time_label.Location = New System.Drawing.Point(380, 78)
        Me.lblPerson_time_label.Name = "lblPerson_time_label"
        Me.lblPerson_time_label.Size = New System.Drawing.Size(94, 19)
        Me.lblPerson_time_label.TabIndex = 12
        Me.lblPerson_time_label.Text = "Personaltid:"
        '
        'lblMaterial_number_label
        '
        Me.lblMaterial_number_label.Appearance.Options.UseTextOptions = True
        Me.lblMaterial_number_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMaterial_number_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaterial_number_label.Location = New System.Drawing.Point(380, 103)
        Me.lblMaterial_number_label.Name = "lblMaterial_number_label"
        Me.lblMaterial_number_label.Size = New System.Drawing.Size(94, 19)
        Me.lblMaterial_number_label.TabIndex = 13
        Me.lblMaterial_number_label.Text = "Materialnummer:"
        '
        'lblProduction_unit_label
        '
        Me.lblProduction_unit_label.Appearance.Options.UseTextOptions = True
        Me.lblProduction_unit_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_unit_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_unit_label.Location = New System.Drawing.Point(380, 128)
        Me.lblProduction_unit_label.Name = "lblProduction_unit_label"
        Me.lblProduction_unit_label.Size = New System.Drawing.Size(94, 19)
        Me.lblProduction_unit_label.TabIndex = 14
        Me.lblProduction_unit_label.Text = "Produktionsenhet:"
        '
        'lblWarehouse_label
        '
        Me.lblWarehouse_label.Appearance.Options.UseTextOptions = True
        Me.lblWarehouse_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblWarehouse_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarehouse_label.Location = New System.Drawing.Point(380, 153)
        Me.lblWarehouse_label.Name = "lblWarehouse_label"
        Me.lblWarehouse_label.Size = New System.Drawing.Size(94, 19)
        Me.lblWarehouse_label.TabIndex = 15
        Me.lblWarehouse_label.Text = "Lager:"
        '
        'lblMovement_type_label
        '
        Me.lblMovement_type_label.Appearance.Options.UseTextOptions = True
        Me.lblMovement_type_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMovement_type_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMovement_type_label.Location = New System.Drawing.Point(380, 178)
        Me.lblMovement_type_label.Name = "lblMovement_type_label"
        Me.lblMovement_type_label.Size = New System.Drawing.Size(94, 19)
        Me.lblMovement_type_label.TabIndex = 16
        Me.lblMovement_type_label.Text = "Rörelsetyp:"
        '
        'lblCard_no
        '
        Me.lblCard_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCard_no.Location = New System.Drawing.Point(141, 3)
        Me.lblCard_no.Name = "lblCard_no"
        Me.lblCard_no.Size = New System.Drawing.Size(233, 19)
        Me.lblCard_no.TabIndex = 17
        '
        'lblOp_no
        '
        Me.lblOp_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_no.Location = New System.Drawing.Point(141, 28)
        Me.lblOp_no.Name = "lblOp_no"
        Me.lblOp_no.Size = New System.Drawing.Size(233, 19)
        Me.lblOp_no.TabIndex = 18
        '
        'lblWork_order_no
        '
        Me.lblWork_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no.Location = New System.Drawing.Point(141, 53)
        Me.lblWork_order_no.Name = "lblWork_order_no"
        Me.lblWork_order_no.Size = New System.Drawing.Size(233, 19)
        Me.lblWork_order_no.TabIndex = 19
        '
        'lblCancellation
        '
        Me.lblCancellation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCancellation.Location = New System.Drawing.Point(141, 78)
        Me.lblCancellation.Name = "lblCancellation"
        Me.lblCancellation.Size = New System.Drawing.Size(233, 19)
        Me.lblCancellation.TabIndex = 20
        '
        'lblDate
        '
        Me.lblDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate.Location = New System.Drawing.Point(141, 103)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(233, 19)
        Me.lblDate.TabIndex = 21
        '
        'lblGood_qty
        '
        Me.lblGood_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGood_qty.Location = New System.Drawing.Point(141, 128)
        Me.lblGood_qty.Name = "lblGood_qty"
        Me.lblGood_qty.Size = New System.Drawing.Size(233, 19)
        Me.lblGood_qty.TabIndex = 22
        '
        'lblScrap
        '
        Me.lblScrap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap.Location = New System.Drawing.Point(141, 153)
        Me.lblScrap.Name = "lblScrap"
        Me.lblScrap.Size = New System.Drawing.Size(233, 19)
        Me.lblScrap.TabIndex = 23
        '
        'lblScrap_reason
        '
        Me.lblScrap_reason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_reason.Location = New System.Drawing.Point(141, 178)
        Me.lblScrap_reason.Name = "lblScrap_reason"
        Me.lblScrap_reason.Size = New System.Drawing.Size(233, 19)
        Me.lblScrap_reason.TabIndex = 24
        '
        'lblSetup_time_machine
        '
        Me.lblSetup_time_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetup_time_machine.Location = New System.Drawing.Point(480, 3)
        Me.lblSetup_time_machine.Name = "lblSetup_time_machine"
        Me.lblSetup_time_machine.Size = New System.Drawing.Size(233, 19)
        Me.lblSetup_time_machine.TabIndex = 26
        '
        'lblSetup_time_person
        '
        Me.lblSetup_time_person.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetup_time_person.Location = New System.Drawing.Point(480, 28)
        Me.lblSetup_time_person.Name = "lblSetup_time_person"
        Me.lblSetup_time_person.Size = New System.Drawing.Size(233, 19)
        Me.lblSetup_time_person.TabIndex = 27
        '
        'lblMachine_time
        '
        Me.lblMachine_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_time.Location = New System.Drawing.Point(480, 53)
        Me.lblMachine_time.Name = "lblMachine_time"
        Me.lblMachine_time.Size = New System.Drawing.Size(233, 19)
        Me.lblMachine_time.TabIndex = 28
        '
        'lblPerson_time
        '
        Me.lblPerson_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPerson_time.Location = New System.Drawing.Point(480, 78)
        Me.lblPerson_time.Name = "lblPerson_time"
        Me.lblPerson_time.Size = New System.Drawing.Size(233, 19)
        Me.lblPerson_time.TabIndex = 29
        '
        'lblMaterial_number
        '
        Me.lblMaterial_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaterial_number.Location = New System.Drawing.Point(480, 103)
        Me.lblMaterial_number.Name = "lblMaterial_number"
        Me.lblMaterial_number.Size = New System.Drawing.Size(233, 19)
        Me.lblMaterial_number.TabIndex = 30
        '
        'lblProduction_unit
        '
        Me.lblProduction_unit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_unit.Location = New System.Drawing.Point(480, 128)
        Me.lblProduction_unit.Name = "lblProduction_unit"
        Me.lblProduction_unit.Size = New System.Drawing.Size(233, 19)
        Me.lblProduction_unit.TabIndex = 31
        '
        'lblWarehouse
        '
        Me.lblWarehouse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarehouse.Location = New System.Drawing.Point(480, 153)
        Me.lblWarehouse.Name = "lblWarehouse"
        Me.lblWarehouse.Size = New System.Drawing.Size(233, 19)
        Me.lblWarehouse.TabIndex = 32
        '
        'lblMovement_type
        '
        Me.lblMovement_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMovement_type.Location = New System.Drawing.Point(480, 178)
        Me.lblMovement_type.Name = "lblMovement_type"
        Me.lblMovement_type.Size = New System.Drawing.Size(233, 19)
        Me.lblMovement_type.TabIndex = 33
        '
        'lblQuantity_material_label
        '
        Me.lblQuantity_material_label.Appearance.Options.UseTextOptions = True
        Me.lblQuantity_material_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblQuantity_material_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity_material_label.Location = New System.Drawing.Point(380, 203)
        Me.lblQuantity_material_label.Name = "lblQuantity_material_label"
        Me.lblQuantity_material_label.Size = New System.Drawing.Size(94, 19)
        Me.lblQuantity_material_label.TabIndex = 34
        Me.lblQuantity_material_label.Text = "Kvantitet:"
        '
        'lblUnit_label
        '
        Me.lblUnit_label.Appearance.Options.UseTextOptions = True
        Me.lblUnit_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUnit_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnit_label.Location = New System.Drawing.Point(380, 228)
        Me.lblUnit_label.Name = "lblUnit_label"
        Me.lblUnit_label.Size = New System.Drawing.Size(94, 19)
        Me.lblUnit_label.TabIndex = 35
        Me.lblUnit_label.Text = "Mängdenhet:"
        '
        'lblMaterial_reason_label
        '
        Me.lblMaterial_reason_label.Appearance.Options.UseTextOptions = True
        Me.lblMaterial_reason_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMaterial_reason_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaterial_reason_label.Location = New System.Drawing.Point(380, 253)
        Me.lblMaterial_reason_label.Name = "lblMaterial_reason_label"
        Me.lblMaterial_reason_label.Size = New System.Drawing.Size(94, 19)
        Me.lblMaterial_reason_label.TabIndex = 36
        Me.lblMaterial_reason_label.Text = "Orsakskod:"
        '
        'lblQuantity_material
        '
        Me.lblQuantity_material.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity_material.Location = New System.Drawing.Point(480, 203)
        Me.lblQuantity_material.Name = "lblQuantity_material"
        Me.lblQuantity_material.Size = New System.Drawing.Size(233, 19)
        Me.lblQuantity_material.TabIndex = 37
        '
        'lblUnit
        '
        Me.lblUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnit.Location = New System.Drawing.Point(480, 228)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(233, 19)
        Me.lblUnit.TabIndex = 38
        '
        'lblMaterial_reason
        '
        Me.lblMaterial_reason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaterial_reason.Location = New System.Drawing.Point(480, 253)
        Me.lblMaterial_reason.Name = "lblMaterial_reason"
        Me.lblMaterial_reason.Size = New System.Drawing.Size(233, 19)
        Me.lblMaterial_reason.TabIndex = 39
        '
        'gbxFiles
        '
        Me.gbxFiles.Controls.Add(Me.gcFiles)
        Me.gbxFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxFiles.Location = New System.Drawing.Point(3, 317)
        Me.gbxFiles.Name = "gbxFiles"
        Me.gbxFiles.Size = New System.Drawing.Size(722, 198)
        Me.gbxFiles.TabIndex = 1
        Me.gbxFiles.TabStop = False
        Me.gbxFiles.Text = "Filer"
        '
        'gcFiles
        '
        Me.gcFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFiles.Location = New System.Drawing.Point(3, 17)
        Me.gcFiles.MainView = Me.gvFiles
        Me.gcFiles.Name = "gcFiles"
        Me.gcFiles.Size = New System.Drawing.Size(716, 178)
        Me.gcFiles.TabIndex = 0
        Me.gcFiles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFiles})
        '
        'gvFiles
        '
        Me.gvFiles.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvFiles.Appearance.OddRow.Options.UseBackColor = True
        Me.gvFiles.GridControl = Me.gcFiles
        Me.gvFiles.Name = "gvFiles"
        Me.gvFiles.OptionsBehavior.Editable = False
        Me.gvFiles.OptionsView.EnableAppearanceOddRow = True
        Me.gvFiles.OptionsView.ShowGroupPanel = False
        '
        'tblpButtons
        '
        Me.tblpButtons.ColumnCount = 4
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblpButtons.Controls.Add(Me.btnTry_again, 3, 0)
        Me.tblpButtons.Controls.Add(Me.btnDelete, 2, 0)
        Me.tblpButtons.Controls.Add(Me.btnRefresh, 0, 0)
        Me.tblpButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpButtons.Location = New System.Drawing.Point(3, 521)
        Me.tblpButtons.Name = "tblpButtons"
        Me.tblpButtons.RowCount = 1
        Me.tblpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpButtons.Size = New System.Drawing.Size(722, 31)
        Me.tblpButtons.TabIndex = 2
        '
        'btnTry_again
        '
        Me.btnTry_again.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTry_again.Location = New System.Drawing.Point(635, 3)
        Me.btnTry_again.Name = "btnTry_again"
        Me.btnTry_again.Size = New System.Drawing.Size(84, 25)
        Me.btnTry_again.TabIndex = 0
        Me.btnTry_again.Text = "Försök igen"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(545, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(84, 25)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "Ta bort"
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(3, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(84, 25)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "Ladda om"
        '
        'bgwLoad_files
        '
        '
        'ucErp_reporting_SAP_idoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucErp_reporting_SAP_idoc"
        Me.Size = New System.Drawing.Size(728, 555)
        Me.tblpMain.ResumeLayout(False)
        Me.gbxInfo.ResumeLayout(False)
        Me.tblpInfo.ResumeLayout(False)
        Me.tblpInfo.PerformLayout()
        Me.gbxFiles.ResumeLayout(False)
        CType(Me.gcFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents gbxInfo As GroupBox
    Friend WithEvents gbxFiles As GroupBox
    Friend WithEvents gcFiles As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFiles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tblpButtons As TableLayoutPanel
    Friend WithEvents btnTry_again As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_files As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpInfo As TableLayoutPanel
    Friend WithEvents lblCard_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOp_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWork_order_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCancellation_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGood_qty_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap_reason_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSetup_time_machine_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSetup_time_person_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPerson_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaterial_number_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_unit_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWarehouse_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMovement_type_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCard_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOp_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWork_order_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCancellation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGood_qty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSetup_time_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSetup_time_person As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPerson_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaterial_number As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_unit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWarehouse As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMovement_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQuantity_material_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUnit_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaterial_reason_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQuantity_material As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaterial_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
End Class
