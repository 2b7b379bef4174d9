Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart36()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        tblpProcess_value_wittra.Controls.Add(lblWittra_data_location, 2, 1)
        tblpProcess_value_wittra.Controls.Add(cbeWittra_data_location, 3, 1)
        tblpProcess_value_wittra.Controls.Add(btnWittra_get_data_locations, 4, 1)
        tblpProcess_value_wittra.Controls.Add(btnWittra_value, 4, 2)
        tblpProcess_value_wittra.Controls.Add(lblWittra_value_label, 2, 2)
        tblpProcess_value_wittra.Controls.Add(lblWittra_value, 3, 2)
        tblpProcess_value_wittra.Dock = DockStyle.Fill
        tblpProcess_value_wittra.Location = New Point(3, 3)
        tblpProcess_value_wittra.Name = "tblpProcess_value_wittra"
        tblpProcess_value_wittra.RowCount = 5
        tblpProcess_value_wittra.RowStyles.Add(New RowStyle(SizeType.Absolute, 35.0!))
        tblpProcess_value_wittra.RowStyles.Add(New RowStyle(SizeType.Absolute, 32.0!))
        tblpProcess_value_wittra.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0!))
        tblpProcess_value_wittra.RowStyles.Add(New RowStyle(SizeType.Absolute, 35.0!))
        tblpProcess_value_wittra.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        tblpProcess_value_wittra.Size = New Size(957, 150)
        tblpProcess_value_wittra.TabIndex = 0
        tblpProcess_value_wittra.SetColumnSpan(teWittra_api_key, 4)
        teWittra_api_key.Dock = DockStyle.Fill
        teWittra_api_key.Location = New Point(203, 3)
        teWittra_api_key.Name = "teWittra_api_key"
        teWittra_api_key.Size = New Size(730, 20)
        teWittra_api_key.TabIndex = 10
        lblWittra_api_key.AutoSize = True
        lblWittra_api_key.Dock = DockStyle.Fill
        lblWittra_api_key.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_api_key.Location = New Point(3, 0)
        lblWittra_api_key.Name = "lblWittra_api_key"
        lblWittra_api_key.Size = New Size(194, 35)
        lblWittra_api_key.TabIndex = 9
        lblWittra_api_key.Text = "API-Key"
        lblWittra_api_key.TextAlign = ContentAlignment.MiddleRight
        lblWittra_organization_id.AutoSize = True
        lblWittra_organization_id.Dock = DockStyle.Fill
        lblWittra_organization_id.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_organization_id.Location = New Point(3, 35)
        lblWittra_organization_id.Name = "lblWittra_organization_id"
        lblWittra_organization_id.Size = New Size(194, 32)
        lblWittra_organization_id.TabIndex = 0
        lblWittra_organization_id.Text = "Organization Id"
        lblWittra_organization_id.TextAlign = ContentAlignment.MiddleRight
        lblWittra_project_id.AutoSize = True
        lblWittra_project_id.Dock = DockStyle.Fill
        lblWittra_project_id.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_project_id.Location = New Point(3, 67)
        lblWittra_project_id.Name = "lblWittra_project_id"
        lblWittra_project_id.Size = New Size(194, 38)
        lblWittra_project_id.TabIndex = 1
        lblWittra_project_id.Text = "Project Id"
        lblWittra_project_id.TextAlign = ContentAlignment.MiddleRight
        lblWittra_device_id.AutoSize = True
        lblWittra_device_id.Dock = DockStyle.Fill
        lblWittra_device_id.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_device_id.Location = New Point(3, 105)
        lblWittra_device_id.Name = "lblWittra_device_id"
        lblWittra_device_id.Size = New Size(194, 35)
        lblWittra_device_id.TabIndex = 2
        lblWittra_device_id.Text = "Device Id"
        lblWittra_device_id.TextAlign = ContentAlignment.MiddleRight
        teWittra_organization_id.Dock = DockStyle.Fill
        teWittra_organization_id.Location = New Point(203, 38)
        teWittra_organization_id.Name = "teWittra_organization_id"
        teWittra_organization_id.Size = New Size(223, 20)
        teWittra_organization_id.TabIndex = 4
        teWittra_project_id.Dock = DockStyle.Fill
        teWittra_project_id.Location = New Point(203, 70)
        teWittra_project_id.Name = "teWittra_project_id"
        teWittra_project_id.Size = New Size(223, 20)
        teWittra_project_id.TabIndex = 5
        teWittra_device_id.Dock = DockStyle.Fill
        teWittra_device_id.Location = New Point(203, 108)
        teWittra_device_id.Name = "teWittra_device_id"
        teWittra_device_id.Size = New Size(223, 20)
        teWittra_device_id.TabIndex = 6
        lblWittra_data_location.AutoSize = True
        lblWittra_data_location.Dock = DockStyle.Fill
        lblWittra_data_location.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_data_location.Location = New Point(432, 35)
        lblWittra_data_location.Name = "lblWittra_data_location"
        lblWittra_data_location.Size = New Size(93, 32)
        lblWittra_data_location.TabIndex = 3
        lblWittra_data_location.Text = "Data location"
        lblWittra_data_location.TextAlign = ContentAlignment.MiddleRight
        cbeWittra_data_location.Dock = DockStyle.Fill
        cbeWittra_data_location.Location = New Point(531, 38)
        cbeWittra_data_location.Name = "cbeWittra_data_location"
        cbeWittra_data_location.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbeWittra_data_location.Size = New Size(358, 20)
        cbeWittra_data_location.TabIndex = 8
        btnWittra_get_data_locations.Dock = DockStyle.Fill
        btnWittra_get_data_locations.ImageOptions.Image = CType(resources.GetObject("btnWittra_get_data_locations.ImageOptions.Image"), Image)
        btnWittra_get_data_locations.Location = New Point(895, 38)
        btnWittra_get_data_locations.Name = "btnWittra_get_data_locations"
        btnWittra_get_data_locations.Size = New Size(38, 26)
        btnWittra_get_data_locations.TabIndex = 11
        btnWittra_value.Dock = DockStyle.Fill
        btnWittra_value.ImageOptions.Image = CType(resources.GetObject("btnWittra_value.ImageOptions.Image"), Image)
        btnWittra_value.Location = New Point(895, 70)
        btnWittra_value.Name = "btnWittra_value"
        btnWittra_value.Size = New Size(38, 32)
        btnWittra_value.TabIndex = 12
        lblWittra_value_label.AutoSize = True
        lblWittra_value_label.Dock = DockStyle.Fill
        lblWittra_value_label.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_value_label.Location = New Point(432, 67)
        lblWittra_value_label.Name = "lblWittra_value_label"
        lblWittra_value_label.Size = New Size(93, 38)
        lblWittra_value_label.TabIndex = 13
        lblWittra_value_label.Text = "Value"
        lblWittra_value_label.TextAlign = ContentAlignment.MiddleRight
        lblWittra_value.AutoSize = True
        lblWittra_value.Dock = DockStyle.Fill
        lblWittra_value.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblWittra_value.Location = New Point(531, 67)
        lblWittra_value.Name = "lblWittra_value"
        lblWittra_value.Size = New Size(358, 38)
        lblWittra_value.TabIndex = 14
        lblWittra_value.Text = "-"
        lblWittra_value.TextAlign = ContentAlignment.MiddleCenter
        tabpHttp_request.Controls.Add(TableLayoutPanel21)
        tabpHttp_request.Location = New Point(4, 22)
        tabpHttp_request.Name = "tabpHttp_request"
        tabpHttp_request.Padding = New Padding(3)
        tabpHttp_request.Size = New Size(963, 156)
        tabpHttp_request.TabIndex = 12
        tabpHttp_request.Text = "Http request"
        tabpHttp_request.UseVisualStyleBackColor = True
        TableLayoutPanel21.ColumnCount = 2
        TableLayoutPanel21.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 250.0!))
        TableLayoutPanel21.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel21.Controls.Add(txtHttp_password, 1, 4)
        TableLayoutPanel21.Controls.Add(txtHttp_username, 1, 3)
        TableLayoutPanel21.Controls.Add(txtHttp_regex, 1, 1)
        TableLayoutPanel21.Controls.Add(txtHttp_address, 1, 0)
        TableLayoutPanel21.Controls.Add(lblHttp_use_authorization, 0, 2)
        TableLayoutPanel21.Controls.Add(lblHttp_regex, 0, 1)
        TableLayoutPanel21.Controls.Add(lblHttp_username, 0, 3)
        TableLayoutPanel21.Controls.Add(lblHttp_password, 0, 4)
        TableLayoutPanel21.Controls.Add(lblHttp_address, 0, 0)
        TableLayoutPanel21.Controls.Add(ceHttp_use_authorization, 1, 2)
        TableLayoutPanel21.Dock = DockStyle.Fill
        TableLayoutPanel21.Location = New Point(3, 3)
        TableLayoutPanel21.Name = "TableLayoutPanel21"
        TableLayoutPanel21.RowCount = 6
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel21.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel21.Size = New Size(957, 150)
        TableLayoutPanel21.TabIndex = 0
        txtHttp_password.Dock = DockStyle.Fill
        txtHttp_password.Location = New Point(253, 103)
        txtHttp_password.Name = "txtHttp_password"
        txtHttp_password.Size = New Size(701, 20)
        txtHttp_password.TabIndex = 18
        txtHttp_username.Dock = DockStyle.Fill
        txtHttp_username.Location = New Point(253, 78)
        txtHttp_username.Name = "txtHttp_username"
        txtHttp_username.Size = New Size(701, 20)
        txtHttp_username.TabIndex = 17
        txtHttp_regex.Dock = DockStyle.Fill
        txtHttp_regex.Location = New Point(253, 28)
        txtHttp_regex.Name = "txtHttp_regex"
        txtHttp_regex.Size = New Size(701, 20)
        txtHttp_regex.TabIndex = 16
        txtHttp_address.Dock = DockStyle.Fill
        txtHttp_address.Location = New Point(253, 3)
        txtHttp_address.Name = "txtHttp_address"
        txtHttp_address.Size = New Size(701, 20)
        txtHttp_address.TabIndex = 15
        lblHttp_use_authorization.AutoSize = True
        lblHttp_use_authorization.Dock = DockStyle.Fill
        lblHttp_use_authorization.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblHttp_use_authorization.Location = New Point(3, 50)
        lblHttp_use_authorization.Name = "lblHttp_use_authorization"
        lblHttp_use_authorization.Size = New Size(244, 25)
        lblHttp_use_authorization.TabIndex = 14
        lblHttp_use_authorization.Text = "use authorization"
        lblHttp_use_authorization.TextAlign = ContentAlignment.MiddleRight
        lblHttp_regex.AutoSize = True
        lblHttp_regex.Dock = DockStyle.Fill
        lblHttp_regex.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblHttp_regex.Location = New Point(3, 25)
        lblHttp_regex.Name = "lblHttp_regex"
        lblHttp_regex.Size = New Size(244, 25)
        lblHttp_regex.TabIndex = 13
        lblHttp_regex.Text = "http regex"
        lblHttp_regex.TextAlign = ContentAlignment.MiddleRight
        lblHttp_username.AutoSize = True
        lblHttp_username.Dock = DockStyle.Fill
        lblHttp_username.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblHttp_username.Location = New Point(3, 75)
        lblHttp_username.Name = "lblHttp_username"
        lblHttp_username.Size = New Size(244, 25)
        lblHttp_username.TabIndex = 12
        lblHttp_username.Text = "username"
        lblHttp_username.TextAlign = ContentAlignment.MiddleRight
        lblHttp_password.AutoSize = True
        lblHttp_password.Dock = DockStyle.Fill
        lblHttp_password.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblHttp_password.Location = New Point(3, 100)
        lblHttp_password.Name = "lblHttp_password"
        lblHttp_password.Size = New Size(244, 25)
        lblHttp_password.TabIndex = 11
        lblHttp_password.Text = "password"
        lblHttp_password.TextAlign = ContentAlignment.MiddleRight
        lblHttp_address.AutoSize = True
        lblHttp_address.Dock = DockStyle.Fill
        lblHttp_address.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblHttp_address.Location = New Point(3, 0)
        lblHttp_address.Name = "lblHttp_address"
        lblHttp_address.Size = New Size(244, 25)
        lblHttp_address.TabIndex = 10
        lblHttp_address.Text = "http address"
        lblHttp_address.TextAlign = ContentAlignment.MiddleRight
        ceHttp_use_authorization.Location = New Point(253, 53)
        ceHttp_use_authorization.Name = "ceHttp_use_authorization"
        ceHttp_use_authorization.Properties.Appearance.BackColor = Color.Transparent
        ceHttp_use_authorization.Properties.Appearance.Options.UseBackColor = True
        ceHttp_use_authorization.Properties.Caption = ""
        ceHttp_use_authorization.Size = New Size(75, 20)
        ceHttp_use_authorization.TabIndex = 19
        tabpFormula.Controls.Add(TableLayoutPanel32)
        tabpFormula.Location = New Point(4, 22)
        tabpFormula.Name = "tabpFormula"
        tabpFormula.Padding = New Padding(3)
        tabpFormula.Size = New Size(963, 156)
        tabpFormula.TabIndex = 13
        tabpFormula.Text = "Formula"
        tabpFormula.UseVisualStyleBackColor = True
        TableLayoutPanel32.ColumnCount = 2
        TableLayoutPanel32.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 250.0!))
        TableLayoutPanel32.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel32.Controls.Add(lblProcess_value_data_collection_formula_formula_header, 0, 0)
        TableLayoutPanel32.Controls.Add(btnTestFormula, 1, 5)
        TableLayoutPanel32.Controls.Add(teProcess_value_data_collection_formula_formula, 1, 0)
        TableLayoutPanel32.Dock = DockStyle.Fill
        TableLayoutPanel32.Location = New Point(3, 3)
        TableLayoutPanel32.Name = "TableLayoutPanel32"
        TableLayoutPanel32.RowCount = 6
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel32.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel32.Size = New Size(957, 150)
        TableLayoutPanel32.TabIndex = 1
        lblProcess_value_data_collection_formula_formula_header.AutoSize = True
        lblProcess_value_data_collection_formula_formula_header.Dock = DockStyle.Fill
        lblProcess_value_data_collection_formula_formula_header.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblProcess_value_data_collection_formula_formula_header.Location = New Point(3, 0)
        lblProcess_value_data_collection_formula_formula_header.Name = "lblProcess_value_data_collection_formula_formula_header"
        lblProcess_value_data_collection_formula_formula_header.Size = New Size(244, 25)
        lblProcess_value_data_collection_formula_formula_header.TabIndex = 10
        lblProcess_value_data_collection_formula_formula_header.Text = "Formula"
        lblProcess_value_data_collection_formula_formula_header.TextAlign = ContentAlignment.MiddleRight
        btnTestFormula.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnTestFormula.Location = New Point(879, 128)
        btnTestFormula.Name = "btnTestFormula"
        btnTestFormula.Size = New Size(75, 19)
        btnTestFormula.TabIndex = 16
        btnTestFormula.Text = "Test"
        teProcess_value_data_collection_formula_formula.Dock = DockStyle.Fill
        teProcess_value_data_collection_formula_formula.Location = New Point(253, 3)
        teProcess_value_data_collection_formula_formula.Name = "teProcess_value_data_collection_formula_formula"
        teProcess_value_data_collection_formula_formula.Properties.Appearance.Options.UseTextOptions = True
        teProcess_value_data_collection_formula_formula.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        teProcess_value_data_collection_formula_formula.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        teProcess_value_data_collection_formula_formula.Properties.ScrollBars = ScrollBars.Both
        TableLayoutPanel32.SetRowSpan(teProcess_value_data_collection_formula_formula, 5)
        teProcess_value_data_collection_formula_formula.Size = New Size(701, 119)
        teProcess_value_data_collection_formula_formula.TabIndex = 15
        tabpProcess_value_CP_CPK.Controls.Add(TableLayoutPanel33)
        tabpProcess_value_CP_CPK.Location = New Point(4, 22)
        tabpProcess_value_CP_CPK.Name = "tabpProcess_value_CP_CPK"
        tabpProcess_value_CP_CPK.Padding = New Padding(3)
        tabpProcess_value_CP_CPK.Size = New Size(963, 156)
        tabpProcess_value_CP_CPK.TabIndex = 14
        tabpProcess_value_CP_CPK.Text = "CP/CPK"
        tabpProcess_value_CP_CPK.UseVisualStyleBackColor = True
        TableLayoutPanel33.ColumnCount = 2
        TableLayoutPanel33.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25.0!))
        TableLayoutPanel33.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 75.0!))
        TableLayoutPanel33.Controls.Add(lblProcess_value_data_collection_CPCPK_record_link_header, 0, 0)
        TableLayoutPanel33.Controls.Add(txtProcess_value_data_collection_CPCPK_record_link, 1, 0)
        TableLayoutPanel33.Location = New Point(6, 0)
        TableLayoutPanel33.Name = "TableLayoutPanel33"
        TableLayoutPanel33.RowCount = 6
        TableLayoutPanel33.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel33.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel33.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel33.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel33.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel33.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel33.Size = New Size(951, 150)
        TableLayoutPanel33.TabIndex = 0
        lblProcess_value_data_collection_CPCPK_record_link_header.Dock = DockStyle.Fill
        lblProcess_value_data_collection_CPCPK_record_link_header.Font = New Font("Microsoft Sans Serif", 9.75!)
        lblProcess_value_data_collection_CPCPK_record_link_header.Location = New Point(3, 0)
        lblProcess_value_data_collection_CPCPK_record_link_header.Name = "lblProcess_value_data_collection_CPCPK_record_link_header"
        lblProcess_value_data_collection_CPCPK_record_link_header.Size = New Size(231, 25)
        lblProcess_value_data_collection_CPCPK_record_link_header.TabIndex = 0
        lblProcess_value_data_collection_CPCPK_record_link_header.Text = "Recordlink"
        lblProcess_value_data_collection_CPCPK_record_link_header.TextAlign = ContentAlignment.MiddleRight
        txtProcess_value_data_collection_CPCPK_record_link.Location = New Point(240, 3)
        txtProcess_value_data_collection_CPCPK_record_link.Name = "txtProcess_value_data_collection_CPCPK_record_link"
        txtProcess_value_data_collection_CPCPK_record_link.Size = New Size(138, 20)
        txtProcess_value_data_collection_CPCPK_record_link.TabIndex = 1
        tabpMqTTDataCollection.Controls.Add(TableLayoutPanel34)
        tabpMqTTDataCollection.Location = New Point(4, 22)
        tabpMqTTDataCollection.Name = "tabpMqTTDataCollection"
        tabpMqTTDataCollection.Padding = New Padding(3)
        tabpMqTTDataCollection.Size = New Size(963, 156)
        tabpMqTTDataCollection.TabIndex = 15
        tabpMqTTDataCollection.Text = "MqTT"
        tabpMqTTDataCollection.UseVisualStyleBackColor = True
        TableLayoutPanel34.ColumnCount = 4
        TableLayoutPanel34.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 250.0!))
        TableLayoutPanel34.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 500.0!))
        TableLayoutPanel34.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 100.0!))
        TableLayoutPanel34.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel34.Controls.Add(btnMqttCreateDi1Regex, 2, 5)
        TableLayoutPanel34.Controls.Add(txtMqttPort, 1, 1)
        TableLayoutPanel34.Controls.Add(lblMqttPort, 0, 1)
        TableLayoutPanel34.Controls.Add(Label18, 0, 6)
        TableLayoutPanel34.Controls.Add(txtMqttUsername, 1, 3)
        TableLayoutPanel34.Controls.Add(txtMqttRegex, 1, 5)
        TableLayoutPanel34.Controls.Add(txtMqttPassword, 1, 4)
        TableLayoutPanel34.Controls.Add(txtMqttSubject, 1, 2)
        TableLayoutPanel34.Controls.Add(txtMqTTAddress, 1, 0)
        TableLayoutPanel34.Controls.Add(lblMqttUsername, 0, 3)
        TableLayoutPanel34.Controls.Add(lblMqTTSubject, 0, 2)
        TableLayoutPanel34.Controls.Add(lblMqttPassword, 0, 4)
        TableLayoutPanel34.Controls.Add(lblMqttRegex, 0, 5)
        TableLayoutPanel34.Controls.Add(lblMqTTAddress, 0, 0)
        TableLayoutPanel34.Dock = DockStyle.Fill
        TableLayoutPanel34.Location = New Point(3, 3)
        TableLayoutPanel34.Name = "TableLayoutPanel34"
        TableLayoutPanel34.RowCount = 7
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel34.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel34.Size = New Size(957, 150)
        TableLayoutPanel34.TabIndex = 1
        btnMqttCreateDi1Regex.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnMqttCreateDi1Regex.Location = New Point(757, 128)
        btnMqttCreateDi1Regex.Name = "btnMqttCreateDi1Regex"
        btnMqttCreateDi1Regex.Size = New Size(90, 19)
        btnMqttCreateDi1Regex.TabIndex = 40
        btnMqttCreateDi1Regex.Text = "Standard regex"
        btnMqttCreateDi1Regex.UseVisualStyleBackColor = True
        txtMqttPort.Dock = DockStyle.Fill
        txtMqttPort.Location = New Point(253, 28)
        txtMqttPort.Name = "txtMqttPort"
        txtMqttPort.Size = New Size(494, 20)
        txtMqttPort.TabIndex = 16
        lblMqttPort.AutoSize = True
        lblMqttPort.Dock = DockStyle.Fill
        lblMqttPort.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblMqttPort.Location = New Point(3, 25)
        lblMqttPort.Name = "lblMqttPort"
        lblMqttPort.Size = New Size(244, 25)
        lblMqttPort.TabIndex = 21
        lblMqttPort.Text = "mqtt port"
        lblMqttPort.TextAlign = ContentAlignment.MiddleRight
        Label18.AutoSize = True
        Label18.Dock = DockStyle.Fill
        Label18.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New Point(3, 150)
        Label18.Name = "Label18"
        Label18.Size = New Size(244, 1)
        Label18.TabIndex = 20
        Label18.Text = "mqtt address"
        Label18.TextAlign = ContentAlignment.MiddleRight
        txtMqttUsername.Dock = DockStyle.Fill
        txtMqttUsername.Location = New Point(253, 78)
        txtMqttUsername.Name = "txtMqttUsername"
        txtMqttUsername.Size = New Size(494, 20)
        txtMqttUsername.TabIndex = 18
        txtMqttRegex.Dock = DockStyle.Fill
        txtMqttRegex.Location = New Point(253, 128)
        txtMqttRegex.Name = "txtMqttRegex"
        txtMqttRegex.Size = New Size(494, 20)
        txtMqttRegex.TabIndex = 20
        txtMqttPassword.Dock = DockStyle.Fill
        txtMqttPassword.Location = New Point(253, 103)
        txtMqttPassword.Name = "txtMqttPassword"
        txtMqttPassword.Size = New Size(494, 20)
        txtMqttPassword.TabIndex = 19
        txtMqttSubject.Dock = DockStyle.Fill
        txtMqttSubject.Location = New Point(253, 53)
        txtMqttSubject.Name = "txtMqttSubject"
        txtMqttSubject.Size = New Size(494, 20)
        txtMqttSubject.TabIndex = 17
        txtMqTTAddress.Dock = DockStyle.Fill
        txtMqTTAddress.Location = New Point(253, 3)
        txtMqTTAddress.Name = "txtMqTTAddress"
        txtMqTTAddress.Size = New Size(494, 20)
        txtMqTTAddress.TabIndex = 15
        lblMqttUsername.AutoSize = True
        lblMqttUsername.Dock = DockStyle.Fill
        lblMqttUsername.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblMqttUsername.Location = New Point(3, 75)
        lblMqttUsername.Name = "lblMqttUsername"
        lblMqttUsername.Size = New Size(244, 25)
        lblMqttUsername.TabIndex = 14
        lblMqttUsername.Text = "mqtt username"
        lblMqttUsername.TextAlign = ContentAlignment.MiddleRight
        lblMqTTSubject.AutoSize = True
        lblMqTTSubject.Dock = DockStyle.Fill
        lblMqTTSubject.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblMqTTSubject.Location = New Point(3, 50)
        lblMqTTSubject.Name = "lblMqTTSubject"
        lblMqTTSubject.Size = New Size(244, 25)
        lblMqTTSubject.TabIndex = 13
        lblMqTTSubject.Text = "mqtt subject"
        lblMqTTSubject.TextAlign = ContentAlignment.MiddleRight
        lblMqttPassword.AutoSize = True
        lblMqttPassword.Dock = DockStyle.Fill
        lblMqttPassword.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblMqttPassword.Location = New Point(3, 100)
        lblMqttPassword.Name = "lblMqttPassword"
        lblMqttPassword.Size = New Size(244, 25)
        lblMqttPassword.TabIndex = 12
        lblMqttPassword.Text = "mqtt password"
        lblMqttPassword.TextAlign = ContentAlignment.MiddleRight
        lblMqttRegex.AutoSize = True
        lblMqttRegex.Dock = DockStyle.Fill
        lblMqttRegex.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblMqttRegex.Location = New Point(3, 125)
        lblMqttRegex.Name = "lblMqttRegex"
        lblMqttRegex.Size = New Size(244, 25)
        lblMqttRegex.TabIndex = 11
        lblMqttRegex.Text = "mqtt regex"
        lblMqttRegex.TextAlign = ContentAlignment.MiddleRight
        lblMqTTAddress.AutoSize = True
        lblMqTTAddress.Dock = DockStyle.Fill
        lblMqTTAddress.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblMqTTAddress.Location = New Point(3, 0)
        lblMqTTAddress.Name = "lblMqTTAddress"
        lblMqTTAddress.Size = New Size(244, 25)
        lblMqTTAddress.TabIndex = 10
        lblMqTTAddress.Text = "mqtt address"
        lblMqTTAddress.TextAlign = ContentAlignment.MiddleRight
        tbpLogging.Controls.Add(tcProcess_value_logging)
        tbpLogging.Location = New Point(4, 22)
        tbpLogging.Name = "tbpLogging"
        tbpLogging.Padding = New Padding(3)
        tbpLogging.Size = New Size(977, 188)
        tbpLogging.TabIndex = 2
        tbpLogging.Text = "Logging"
        tbpLogging.UseVisualStyleBackColor = True
        tcProcess_value_logging.Controls.Add(tbpProcess_value_logging_conditions)
        tcProcess_value_logging.Controls.Add(tbpProcess_value_logging_destination)
        tcProcess_value_logging.Dock = DockStyle.Fill
        tcProcess_value_logging.Location = New Point(3, 3)
        tcProcess_value_logging.Name = "tcProcess_value_logging"
        tcProcess_value_logging.SelectedIndex = 0
        tcProcess_value_logging.Size = New Size(971, 182)
        tcProcess_value_logging.TabIndex = 0
        tbpProcess_value_logging_conditions.Controls.Add(TableLayoutPanel13)
        tbpProcess_value_logging_conditions.Location = New Point(4, 22)
        tbpProcess_value_logging_conditions.Name = "tbpProcess_value_logging_conditions"
        tbpProcess_value_logging_conditions.Padding = New Padding(3)
        tbpProcess_value_logging_conditions.Size = New Size(963, 156)
        tbpProcess_value_logging_conditions.TabIndex = 0
        tbpProcess_value_logging_conditions.Text = "Condition"
        tbpProcess_value_logging_conditions.UseVisualStyleBackColor = True
        TableLayoutPanel13.ColumnCount = 6
        TableLayoutPanel13.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 18.05986!))
        TableLayoutPanel13.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 14.44788!))
        TableLayoutPanel13.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 23.52941!))
        TableLayoutPanel13.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 14.03509!))
        TableLayoutPanel13.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 18.47265!))
        TableLayoutPanel13.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 11.8679!))
        TableLayoutPanel13.Controls.Add(lblEnable_narrow_logging, 0, 0)
        TableLayoutPanel13.Controls.Add(cbxEnable_narrow_logging, 1, 0)
        TableLayoutPanel13.Controls.Add(lblProcess_values_logging_method, 0, 1)
        TableLayoutPanel13.Controls.Add(cbxProcess_values_logging_method, 1, 1)
        TableLayoutPanel13.Controls.Add(lblNarrow_logging_interval_seconds, 0, 2)
        TableLayoutPanel13.Controls.Add(cbxNarrow_logging_intervall_seconds, 1, 2)
        TableLayoutPanel13.Controls.Add(cbxLog_on_change, 3, 0)
        TableLayoutPanel13.Controls.Add(lblLog_on_change, 2, 0)
        TableLayoutPanel13.Controls.Add(lblOpc_item_log_trigger, 0, 3)
        TableLayoutPanel13.Controls.Add(cbxOpc_item_log_trigger, 1, 3)
        TableLayoutPanel13.Controls.Add(tbxOpc_item_log_trigger_lower, 1, 5)
        TableLayoutPanel13.Controls.Add(lblOpc_item_log_trigger_lower, 0, 5)
        TableLayoutPanel13.Controls.Add(tbxOpc_item_log_trigger_upper, 1, 4)
        TableLayoutPanel13.Controls.Add(lblOpc_item_log_trigger_upper, 0, 4)
        TableLayoutPanel13.Controls.Add(lblMachine_log_trigger, 4, 0)
        TableLayoutPanel13.Controls.Add(cbxMachine_log_trigger, 5, 0)
        TableLayoutPanel13.Controls.Add(lblMachine_log_trigger_upper, 4, 1)
        TableLayoutPanel13.Controls.Add(tbxMachine_log_trigger_upper, 5, 1)
        TableLayoutPanel13.Controls.Add(lblMachine_log_trigger_lower, 4, 2)
        TableLayoutPanel13.Controls.Add(tbxMachine_log_trigger_lower, 5, 2)
        TableLayoutPanel13.Controls.Add(lblProcess_value_logg_on_other_value_change, 2, 1)
        TableLayoutPanel13.Controls.Add(lblProcess_value_logg_on_other_process_value, 2, 2)
        TableLayoutPanel13.Controls.Add(lblProcess_value_log_on_other_value_change_value, 2, 3)
        TableLayoutPanel13.Controls.Add(cbxProcess_value_log_on_other_value_change, 3, 1)
        TableLayoutPanel13.Controls.Add(tbxProcess_value_log_on_other_value_change_value, 3, 3)
        TableLayoutPanel13.Controls.Add(sluProcess_value_other_change_value, 3, 2)
        TableLayoutPanel13.Dock = DockStyle.Fill
        TableLayoutPanel13.Location = New Point(3, 3)
        TableLayoutPanel13.Name = "TableLayoutPanel13"
        TableLayoutPanel13.RowCount = 7
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0!))
        TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel13.Size = New Size(957, 150)
        TableLayoutPanel13.TabIndex = 0
        lblEnable_narrow_logging.Dock = DockStyle.Fill
        lblEnable_narrow_logging.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblEnable_narrow_logging.Location = New Point(3, 0)
        lblEnable_narrow_logging.Name = "lblEnable_narrow_logging"
        lblEnable_narrow_logging.Size = New Size(166, 25)
        lblEnable_narrow_logging.TabIndex = 166
        lblEnable_narrow_logging.Text = "Enable logging"
        cbxEnable_narrow_logging.AutoSize = True
        cbxEnable_narrow_logging.Dock = DockStyle.Fill
        cbxEnable_narrow_logging.Location = New Point(175, 3)
        cbxEnable_narrow_logging.Name = "cbxEnable_narrow_logging"
        cbxEnable_narrow_logging.Size = New Size(131, 19)
        cbxEnable_narrow_logging.TabIndex = 18
        cbxEnable_narrow_logging.UseVisualStyleBackColor = True
        lblProcess_values_logging_method.Dock = DockStyle.Fill
        lblProcess_values_logging_method.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblProcess_values_logging_method.Location = New Point(3, 25)
        lblProcess_values_logging_method.Name = "lblProcess_values_logging_method"
        lblProcess_values_logging_method.Size = New Size(166, 25)
        lblProcess_values_logging_method.TabIndex = 156
        lblProcess_values_logging_method.Text = "Loggingmethod"
        cbxProcess_values_logging_method.Dock = DockStyle.Fill
        cbxProcess_values_logging_method.DropDownStyle = ComboBoxStyle.DropDownList
        cbxProcess_values_logging_method.FormattingEnabled = True
        cbxProcess_values_logging_method.Location = New Point(175, 28)
        cbxProcess_values_logging_method.Name = "cbxProcess_values_logging_method"
        cbxProcess_values_logging_method.Size = New Size(131, 21)
        cbxProcess_values_logging_method.TabIndex = 24
        lblNarrow_logging_interval_seconds.Dock = DockStyle.Fill
        lblNarrow_logging_interval_seconds.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblNarrow_logging_interval_seconds.Location = New Point(3, 50)
        lblNarrow_logging_interval_seconds.Name = "lblNarrow_logging_interval_seconds"
        lblNarrow_logging_interval_seconds.Size = New Size(166, 25)
        lblNarrow_logging_interval_seconds.TabIndex = 167
        lblNarrow_logging_interval_seconds.Text = "Logging interval"
        cbxNarrow_logging_intervall_seconds.Dock = DockStyle.Fill
        cbxNarrow_logging_intervall_seconds.DropDownStyle = ComboBoxStyle.DropDownList
        cbxNarrow_logging_intervall_seconds.FormattingEnabled = True
        cbxNarrow_logging_intervall_seconds.Location = New Point(175, 53)
        cbxNarrow_logging_intervall_seconds.Name = "cbxNarrow_logging_intervall_seconds"
        cbxNarrow_logging_intervall_seconds.Size = New Size(131, 21)
        cbxNarrow_logging_intervall_seconds.TabIndex = 19
        cbxLog_on_change.AutoSize = True
        cbxLog_on_change.Dock = DockStyle.Fill
        cbxLog_on_change.Location = New Point(536, 3)
        cbxLog_on_change.Name = "cbxLog_on_change"
        cbxLog_on_change.Size = New Size(127, 19)
        cbxLog_on_change.TabIndex = 35
        cbxLog_on_change.UseVisualStyleBackColor = True
        lblLog_on_change.Dock = DockStyle.Fill
        lblLog_on_change.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblLog_on_change.Location = New Point(312, 0)
        lblLog_on_change.Name = "lblLog_on_change"
        lblLog_on_change.Size = New Size(218, 25)
        lblLog_on_change.TabIndex = 202
        lblLog_on_change.Text = "Log value on change"
        lblOpc_item_log_trigger.Dock = DockStyle.Fill
        lblOpc_item_log_trigger.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblOpc_item_log_trigger.Location = New Point(3, 75)
        lblOpc_item_log_trigger.Name = "lblOpc_item_log_trigger"
        lblOpc_item_log_trigger.Size = New Size(166, 25)
        lblOpc_item_log_trigger.TabIndex = 173
        lblOpc_item_log_trigger.Text = "Enable log trigger"
        cbxOpc_item_log_trigger.AutoSize = True
        cbxOpc_item_log_trigger.Dock = DockStyle.Fill
        cbxOpc_item_log_trigger.Location = New Point(175, 78)
        cbxOpc_item_log_trigger.Name = "cbxOpc_item_log_trigger"
        cbxOpc_item_log_trigger.Size = New Size(131, 19)
        cbxOpc_item_log_trigger.TabIndex = 25
        cbxOpc_item_log_trigger.UseVisualStyleBackColor = True
        tbxOpc_item_log_trigger_lower.Dock = DockStyle.Fill
        tbxOpc_item_log_trigger_lower.Location = New Point(175, 128)
        tbxOpc_item_log_trigger_lower.Name = "tbxOpc_item_log_trigger_lower"
        tbxOpc_item_log_trigger_lower.Size = New Size(131, 21)
        tbxOpc_item_log_trigger_lower.TabIndex = 27
        lblOpc_item_log_trigger_lower.Dock = DockStyle.Fill
        lblOpc_item_log_trigger_lower.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblOpc_item_log_trigger_lower.Location = New Point(3, 125)
        lblOpc_item_log_trigger_lower.Name = "lblOpc_item_log_trigger_lower"
        lblOpc_item_log_trigger_lower.Size = New Size(166, 25)
        lblOpc_item_log_trigger_lower.TabIndex = 175
        lblOpc_item_log_trigger_lower.Text = "Log trigger lower"
        tbxOpc_item_log_trigger_upper.Dock = DockStyle.Fill
        tbxOpc_item_log_trigger_upper.Location = New Point(175, 103)
        tbxOpc_item_log_trigger_upper.Name = "tbxOpc_item_log_trigger_upper"
        tbxOpc_item_log_trigger_upper.Size = New Size(131, 21)
        tbxOpc_item_log_trigger_upper.TabIndex = 26
        lblOpc_item_log_trigger_upper.Dock = DockStyle.Fill
        lblOpc_item_log_trigger_upper.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblOpc_item_log_trigger_upper.Location = New Point(3, 100)
        lblOpc_item_log_trigger_upper.Name = "lblOpc_item_log_trigger_upper"
        lblOpc_item_log_trigger_upper.Size = New Size(166, 25)
        lblOpc_item_log_trigger_upper.TabIndex = 177
        lblOpc_item_log_trigger_upper.Text = "Log trigger upper"
        lblMachine_log_trigger.Dock = DockStyle.Fill
        lblMachine_log_trigger.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblMachine_log_trigger.Location = New Point(669, 0)
        lblMachine_log_trigger.Name = "lblMachine_log_trigger"
        lblMachine_log_trigger.Size = New Size(170, 25)
        lblMachine_log_trigger.TabIndex = 183
        lblMachine_log_trigger.Text = "Enable machine log"
        cbxMachine_log_trigger.AutoSize = True
        cbxMachine_log_trigger.Dock = DockStyle.Fill
        cbxMachine_log_trigger.Location = New Point(845, 3)
        cbxMachine_log_trigger.Name = "cbxMachine_log_trigger"
        cbxMachine_log_trigger.Size = New Size(109, 19)
        cbxMachine_log_trigger.TabIndex = 28
        cbxMachine_log_trigger.UseVisualStyleBackColor = True
        lblMachine_log_trigger_upper.Dock = DockStyle.Fill
        lblMachine_log_trigger_upper.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblMachine_log_trigger_upper.Location = New Point(669, 25)
        lblMachine_log_trigger_upper.Name = "lblMachine_log_trigger_upper"
        lblMachine_log_trigger_upper.Size = New Size(170, 25)
        lblMachine_log_trigger_upper.TabIndex = 184
        lblMachine_log_trigger_upper.Text = "Machine log upper"
        tbxMachine_log_trigger_upper.Dock = DockStyle.Fill
        tbxMachine_log_trigger_upper.Location = New Point(845, 28)
        tbxMachine_log_trigger_upper.Name = "tbxMachine_log_trigger_upper"
        tbxMachine_log_trigger_upper.Size = New Size(109, 21)
        tbxMachine_log_trigger_upper.TabIndex = 29
        lblMachine_log_trigger_lower.Dock = DockStyle.Fill
        lblMachine_log_trigger_lower.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblMachine_log_trigger_lower.Location = New Point(669, 50)
        lblMachine_log_trigger_lower.Name = "lblMachine_log_trigger_lower"
        lblMachine_log_trigger_lower.Size = New Size(170, 25)
        lblMachine_log_trigger_lower.TabIndex = 185
        lblMachine_log_trigger_lower.Text = "Machine log lower"
        tbxMachine_log_trigger_lower.Dock = DockStyle.Fill
        tbxMachine_log_trigger_lower.Location = New Point(845, 53)
        tbxMachine_log_trigger_lower.Name = "tbxMachine_log_trigger_lower"
        tbxMachine_log_trigger_lower.Size = New Size(109, 21)
        tbxMachine_log_trigger_lower.TabIndex = 30
        lblProcess_value_logg_on_other_value_change.AutoSize = True
        lblProcess_value_logg_on_other_value_change.Dock = DockStyle.Fill
        lblProcess_value_logg_on_other_value_change.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblProcess_value_logg_on_other_value_change.Location = New Point(312, 25)
        lblProcess_value_logg_on_other_value_change.Name = "lblProcess_value_logg_on_other_value_change"
        lblProcess_value_logg_on_other_value_change.Size = New Size(218, 25)
        lblProcess_value_logg_on_other_value_change.TabIndex = 203
        lblProcess_value_logg_on_other_value_change.Text = "Log on other value change"
        lblProcess_value_logg_on_other_process_value.AutoSize = True
        lblProcess_value_logg_on_other_process_value.Dock = DockStyle.Fill
        lblProcess_value_logg_on_other_process_value.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblProcess_value_logg_on_other_process_value.Location = New Point(312, 50)
        lblProcess_value_logg_on_other_process_value.Name = "lblProcess_value_logg_on_other_process_value"
        lblProcess_value_logg_on_other_process_value.Size = New Size(218, 25)
        lblProcess_value_logg_on_other_process_value.TabIndex = 204
        lblProcess_value_logg_on_other_process_value.Text = "Log on change parameter"
        lblProcess_value_log_on_other_value_change_value.AutoSize = True
        lblProcess_value_log_on_other_value_change_value.Dock = DockStyle.Fill
        lblProcess_value_log_on_other_value_change_value.Font = New Font("Microsoft Sans Serif", 10.0!)
        lblProcess_value_log_on_other_value_change_value.Location = New Point(312, 75)
        lblProcess_value_log_on_other_value_change_value.Name = "lblProcess_value_log_on_other_value_change_value"
        lblProcess_value_log_on_other_value_change_value.Size = New Size(218, 25)
        lblProcess_value_log_on_other_value_change_value.TabIndex = 205
        lblProcess_value_log_on_other_value_change_value.Text = "Log on change value"
        cbxProcess_value_log_on_other_value_change.AutoSize = True
        cbxProcess_value_log_on_other_value_change.Dock = DockStyle.Fill
        cbxProcess_value_log_on_other_value_change.Location = New Point(536, 28)
        cbxProcess_value_log_on_other_value_change.Name = "cbxProcess_value_log_on_other_value_change"
        cbxProcess_value_log_on_other_value_change.Size = New Size(127, 19)
        cbxProcess_value_log_on_other_value_change.TabIndex = 206
        cbxProcess_value_log_on_other_value_change.UseVisualStyleBackColor = True
        tbxProcess_value_log_on_other_value_change_value.Dock = DockStyle.Fill
        tbxProcess_value_log_on_other_value_change_value.Enabled = False
        tbxProcess_value_log_on_other_value_change_value.Location = New Point(536, 78)
        tbxProcess_value_log_on_other_value_change_value.Name = "tbxProcess_value_log_on_other_value_change_value"
        tbxProcess_value_log_on_other_value_change_value.Size = New Size(127, 21)
        tbxProcess_value_log_on_other_value_change_value.TabIndex = 208
        sluProcess_value_other_change_value.Dock = DockStyle.Fill
        sluProcess_value_other_change_value.Location = New Point(536, 53)
        sluProcess_value_other_change_value.Name = "sluProcess_value_other_change_value"
        sluProcess_value_other_change_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        sluProcess_value_other_change_value.Properties.PopupView = GridView4
        sluProcess_value_other_change_value.Size = New Size(127, 20)
        sluProcess_value_other_change_value.TabIndex = 209
        GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridView4.Name = "GridView4"
        GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView4.OptionsView.ShowGroupPanel = False
        tbpProcess_value_logging_destination.Controls.Add(tlpProcess_value_logging_destination)
        tbpProcess_value_logging_destination.Location = New Point(4, 22)
        tbpProcess_value_logging_destination.Name = "tbpProcess_value_logging_destination"
        tbpProcess_value_logging_destination.Padding = New Padding(3)
        tbpProcess_value_logging_destination.Size = New Size(963, 156)
        tbpProcess_value_logging_destination.TabIndex = 1
        tbpProcess_value_logging_destination.Text = "Destination"
        tbpProcess_value_logging_destination.UseVisualStyleBackColor = True
        tlpProcess_value_logging_destination.ColumnCount = 6

    End Sub

End Class
