Partial Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFenbenix_certificate))
        Me.tpMain_pane = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tnpCreate_certificate = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tblpCreate_certificate = New System.Windows.Forms.TableLayoutPanel()
        Me.gcCreate_certificate_selection = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSelection = New System.Windows.Forms.TableLayoutPanel()
        Me.teSelection_operation = New DevExpress.XtraEditors.TextEdit()
        Me.lblSelection_operation_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_order_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.btnSelection_search_order_nr = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSelection_part_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_product_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_quantity_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_production_order_number_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_part_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_address_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_address_2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_production_order_number = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_customer_part_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_order_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_product = New DevExpress.XtraEditors.LabelControl()
        Me.ceSelection_part_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSelection_work_order_label = New DevExpress.XtraEditors.LabelControl()
        Me.teSelection_work_order_no = New DevExpress.XtraEditors.TextEdit()
        Me.btnSelection_add_work_order = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelection_remove_work_order = New DevExpress.XtraEditors.SimpleButton()
        Me.lbxSelection_work_order = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnSelection_get_tests = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSelection_address_1_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelection_address_2_label = New DevExpress.XtraEditors.LabelControl()
        Me.teSelection_quantity = New DevExpress.XtraEditors.TextEdit()
        Me.btnAdd_certificate_replace_values = New DevExpress.XtraEditors.SimpleButton()
        Me.gcSelection_delivery_no = New DevExpress.XtraEditors.GroupControl()
        Me.tlpSelection_delivery_no = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSelection_delivery_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.teSelection_order_no = New DevExpress.XtraEditors.TextEdit()
        Me.btnGet_delivery_info = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpTest = New DevExpress.XtraEditors.GroupControl()
        Me.gcTests = New DevExpress.XtraGrid.GridControl()
        Me.gvTests = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnClose_selection = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate_certificate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpen_test = New DevExpress.XtraEditors.SimpleButton()
        Me.tnpLoad_certificate = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tblpSearch_certificate = New System.Windows.Forms.TableLayoutPanel()
        Me.gpcSearch_certificate = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSearch_certificates = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSearch_certificate_no = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSearch_certifcate_no = New DevExpress.XtraEditors.LabelControl()
        Me.teSearch_certificate_no = New DevExpress.XtraEditors.TextEdit()
        Me.gcpCertificates = New DevExpress.XtraEditors.GroupControl()
        Me.gcCertificates = New DevExpress.XtraGrid.GridControl()
        Me.gvCertificates = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel_certificate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInspect_certificate = New DevExpress.XtraEditors.SimpleButton()
        Me.tpInspect_certificate = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tblpInspect_certificate = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblInspect_certificate_certificate_number_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_part_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_product_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_quantity_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_p_order_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_part_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_address_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_address_2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_p_order = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_part_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_certificate_number = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_product = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_work_order_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_address_1_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_customer_address_2_label = New DevExpress.XtraEditors.LabelControl()
        Me.btnInspect_get_replace_values = New DevExpress.XtraEditors.SimpleButton()
        Me.lbxInspect_certificate_work_order = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblInspect_certificate_part_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblInspect_certificate_quantity = New DevExpress.XtraEditors.LabelControl()
        Me.gcInspect_certificate_certificate_no = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblInspect_certificate_search_certificate_no = New DevExpress.XtraEditors.LabelControl()
        Me.teInspect_certificate_search_certificate_number = New DevExpress.XtraEditors.TextEdit()
        Me.btnInspect_certificate_get_certificate_number = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.gcInspect_certificate = New DevExpress.XtraGrid.GridControl()
        Me.gvInspect_certificate = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnInspect_certificate_close = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInspect_certificate_open_test = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwGet_delivery_info = New System.ComponentModel.BackgroundWorker()
        Me.bgwGet_product_info = New System.ComponentModel.BackgroundWorker()
        Me.bgwGet_tests = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_tests_to_grid = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_inspect_certificate = New System.ComponentModel.BackgroundWorker()
        CType(Me.tpMain_pane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMain_pane.SuspendLayout()
        Me.tnpCreate_certificate.SuspendLayout()
        Me.tblpCreate_certificate.SuspendLayout()
        CType(Me.gcCreate_certificate_selection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcCreate_certificate_selection.SuspendLayout()
        Me.tblpSelection.SuspendLayout()
        CType(Me.teSelection_operation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSelection_part_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teSelection_work_order_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbxSelection_work_order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teSelection_quantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelection_delivery_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelection_delivery_no.SuspendLayout()
        Me.tlpSelection_delivery_no.SuspendLayout()
        CType(Me.teSelection_order_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpTest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTest.SuspendLayout()
        CType(Me.gcTests, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTests, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpLoad_certificate.SuspendLayout()
        Me.tblpSearch_certificate.SuspendLayout()
        CType(Me.gpcSearch_certificate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcSearch_certificate.SuspendLayout()
        Me.tblpSearch_certificates.SuspendLayout()
        CType(Me.teSearch_certificate_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpCertificates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpCertificates.SuspendLayout()
        CType(Me.gcCertificates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCertificates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpInspect_certificate.SuspendLayout()
        Me.tblpInspect_certificate.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.lbxInspect_certificate_work_order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcInspect_certificate_certificate_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcInspect_certificate_certificate_no.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.teInspect_certificate_search_certificate_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcInspect_certificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInspect_certificate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tpMain_pane
        '
        Me.tpMain_pane.Controls.Add(Me.tnpCreate_certificate)
        Me.tpMain_pane.Controls.Add(Me.tnpLoad_certificate)
        Me.tpMain_pane.Controls.Add(Me.tpInspect_certificate)
        Me.tpMain_pane.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpMain_pane.Location = New System.Drawing.Point(0, 0)
        Me.tpMain_pane.Name = "tpMain_pane"
        Me.tpMain_pane.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tnpCreate_certificate, Me.tnpLoad_certificate, Me.tpInspect_certificate})
        Me.tpMain_pane.RegularSize = New System.Drawing.Size(1008, 729)
        Me.tpMain_pane.SelectedPage = Me.tnpCreate_certificate
        Me.tpMain_pane.Size = New System.Drawing.Size(1008, 729)
        Me.tpMain_pane.TabIndex = 0
        Me.tpMain_pane.Text = "TabPane1"
        '
        'tnpCreate_certificate
        '
        Me.tnpCreate_certificate.Caption = "Skapa certifikat"
        Me.tnpCreate_certificate.Controls.Add(Me.tblpCreate_certificate)
        Me.tnpCreate_certificate.Name = "tnpCreate_certificate"
        Me.tnpCreate_certificate.Size = New System.Drawing.Size(1008, 696)
        '
        'tblpCreate_certificate
        '
        Me.tblpCreate_certificate.ColumnCount = 3
        Me.tblpCreate_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tblpCreate_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpCreate_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpCreate_certificate.Controls.Add(Me.gcCreate_certificate_selection, 0, 1)
        Me.tblpCreate_certificate.Controls.Add(Me.gcSelection_delivery_no, 0, 0)
        Me.tblpCreate_certificate.Controls.Add(Me.gcpTest, 0, 2)
        Me.tblpCreate_certificate.Controls.Add(Me.btnClose_selection, 0, 3)
        Me.tblpCreate_certificate.Controls.Add(Me.btnCreate_certificate, 2, 3)
        Me.tblpCreate_certificate.Controls.Add(Me.btnOpen_test, 1, 3)
        Me.tblpCreate_certificate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpCreate_certificate.Location = New System.Drawing.Point(0, 0)
        Me.tblpCreate_certificate.Name = "tblpCreate_certificate"
        Me.tblpCreate_certificate.RowCount = 4
        Me.tblpCreate_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpCreate_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.tblpCreate_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpCreate_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpCreate_certificate.Size = New System.Drawing.Size(1008, 696)
        Me.tblpCreate_certificate.TabIndex = 0
        '
        'gcCreate_certificate_selection
        '
        Me.tblpCreate_certificate.SetColumnSpan(Me.gcCreate_certificate_selection, 3)
        Me.gcCreate_certificate_selection.Controls.Add(Me.tblpSelection)
        Me.gcCreate_certificate_selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCreate_certificate_selection.Location = New System.Drawing.Point(3, 78)
        Me.gcCreate_certificate_selection.Name = "gcCreate_certificate_selection"
        Me.gcCreate_certificate_selection.Size = New System.Drawing.Size(1002, 178)
        Me.gcCreate_certificate_selection.TabIndex = 0
        Me.gcCreate_certificate_selection.Text = "Urval"
        '
        'tblpSelection
        '
        Me.tblpSelection.ColumnCount = 7
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.tblpSelection.Controls.Add(Me.teSelection_operation, 5, 1)
        Me.tblpSelection.Controls.Add(Me.lblSelection_operation_label, 4, 1)
        Me.tblpSelection.Controls.Add(Me.lblSelection_order_no_label, 0, 0)
        Me.tblpSelection.Controls.Add(Me.btnSelection_search_order_nr, 6, 2)
        Me.tblpSelection.Controls.Add(Me.lblSelection_part_no_label, 0, 1)
        Me.tblpSelection.Controls.Add(Me.lblSelection_product_label, 0, 2)
        Me.tblpSelection.Controls.Add(Me.lblSelection_quantity_label, 0, 3)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_label, 2, 0)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_production_order_number_label, 2, 3)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_part_no_label, 2, 4)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer, 3, 0)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_address_1, 3, 1)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_address_2, 3, 2)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_production_order_number, 3, 3)
        Me.tblpSelection.Controls.Add(Me.lblSelection_customer_part_no, 3, 4)
        Me.tblpSelection.Controls.Add(Me.lblSelection_order_no, 1, 0)
        Me.tblpSelection.Controls.Add(Me.lblSelection_product, 1, 2)
        Me.tblpSelection.Controls.Add(Me.ceSelection_part_no, 1, 1)
        Me.tblpSelection.Controls.Add(Me.lblSelection_work_order_label, 4, 0)
        Me.tblpSelection.Controls.Add(Me.teSelection_work_order_no, 5, 0)
        Me.tblpSelection.Controls.Add(Me.btnSelection_add_work_order, 6, 0)
        Me.tblpSelection.Controls.Add(Me.btnSelection_remove_work_order, 6, 1)
        Me.tblpSelection.Controls.Add(Me.lbxSelection_work_order, 5, 2)
        Me.tblpSelection.Controls.Add(Me.btnSelection_get_tests, 6, 4)
        Me.tblpSelection.Controls.Add(Me.lblSelection_address_1_label, 2, 1)
        Me.tblpSelection.Controls.Add(Me.lblSelection_address_2_label, 2, 2)
        Me.tblpSelection.Controls.Add(Me.teSelection_quantity, 1, 3)
        Me.tblpSelection.Controls.Add(Me.btnAdd_certificate_replace_values, 0, 4)
        Me.tblpSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSelection.Location = New System.Drawing.Point(2, 23)
        Me.tblpSelection.Name = "tblpSelection"
        Me.tblpSelection.RowCount = 6
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSelection.Size = New System.Drawing.Size(998, 153)
        Me.tblpSelection.TabIndex = 0
        '
        'teSelection_operation
        '
        Me.teSelection_operation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teSelection_operation.EditValue = "20"
        Me.teSelection_operation.Enabled = False
        Me.teSelection_operation.Location = New System.Drawing.Point(775, 33)
        Me.teSelection_operation.Name = "teSelection_operation"
        Me.teSelection_operation.Size = New System.Drawing.Size(144, 20)
        Me.teSelection_operation.TabIndex = 29
        '
        'lblSelection_operation_label
        '
        Me.lblSelection_operation_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_operation_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_operation_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_operation_label.Location = New System.Drawing.Point(625, 33)
        Me.lblSelection_operation_label.Name = "lblSelection_operation_label"
        Me.lblSelection_operation_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_operation_label.TabIndex = 28
        Me.lblSelection_operation_label.Text = "Operation: "
        '
        'lblSelection_order_no_label
        '
        Me.lblSelection_order_no_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_order_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_order_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_order_no_label.Location = New System.Drawing.Point(3, 3)
        Me.lblSelection_order_no_label.Name = "lblSelection_order_no_label"
        Me.lblSelection_order_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_order_no_label.TabIndex = 1
        Me.lblSelection_order_no_label.Text = "Ordernummer:"
        '
        'btnSelection_search_order_nr
        '
        Me.btnSelection_search_order_nr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSelection_search_order_nr.Enabled = False
        Me.btnSelection_search_order_nr.Location = New System.Drawing.Point(925, 63)
        Me.btnSelection_search_order_nr.Name = "btnSelection_search_order_nr"
        Me.btnSelection_search_order_nr.Size = New System.Drawing.Size(70, 24)
        Me.btnSelection_search_order_nr.TabIndex = 4
        Me.btnSelection_search_order_nr.Text = "Sök"
        '
        'lblSelection_part_no_label
        '
        Me.lblSelection_part_no_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_part_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_part_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_part_no_label.Location = New System.Drawing.Point(3, 33)
        Me.lblSelection_part_no_label.Name = "lblSelection_part_no_label"
        Me.lblSelection_part_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_part_no_label.TabIndex = 2
        Me.lblSelection_part_no_label.Text = "Artikel:"
        '
        'lblSelection_product_label
        '
        Me.lblSelection_product_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_product_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_product_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_product_label.Location = New System.Drawing.Point(3, 63)
        Me.lblSelection_product_label.Name = "lblSelection_product_label"
        Me.lblSelection_product_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_product_label.TabIndex = 3
        Me.lblSelection_product_label.Text = "Produkt:"
        '
        'lblSelection_quantity_label
        '
        Me.lblSelection_quantity_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_quantity_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_quantity_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_quantity_label.Location = New System.Drawing.Point(3, 93)
        Me.lblSelection_quantity_label.Name = "lblSelection_quantity_label"
        Me.lblSelection_quantity_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_quantity_label.TabIndex = 4
        Me.lblSelection_quantity_label.Text = "Kvantitet:"
        '
        'lblSelection_customer_label
        '
        Me.lblSelection_customer_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_customer_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_customer_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_label.Location = New System.Drawing.Point(314, 3)
        Me.lblSelection_customer_label.Name = "lblSelection_customer_label"
        Me.lblSelection_customer_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_customer_label.TabIndex = 5
        Me.lblSelection_customer_label.Text = "Kund:"
        '
        'lblSelection_customer_production_order_number_label
        '
        Me.lblSelection_customer_production_order_number_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_customer_production_order_number_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_customer_production_order_number_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_production_order_number_label.Location = New System.Drawing.Point(314, 93)
        Me.lblSelection_customer_production_order_number_label.Name = "lblSelection_customer_production_order_number_label"
        Me.lblSelection_customer_production_order_number_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_customer_production_order_number_label.TabIndex = 6
        Me.lblSelection_customer_production_order_number_label.Text = "Kund T.O Nummer:"
        '
        'lblSelection_customer_part_no_label
        '
        Me.lblSelection_customer_part_no_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_customer_part_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_customer_part_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_part_no_label.Location = New System.Drawing.Point(314, 123)
        Me.lblSelection_customer_part_no_label.Name = "lblSelection_customer_part_no_label"
        Me.lblSelection_customer_part_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_customer_part_no_label.TabIndex = 7
        Me.lblSelection_customer_part_no_label.Text = "Kund Artikel nummer:"
        '
        'lblSelection_customer
        '
        Me.lblSelection_customer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer.Location = New System.Drawing.Point(464, 3)
        Me.lblSelection_customer.Name = "lblSelection_customer"
        Me.lblSelection_customer.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_customer.TabIndex = 8
        '
        'lblSelection_customer_address_1
        '
        Me.lblSelection_customer_address_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_address_1.Location = New System.Drawing.Point(464, 33)
        Me.lblSelection_customer_address_1.Name = "lblSelection_customer_address_1"
        Me.lblSelection_customer_address_1.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_customer_address_1.TabIndex = 9
        '
        'lblSelection_customer_address_2
        '
        Me.lblSelection_customer_address_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_address_2.Location = New System.Drawing.Point(464, 63)
        Me.lblSelection_customer_address_2.Name = "lblSelection_customer_address_2"
        Me.lblSelection_customer_address_2.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_customer_address_2.TabIndex = 10
        '
        'lblSelection_customer_production_order_number
        '
        Me.lblSelection_customer_production_order_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_production_order_number.Location = New System.Drawing.Point(464, 93)
        Me.lblSelection_customer_production_order_number.Name = "lblSelection_customer_production_order_number"
        Me.lblSelection_customer_production_order_number.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_customer_production_order_number.TabIndex = 11
        '
        'lblSelection_customer_part_no
        '
        Me.lblSelection_customer_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_customer_part_no.Location = New System.Drawing.Point(464, 123)
        Me.lblSelection_customer_part_no.Name = "lblSelection_customer_part_no"
        Me.lblSelection_customer_part_no.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_customer_part_no.TabIndex = 12
        '
        'lblSelection_order_no
        '
        Me.lblSelection_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_order_no.Location = New System.Drawing.Point(153, 3)
        Me.lblSelection_order_no.Name = "lblSelection_order_no"
        Me.lblSelection_order_no.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_order_no.TabIndex = 14
        '
        'lblSelection_product
        '
        Me.lblSelection_product.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_product.Location = New System.Drawing.Point(153, 63)
        Me.lblSelection_product.Name = "lblSelection_product"
        Me.lblSelection_product.Size = New System.Drawing.Size(155, 24)
        Me.lblSelection_product.TabIndex = 15
        '
        'ceSelection_part_no
        '
        Me.ceSelection_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceSelection_part_no.Enabled = False
        Me.ceSelection_part_no.Location = New System.Drawing.Point(153, 33)
        Me.ceSelection_part_no.Name = "ceSelection_part_no"
        Me.ceSelection_part_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSelection_part_no.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ceSelection_part_no.Size = New System.Drawing.Size(155, 20)
        Me.ceSelection_part_no.TabIndex = 3
        '
        'lblSelection_work_order_label
        '
        Me.lblSelection_work_order_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_work_order_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_work_order_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_work_order_label.Location = New System.Drawing.Point(625, 3)
        Me.lblSelection_work_order_label.Name = "lblSelection_work_order_label"
        Me.lblSelection_work_order_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_work_order_label.TabIndex = 18
        Me.lblSelection_work_order_label.Text = "Tillverkningsorder:"
        '
        'teSelection_work_order_no
        '
        Me.teSelection_work_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teSelection_work_order_no.Enabled = False
        Me.teSelection_work_order_no.Location = New System.Drawing.Point(775, 3)
        Me.teSelection_work_order_no.Name = "teSelection_work_order_no"
        Me.teSelection_work_order_no.Size = New System.Drawing.Size(144, 20)
        Me.teSelection_work_order_no.TabIndex = 4
        '
        'btnSelection_add_work_order
        '
        Me.btnSelection_add_work_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSelection_add_work_order.Enabled = False
        Me.btnSelection_add_work_order.Location = New System.Drawing.Point(925, 3)
        Me.btnSelection_add_work_order.Name = "btnSelection_add_work_order"
        Me.btnSelection_add_work_order.Size = New System.Drawing.Size(70, 24)
        Me.btnSelection_add_work_order.TabIndex = 5
        Me.btnSelection_add_work_order.Text = "+"
        '
        'btnSelection_remove_work_order
        '
        Me.btnSelection_remove_work_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSelection_remove_work_order.Enabled = False
        Me.btnSelection_remove_work_order.Location = New System.Drawing.Point(925, 33)
        Me.btnSelection_remove_work_order.Name = "btnSelection_remove_work_order"
        Me.btnSelection_remove_work_order.Size = New System.Drawing.Size(70, 24)
        Me.btnSelection_remove_work_order.TabIndex = 6
        Me.btnSelection_remove_work_order.Text = "-"
        '
        'lbxSelection_work_order
        '
        Me.lbxSelection_work_order.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbxSelection_work_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxSelection_work_order.Enabled = False
        Me.lbxSelection_work_order.Location = New System.Drawing.Point(775, 63)
        Me.lbxSelection_work_order.Name = "lbxSelection_work_order"
        Me.tblpSelection.SetRowSpan(Me.lbxSelection_work_order, 3)
        Me.lbxSelection_work_order.Size = New System.Drawing.Size(144, 84)
        Me.lbxSelection_work_order.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.lbxSelection_work_order.TabIndex = 8
        '
        'btnSelection_get_tests
        '
        Me.btnSelection_get_tests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSelection_get_tests.Enabled = False
        Me.btnSelection_get_tests.Location = New System.Drawing.Point(925, 123)
        Me.btnSelection_get_tests.Name = "btnSelection_get_tests"
        Me.btnSelection_get_tests.Size = New System.Drawing.Size(70, 24)
        Me.btnSelection_get_tests.TabIndex = 7
        Me.btnSelection_get_tests.Text = "Hämta"
        '
        'lblSelection_address_1_label
        '
        Me.lblSelection_address_1_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_address_1_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_address_1_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_address_1_label.Location = New System.Drawing.Point(314, 33)
        Me.lblSelection_address_1_label.Name = "lblSelection_address_1_label"
        Me.lblSelection_address_1_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_address_1_label.TabIndex = 24
        Me.lblSelection_address_1_label.Text = "Adressfält 1:"
        '
        'lblSelection_address_2_label
        '
        Me.lblSelection_address_2_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_address_2_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_address_2_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_address_2_label.Location = New System.Drawing.Point(314, 63)
        Me.lblSelection_address_2_label.Name = "lblSelection_address_2_label"
        Me.lblSelection_address_2_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_address_2_label.TabIndex = 25
        Me.lblSelection_address_2_label.Text = "Adressfält 2:"
        '
        'teSelection_quantity
        '
        Me.teSelection_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teSelection_quantity.Enabled = False
        Me.teSelection_quantity.Location = New System.Drawing.Point(153, 93)
        Me.teSelection_quantity.Name = "teSelection_quantity"
        Me.teSelection_quantity.Size = New System.Drawing.Size(155, 20)
        Me.teSelection_quantity.TabIndex = 26
        '
        'btnAdd_certificate_replace_values
        '
        Me.btnAdd_certificate_replace_values.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnAdd_certificate_replace_values.Enabled = False
        Me.btnAdd_certificate_replace_values.Location = New System.Drawing.Point(72, 123)
        Me.btnAdd_certificate_replace_values.Name = "btnAdd_certificate_replace_values"
        Me.btnAdd_certificate_replace_values.Size = New System.Drawing.Size(75, 24)
        Me.btnAdd_certificate_replace_values.TabIndex = 27
        Me.btnAdd_certificate_replace_values.Text = "Fritext"
        '
        'gcSelection_delivery_no
        '
        Me.tblpCreate_certificate.SetColumnSpan(Me.gcSelection_delivery_no, 3)
        Me.gcSelection_delivery_no.Controls.Add(Me.tlpSelection_delivery_no)
        Me.gcSelection_delivery_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelection_delivery_no.Location = New System.Drawing.Point(3, 3)
        Me.gcSelection_delivery_no.Name = "gcSelection_delivery_no"
        Me.gcSelection_delivery_no.Size = New System.Drawing.Size(1002, 69)
        Me.gcSelection_delivery_no.TabIndex = 1
        Me.gcSelection_delivery_no.Text = "Ange ordernummer"
        '
        'tlpSelection_delivery_no
        '
        Me.tlpSelection_delivery_no.ColumnCount = 4
        Me.tlpSelection_delivery_no.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpSelection_delivery_no.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpSelection_delivery_no.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tlpSelection_delivery_no.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSelection_delivery_no.Controls.Add(Me.lblSelection_delivery_no_label, 0, 0)
        Me.tlpSelection_delivery_no.Controls.Add(Me.teSelection_order_no, 1, 0)
        Me.tlpSelection_delivery_no.Controls.Add(Me.btnGet_delivery_info, 2, 0)
        Me.tlpSelection_delivery_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSelection_delivery_no.Location = New System.Drawing.Point(2, 23)
        Me.tlpSelection_delivery_no.Name = "tlpSelection_delivery_no"
        Me.tlpSelection_delivery_no.RowCount = 2
        Me.tlpSelection_delivery_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpSelection_delivery_no.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSelection_delivery_no.Size = New System.Drawing.Size(998, 44)
        Me.tlpSelection_delivery_no.TabIndex = 0
        '
        'lblSelection_delivery_no_label
        '
        Me.lblSelection_delivery_no_label.Appearance.Options.UseTextOptions = True
        Me.lblSelection_delivery_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSelection_delivery_no_label.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSelection_delivery_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelection_delivery_no_label.Location = New System.Drawing.Point(3, 3)
        Me.lblSelection_delivery_no_label.Name = "lblSelection_delivery_no_label"
        Me.lblSelection_delivery_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblSelection_delivery_no_label.TabIndex = 0
        Me.lblSelection_delivery_no_label.Text = "Ordernummer:"
        '
        'teSelection_order_no
        '
        Me.teSelection_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teSelection_order_no.Location = New System.Drawing.Point(153, 3)
        Me.teSelection_order_no.Name = "teSelection_order_no"
        Me.teSelection_order_no.Size = New System.Drawing.Size(144, 20)
        Me.teSelection_order_no.TabIndex = 0
        '
        'btnGet_delivery_info
        '
        Me.btnGet_delivery_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGet_delivery_info.Location = New System.Drawing.Point(303, 3)
        Me.btnGet_delivery_info.Name = "btnGet_delivery_info"
        Me.btnGet_delivery_info.Size = New System.Drawing.Size(69, 24)
        Me.btnGet_delivery_info.TabIndex = 2
        Me.btnGet_delivery_info.Text = "Hämta"
        '
        'gcpTest
        '
        Me.tblpCreate_certificate.SetColumnSpan(Me.gcpTest, 3)
        Me.gcpTest.Controls.Add(Me.gcTests)
        Me.gcpTest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTest.Location = New System.Drawing.Point(3, 262)
        Me.gcpTest.Name = "gcpTest"
        Me.gcpTest.Size = New System.Drawing.Size(1002, 401)
        Me.gcpTest.TabIndex = 2
        Me.gcpTest.Text = "Tester"
        '
        'gcTests
        '
        Me.gcTests.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTests.Location = New System.Drawing.Point(2, 23)
        Me.gcTests.MainView = Me.gvTests
        Me.gcTests.Name = "gcTests"
        Me.gcTests.Size = New System.Drawing.Size(998, 376)
        Me.gcTests.TabIndex = 0
        Me.gcTests.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTests})
        '
        'gvTests
        '
        Me.gvTests.Appearance.OddRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvTests.Appearance.OddRow.Options.UseBackColor = True
        Me.gvTests.GridControl = Me.gcTests
        Me.gvTests.Name = "gvTests"
        Me.gvTests.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvTests.OptionsLayout.Columns.StoreAppearance = True
        Me.gvTests.OptionsLayout.StoreAllOptions = True
        Me.gvTests.OptionsLayout.StoreAppearance = True
        Me.gvTests.OptionsLayout.StoreFormatRules = True
        Me.gvTests.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvTests.OptionsView.EnableAppearanceOddRow = True
        Me.gvTests.OptionsView.ShowGroupPanel = False
        '
        'btnClose_selection
        '
        Me.btnClose_selection.Location = New System.Drawing.Point(3, 669)
        Me.btnClose_selection.Name = "btnClose_selection"
        Me.btnClose_selection.Size = New System.Drawing.Size(74, 23)
        Me.btnClose_selection.TabIndex = 4
        Me.btnClose_selection.Text = "Stäng"
        '
        'btnCreate_certificate
        '
        Me.btnCreate_certificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate_certificate.Enabled = False
        Me.btnCreate_certificate.Location = New System.Drawing.Point(930, 669)
        Me.btnCreate_certificate.Name = "btnCreate_certificate"
        Me.btnCreate_certificate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate_certificate.TabIndex = 3
        Me.btnCreate_certificate.Text = "Skapa"
        '
        'btnOpen_test
        '
        Me.btnOpen_test.Location = New System.Drawing.Point(83, 669)
        Me.btnOpen_test.Name = "btnOpen_test"
        Me.btnOpen_test.Size = New System.Drawing.Size(75, 23)
        Me.btnOpen_test.TabIndex = 5
        Me.btnOpen_test.Text = "Öppna test"
        '
        'tnpLoad_certificate
        '
        Me.tnpLoad_certificate.Caption = "Hämta certifikat"
        Me.tnpLoad_certificate.Controls.Add(Me.tblpSearch_certificate)
        Me.tnpLoad_certificate.Name = "tnpLoad_certificate"
        Me.tnpLoad_certificate.Size = New System.Drawing.Size(1008, 700)
        '
        'tblpSearch_certificate
        '
        Me.tblpSearch_certificate.ColumnCount = 4
        Me.tblpSearch_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tblpSearch_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tblpSearch_certificate.Controls.Add(Me.gpcSearch_certificate, 0, 0)
        Me.tblpSearch_certificate.Controls.Add(Me.gcpCertificates, 0, 1)
        Me.tblpSearch_certificate.Controls.Add(Me.btnClose, 0, 2)
        Me.tblpSearch_certificate.Controls.Add(Me.btnOpen, 3, 2)
        Me.tblpSearch_certificate.Controls.Add(Me.btnCancel_certificate, 2, 2)
        Me.tblpSearch_certificate.Controls.Add(Me.btnInspect_certificate, 1, 2)
        Me.tblpSearch_certificate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch_certificate.Location = New System.Drawing.Point(0, 0)
        Me.tblpSearch_certificate.Name = "tblpSearch_certificate"
        Me.tblpSearch_certificate.RowCount = 3
        Me.tblpSearch_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.49464!))
        Me.tblpSearch_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.50536!))
        Me.tblpSearch_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch_certificate.Size = New System.Drawing.Size(1008, 700)
        Me.tblpSearch_certificate.TabIndex = 0
        '
        'gpcSearch_certificate
        '
        Me.tblpSearch_certificate.SetColumnSpan(Me.gpcSearch_certificate, 4)
        Me.gpcSearch_certificate.Controls.Add(Me.tblpSearch_certificates)
        Me.gpcSearch_certificate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpcSearch_certificate.Location = New System.Drawing.Point(3, 3)
        Me.gpcSearch_certificate.Name = "gpcSearch_certificate"
        Me.gpcSearch_certificate.Size = New System.Drawing.Size(1002, 57)
        Me.gpcSearch_certificate.TabIndex = 0
        Me.gpcSearch_certificate.Text = "Sök certifikat"
        '
        'tblpSearch_certificates
        '
        Me.tblpSearch_certificates.ColumnCount = 7
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpSearch_certificates.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.tblpSearch_certificates.Controls.Add(Me.btnSearch_certificate_no, 2, 0)
        Me.tblpSearch_certificates.Controls.Add(Me.lblSearch_certifcate_no, 0, 0)
        Me.tblpSearch_certificates.Controls.Add(Me.teSearch_certificate_no, 1, 0)
        Me.tblpSearch_certificates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch_certificates.Location = New System.Drawing.Point(2, 23)
        Me.tblpSearch_certificates.Name = "tblpSearch_certificates"
        Me.tblpSearch_certificates.RowCount = 2
        Me.tblpSearch_certificates.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch_certificates.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch_certificates.Size = New System.Drawing.Size(998, 32)
        Me.tblpSearch_certificates.TabIndex = 0
        '
        'btnSearch_certificate_no
        '
        Me.btnSearch_certificate_no.Location = New System.Drawing.Point(314, 3)
        Me.btnSearch_certificate_no.Name = "btnSearch_certificate_no"
        Me.btnSearch_certificate_no.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_certificate_no.TabIndex = 0
        Me.btnSearch_certificate_no.Text = "Sök"
        '
        'lblSearch_certifcate_no
        '
        Me.lblSearch_certifcate_no.Appearance.Options.UseTextOptions = True
        Me.lblSearch_certifcate_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSearch_certifcate_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSearch_certifcate_no.Location = New System.Drawing.Point(3, 3)
        Me.lblSearch_certifcate_no.Name = "lblSearch_certifcate_no"
        Me.lblSearch_certifcate_no.Size = New System.Drawing.Size(144, 24)
        Me.lblSearch_certifcate_no.TabIndex = 1
        Me.lblSearch_certifcate_no.Text = "Certifikatnummer:"
        '
        'teSearch_certificate_no
        '
        Me.teSearch_certificate_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teSearch_certificate_no.Location = New System.Drawing.Point(153, 3)
        Me.teSearch_certificate_no.Name = "teSearch_certificate_no"
        Me.teSearch_certificate_no.Size = New System.Drawing.Size(155, 20)
        Me.teSearch_certificate_no.TabIndex = 2
        '
        'gcpCertificates
        '
        Me.tblpSearch_certificate.SetColumnSpan(Me.gcpCertificates, 4)
        Me.gcpCertificates.Controls.Add(Me.gcCertificates)
        Me.gcpCertificates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpCertificates.Location = New System.Drawing.Point(3, 66)
        Me.gcpCertificates.Name = "gcpCertificates"
        Me.gcpCertificates.Size = New System.Drawing.Size(1002, 600)
        Me.gcpCertificates.TabIndex = 1
        Me.gcpCertificates.Text = "Certifikat"
        '
        'gcCertificates
        '
        Me.gcCertificates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCertificates.Location = New System.Drawing.Point(2, 23)
        Me.gcCertificates.MainView = Me.gvCertificates
        Me.gcCertificates.Name = "gcCertificates"
        Me.gcCertificates.Size = New System.Drawing.Size(998, 575)
        Me.gcCertificates.TabIndex = 0
        Me.gcCertificates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCertificates})
        '
        'gvCertificates
        '
        Me.gvCertificates.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCertificates.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCertificates.GridControl = Me.gcCertificates
        Me.gvCertificates.Name = "gvCertificates"
        Me.gvCertificates.OptionsBehavior.Editable = False
        Me.gvCertificates.OptionsFind.AlwaysVisible = True
        Me.gvCertificates.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvCertificates.OptionsLayout.Columns.StoreAppearance = True
        Me.gvCertificates.OptionsLayout.StoreAllOptions = True
        Me.gvCertificates.OptionsLayout.StoreAppearance = True
        Me.gvCertificates.OptionsLayout.StoreFormatRules = True
        Me.gvCertificates.OptionsView.EnableAppearanceOddRow = True
        Me.gvCertificates.OptionsView.ShowGroupPanel = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(3, 672)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Stäng"
        '
        'btnOpen
        '
        Me.btnOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpen.Location = New System.Drawing.Point(931, 672)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(74, 23)
        Me.btnOpen.TabIndex = 3
        Me.btnOpen.Text = "Öppna"
        '
        'btnCancel_certificate
        '
        Me.btnCancel_certificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel_certificate.Location = New System.Drawing.Point(851, 672)
        Me.btnCancel_certificate.Name = "btnCancel_certificate"
        Me.btnCancel_certificate.Size = New System.Drawing.Size(74, 23)
        Me.btnCancel_certificate.TabIndex = 4
        Me.btnCancel_certificate.Text = "Makulera"
        '
        'btnInspect_certificate
        '
        Me.btnInspect_certificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInspect_certificate.Location = New System.Drawing.Point(770, 672)
        Me.btnInspect_certificate.Name = "btnInspect_certificate"
        Me.btnInspect_certificate.Size = New System.Drawing.Size(75, 23)
        Me.btnInspect_certificate.TabIndex = 3
        Me.btnInspect_certificate.Text = "Inspektera"
        '
        'tpInspect_certificate
        '
        Me.tpInspect_certificate.Caption = "Inspektera certifikat"
        Me.tpInspect_certificate.Controls.Add(Me.tblpInspect_certificate)
        Me.tpInspect_certificate.Name = "tpInspect_certificate"
        Me.tpInspect_certificate.Size = New System.Drawing.Size(1008, 700)
        '
        'tblpInspect_certificate
        '
        Me.tblpInspect_certificate.ColumnCount = 3
        Me.tblpInspect_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tblpInspect_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInspect_certificate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInspect_certificate.Controls.Add(Me.GroupControl1, 0, 1)
        Me.tblpInspect_certificate.Controls.Add(Me.gcInspect_certificate_certificate_no, 0, 0)
        Me.tblpInspect_certificate.Controls.Add(Me.GroupControl3, 0, 2)
        Me.tblpInspect_certificate.Controls.Add(Me.btnInspect_certificate_close, 0, 3)
        Me.tblpInspect_certificate.Controls.Add(Me.btnInspect_certificate_open_test, 2, 3)
        Me.tblpInspect_certificate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInspect_certificate.Location = New System.Drawing.Point(0, 0)
        Me.tblpInspect_certificate.Name = "tblpInspect_certificate"
        Me.tblpInspect_certificate.RowCount = 4
        Me.tblpInspect_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpInspect_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.tblpInspect_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInspect_certificate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInspect_certificate.Size = New System.Drawing.Size(1008, 700)
        Me.tblpInspect_certificate.TabIndex = 1
        '
        'GroupControl1
        '
        Me.tblpInspect_certificate.SetColumnSpan(Me.GroupControl1, 3)
        Me.GroupControl1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(3, 78)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1002, 178)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Urval"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_certificate_number_label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_part_no_label, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_product_label, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_quantity_label, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_label, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_p_order_label, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_part_no_label, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_address_1, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_address_2, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_p_order, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_part_no, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_certificate_number, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_product, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_work_order_no_label, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_address_1_label, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_customer_address_2_label, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnInspect_get_replace_values, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lbxInspect_certificate_work_order, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_part_no, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInspect_certificate_quantity, 1, 3)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(998, 153)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'lblInspect_certificate_certificate_number_label
        '
        Me.lblInspect_certificate_certificate_number_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_certificate_number_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_certificate_number_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_certificate_number_label.Location = New System.Drawing.Point(3, 3)
        Me.lblInspect_certificate_certificate_number_label.Name = "lblInspect_certificate_certificate_number_label"
        Me.lblInspect_certificate_certificate_number_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_certificate_number_label.TabIndex = 1
        Me.lblInspect_certificate_certificate_number_label.Text = "Ordernummer:"
        '
        'lblInspect_certificate_part_no_label
        '
        Me.lblInspect_certificate_part_no_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_part_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_part_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_part_no_label.Location = New System.Drawing.Point(3, 33)
        Me.lblInspect_certificate_part_no_label.Name = "lblInspect_certificate_part_no_label"
        Me.lblInspect_certificate_part_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_part_no_label.TabIndex = 2
        Me.lblInspect_certificate_part_no_label.Text = "Artikel:"
        '
        'lblInspect_certificate_product_label
        '
        Me.lblInspect_certificate_product_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_product_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_product_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_product_label.Location = New System.Drawing.Point(3, 63)
        Me.lblInspect_certificate_product_label.Name = "lblInspect_certificate_product_label"
        Me.lblInspect_certificate_product_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_product_label.TabIndex = 3
        Me.lblInspect_certificate_product_label.Text = "Produkt:"
        '
        'lblInspect_certificate_quantity_label
        '
        Me.lblInspect_certificate_quantity_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_quantity_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_quantity_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_quantity_label.Location = New System.Drawing.Point(3, 93)
        Me.lblInspect_certificate_quantity_label.Name = "lblInspect_certificate_quantity_label"
        Me.lblInspect_certificate_quantity_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_quantity_label.TabIndex = 4
        Me.lblInspect_certificate_quantity_label.Text = "Kvantitet:"
        '
        'lblInspect_certificate_customer_label
        '
        Me.lblInspect_certificate_customer_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_customer_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_customer_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_label.Location = New System.Drawing.Point(314, 3)
        Me.lblInspect_certificate_customer_label.Name = "lblInspect_certificate_customer_label"
        Me.lblInspect_certificate_customer_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_customer_label.TabIndex = 5
        Me.lblInspect_certificate_customer_label.Text = "Kund:"
        '
        'lblInspect_certificate_customer_p_order_label
        '
        Me.lblInspect_certificate_customer_p_order_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_customer_p_order_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_customer_p_order_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_p_order_label.Location = New System.Drawing.Point(314, 93)
        Me.lblInspect_certificate_customer_p_order_label.Name = "lblInspect_certificate_customer_p_order_label"
        Me.lblInspect_certificate_customer_p_order_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_customer_p_order_label.TabIndex = 6
        Me.lblInspect_certificate_customer_p_order_label.Text = "Kund T.O Nummer:"
        '
        'lblInspect_certificate_customer_part_no_label
        '
        Me.lblInspect_certificate_customer_part_no_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_customer_part_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_customer_part_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_part_no_label.Location = New System.Drawing.Point(314, 123)
        Me.lblInspect_certificate_customer_part_no_label.Name = "lblInspect_certificate_customer_part_no_label"
        Me.lblInspect_certificate_customer_part_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_customer_part_no_label.TabIndex = 7
        Me.lblInspect_certificate_customer_part_no_label.Text = "Kund Artikel nummer:"
        '
        'lblInspect_certificate_customer
        '
        Me.lblInspect_certificate_customer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer.Location = New System.Drawing.Point(464, 3)
        Me.lblInspect_certificate_customer.Name = "lblInspect_certificate_customer"
        Me.lblInspect_certificate_customer.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_customer.TabIndex = 8
        '
        'lblInspect_certificate_customer_address_1
        '
        Me.lblInspect_certificate_customer_address_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_address_1.Location = New System.Drawing.Point(464, 33)
        Me.lblInspect_certificate_customer_address_1.Name = "lblInspect_certificate_customer_address_1"
        Me.lblInspect_certificate_customer_address_1.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_customer_address_1.TabIndex = 9
        '
        'lblInspect_certificate_customer_address_2
        '
        Me.lblInspect_certificate_customer_address_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_address_2.Location = New System.Drawing.Point(464, 63)
        Me.lblInspect_certificate_customer_address_2.Name = "lblInspect_certificate_customer_address_2"
        Me.lblInspect_certificate_customer_address_2.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_customer_address_2.TabIndex = 10
        '
        'lblInspect_certificate_p_order
        '
        Me.lblInspect_certificate_p_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_p_order.Location = New System.Drawing.Point(464, 93)
        Me.lblInspect_certificate_p_order.Name = "lblInspect_certificate_p_order"
        Me.lblInspect_certificate_p_order.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_p_order.TabIndex = 11
        '
        'lblInspect_certificate_customer_part_no
        '
        Me.lblInspect_certificate_customer_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_part_no.Location = New System.Drawing.Point(464, 123)
        Me.lblInspect_certificate_customer_part_no.Name = "lblInspect_certificate_customer_part_no"
        Me.lblInspect_certificate_customer_part_no.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_customer_part_no.TabIndex = 12
        '
        'lblInspect_certificate_certificate_number
        '
        Me.lblInspect_certificate_certificate_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_certificate_number.Location = New System.Drawing.Point(153, 3)
        Me.lblInspect_certificate_certificate_number.Name = "lblInspect_certificate_certificate_number"
        Me.lblInspect_certificate_certificate_number.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_certificate_number.TabIndex = 14
        '
        'lblInspect_certificate_product
        '
        Me.lblInspect_certificate_product.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_product.Location = New System.Drawing.Point(153, 63)
        Me.lblInspect_certificate_product.Name = "lblInspect_certificate_product"
        Me.lblInspect_certificate_product.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_product.TabIndex = 15
        '
        'lblInspect_certificate_work_order_no_label
        '
        Me.lblInspect_certificate_work_order_no_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_work_order_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_work_order_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_work_order_no_label.Location = New System.Drawing.Point(625, 3)
        Me.lblInspect_certificate_work_order_no_label.Name = "lblInspect_certificate_work_order_no_label"
        Me.lblInspect_certificate_work_order_no_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_work_order_no_label.TabIndex = 18
        Me.lblInspect_certificate_work_order_no_label.Text = "Tillverkningsorder:"
        '
        'lblInspect_certificate_customer_address_1_label
        '
        Me.lblInspect_certificate_customer_address_1_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_customer_address_1_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_customer_address_1_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_address_1_label.Location = New System.Drawing.Point(314, 33)
        Me.lblInspect_certificate_customer_address_1_label.Name = "lblInspect_certificate_customer_address_1_label"
        Me.lblInspect_certificate_customer_address_1_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_customer_address_1_label.TabIndex = 24
        Me.lblInspect_certificate_customer_address_1_label.Text = "Adressfält 1:"
        '
        'lblInspect_certificate_customer_address_2_label
        '
        Me.lblInspect_certificate_customer_address_2_label.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_customer_address_2_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_customer_address_2_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_customer_address_2_label.Location = New System.Drawing.Point(314, 63)
        Me.lblInspect_certificate_customer_address_2_label.Name = "lblInspect_certificate_customer_address_2_label"
        Me.lblInspect_certificate_customer_address_2_label.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_customer_address_2_label.TabIndex = 25
        Me.lblInspect_certificate_customer_address_2_label.Text = "Adressfält 2:"
        '
        'btnInspect_get_replace_values
        '
        Me.btnInspect_get_replace_values.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInspect_get_replace_values.Enabled = False
        Me.btnInspect_get_replace_values.Location = New System.Drawing.Point(72, 123)
        Me.btnInspect_get_replace_values.Name = "btnInspect_get_replace_values"
        Me.btnInspect_get_replace_values.Size = New System.Drawing.Size(75, 23)
        Me.btnInspect_get_replace_values.TabIndex = 27
        Me.btnInspect_get_replace_values.Text = "Fritext"
        '
        'lbxInspect_certificate_work_order
        '
        Me.lbxInspect_certificate_work_order.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbxInspect_certificate_work_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxInspect_certificate_work_order.Enabled = False
        Me.lbxInspect_certificate_work_order.Location = New System.Drawing.Point(775, 3)
        Me.lbxInspect_certificate_work_order.Name = "lbxInspect_certificate_work_order"
        Me.TableLayoutPanel2.SetRowSpan(Me.lbxInspect_certificate_work_order, 5)
        Me.lbxInspect_certificate_work_order.Size = New System.Drawing.Size(144, 144)
        Me.lbxInspect_certificate_work_order.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.lbxInspect_certificate_work_order.TabIndex = 8
        '
        'lblInspect_certificate_part_no
        '
        Me.lblInspect_certificate_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_part_no.Location = New System.Drawing.Point(153, 33)
        Me.lblInspect_certificate_part_no.Name = "lblInspect_certificate_part_no"
        Me.lblInspect_certificate_part_no.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_part_no.TabIndex = 28
        '
        'lblInspect_certificate_quantity
        '
        Me.lblInspect_certificate_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_quantity.Location = New System.Drawing.Point(153, 93)
        Me.lblInspect_certificate_quantity.Name = "lblInspect_certificate_quantity"
        Me.lblInspect_certificate_quantity.Size = New System.Drawing.Size(155, 24)
        Me.lblInspect_certificate_quantity.TabIndex = 29
        '
        'gcInspect_certificate_certificate_no
        '
        Me.tblpInspect_certificate.SetColumnSpan(Me.gcInspect_certificate_certificate_no, 3)
        Me.gcInspect_certificate_certificate_no.Controls.Add(Me.TableLayoutPanel3)
        Me.gcInspect_certificate_certificate_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInspect_certificate_certificate_no.Location = New System.Drawing.Point(3, 3)
        Me.gcInspect_certificate_certificate_no.Name = "gcInspect_certificate_certificate_no"
        Me.gcInspect_certificate_certificate_no.Size = New System.Drawing.Size(1002, 69)
        Me.gcInspect_certificate_certificate_no.TabIndex = 1
        Me.gcInspect_certificate_certificate_no.Text = "Ange certifikatnummer"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblInspect_certificate_search_certificate_no, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.teInspect_certificate_search_certificate_number, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnInspect_certificate_get_certificate_number, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(2, 23)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(998, 44)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'lblInspect_certificate_search_certificate_no
        '
        Me.lblInspect_certificate_search_certificate_no.Appearance.Options.UseTextOptions = True
        Me.lblInspect_certificate_search_certificate_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInspect_certificate_search_certificate_no.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblInspect_certificate_search_certificate_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInspect_certificate_search_certificate_no.Location = New System.Drawing.Point(3, 3)
        Me.lblInspect_certificate_search_certificate_no.Name = "lblInspect_certificate_search_certificate_no"
        Me.lblInspect_certificate_search_certificate_no.Size = New System.Drawing.Size(144, 24)
        Me.lblInspect_certificate_search_certificate_no.TabIndex = 0
        Me.lblInspect_certificate_search_certificate_no.Text = "Certifikatsnummer:"
        '
        'teInspect_certificate_search_certificate_number
        '
        Me.teInspect_certificate_search_certificate_number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teInspect_certificate_search_certificate_number.Location = New System.Drawing.Point(153, 3)
        Me.teInspect_certificate_search_certificate_number.Name = "teInspect_certificate_search_certificate_number"
        Me.teInspect_certificate_search_certificate_number.Size = New System.Drawing.Size(144, 20)
        Me.teInspect_certificate_search_certificate_number.TabIndex = 0
        '
        'btnInspect_certificate_get_certificate_number
        '
        Me.btnInspect_certificate_get_certificate_number.Location = New System.Drawing.Point(303, 3)
        Me.btnInspect_certificate_get_certificate_number.Name = "btnInspect_certificate_get_certificate_number"
        Me.btnInspect_certificate_get_certificate_number.Size = New System.Drawing.Size(69, 23)
        Me.btnInspect_certificate_get_certificate_number.TabIndex = 2
        Me.btnInspect_certificate_get_certificate_number.Text = "Hämta"
        '
        'GroupControl3
        '
        Me.tblpInspect_certificate.SetColumnSpan(Me.GroupControl3, 3)
        Me.GroupControl3.Controls.Add(Me.gcInspect_certificate)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(3, 262)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1002, 405)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Tester"
        '
        'gcInspect_certificate
        '
        Me.gcInspect_certificate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInspect_certificate.Location = New System.Drawing.Point(2, 23)
        Me.gcInspect_certificate.MainView = Me.gvInspect_certificate
        Me.gcInspect_certificate.Name = "gcInspect_certificate"
        Me.gcInspect_certificate.Size = New System.Drawing.Size(998, 380)
        Me.gcInspect_certificate.TabIndex = 0
        Me.gcInspect_certificate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInspect_certificate})
        '
        'gvInspect_certificate
        '
        Me.gvInspect_certificate.Appearance.OddRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvInspect_certificate.Appearance.OddRow.Options.UseBackColor = True
        Me.gvInspect_certificate.GridControl = Me.gcInspect_certificate
        Me.gvInspect_certificate.Name = "gvInspect_certificate"
        Me.gvInspect_certificate.OptionsBehavior.Editable = False
        Me.gvInspect_certificate.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvInspect_certificate.OptionsLayout.Columns.StoreAppearance = True
        Me.gvInspect_certificate.OptionsLayout.StoreAllOptions = True
        Me.gvInspect_certificate.OptionsLayout.StoreAppearance = True
        Me.gvInspect_certificate.OptionsLayout.StoreFormatRules = True
        Me.gvInspect_certificate.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvInspect_certificate.OptionsView.EnableAppearanceOddRow = True
        Me.gvInspect_certificate.OptionsView.ShowGroupPanel = False
        '
        'btnInspect_certificate_close
        '
        Me.btnInspect_certificate_close.Location = New System.Drawing.Point(3, 673)
        Me.btnInspect_certificate_close.Name = "btnInspect_certificate_close"
        Me.btnInspect_certificate_close.Size = New System.Drawing.Size(74, 23)
        Me.btnInspect_certificate_close.TabIndex = 4
        Me.btnInspect_certificate_close.Text = "Stäng"
        '
        'btnInspect_certificate_open_test
        '
        Me.btnInspect_certificate_open_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInspect_certificate_open_test.Location = New System.Drawing.Point(930, 673)
        Me.btnInspect_certificate_open_test.Name = "btnInspect_certificate_open_test"
        Me.btnInspect_certificate_open_test.Size = New System.Drawing.Size(75, 23)
        Me.btnInspect_certificate_open_test.TabIndex = 5
        Me.btnInspect_certificate_open_test.Text = "Öppna test"
        '
        'frmFenbenix_certificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.tpMain_pane)
        Me.IconOptions.Icon = CType(resources.GetObject("frmFenbenix_certificate.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmFenbenix_certificate"
        Me.Text = "Certifikat"
        CType(Me.tpMain_pane, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMain_pane.ResumeLayout(False)
        Me.tnpCreate_certificate.ResumeLayout(False)
        Me.tblpCreate_certificate.ResumeLayout(False)
        CType(Me.gcCreate_certificate_selection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcCreate_certificate_selection.ResumeLayout(False)
        Me.tblpSelection.ResumeLayout(False)
        Me.tblpSelection.PerformLayout()
        CType(Me.teSelection_operation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSelection_part_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teSelection_work_order_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbxSelection_work_order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teSelection_quantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelection_delivery_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelection_delivery_no.ResumeLayout(False)
        Me.tlpSelection_delivery_no.ResumeLayout(False)
        Me.tlpSelection_delivery_no.PerformLayout()
        CType(Me.teSelection_order_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpTest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTest.ResumeLayout(False)
        CType(Me.gcTests, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTests, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpLoad_certificate.ResumeLayout(False)
        Me.tblpSearch_certificate.ResumeLayout(False)
        CType(Me.gpcSearch_certificate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcSearch_certificate.ResumeLayout(False)
        Me.tblpSearch_certificates.ResumeLayout(False)
        Me.tblpSearch_certificates.PerformLayout()
        CType(Me.teSearch_certificate_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpCertificates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpCertificates.ResumeLayout(False)
        CType(Me.gcCertificates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCertificates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpInspect_certificate.ResumeLayout(False)
        Me.tblpInspect_certificate.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.lbxInspect_certificate_work_order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcInspect_certificate_certificate_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcInspect_certificate_certificate_no.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.teInspect_certificate_search_certificate_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcInspect_certificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInspect_certificate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
