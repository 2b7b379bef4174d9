<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOpc_connector_machine_analyzer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbxMachine_info = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.lblErp_connected = New System.Windows.Forms.Label()
        Me.lblLogging_enabled = New System.Windows.Forms.Label()
        Me.lblInitialized = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblOpc_trigger_item = New System.Windows.Forms.Label()
        Me.lblOpc_trigger_item_value = New System.Windows.Forms.Label()
        Me.lblOpc_trigger_item_quality = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblGood_signal_quality = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblCheck_good_quality = New System.Windows.Forms.Label()
        Me.gbxCounter_value = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCounter_0 = New System.Windows.Forms.Label()
        Me.lblCounter_1 = New System.Windows.Forms.Label()
        Me.lblCounter_2 = New System.Windows.Forms.Label()
        Me.lblCounter_3 = New System.Windows.Forms.Label()
        Me.lblCounter_4 = New System.Windows.Forms.Label()
        Me.lblCounter_5 = New System.Windows.Forms.Label()
        Me.lblCounter_6 = New System.Windows.Forms.Label()
        Me.lblCounter_7 = New System.Windows.Forms.Label()
        Me.gbxIOValues = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblIO_0 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblIO_1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblIO_2 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblIO_3 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblIO_4 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblIO_5 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblIO_6 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblIO_7 = New System.Windows.Forms.Label()
        Me.tmrRefresh_machine = New System.Windows.Forms.Timer(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblTimeBeforeWrite = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblLastTransactionTimestamp = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxMachine_info.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.gbxCounter_value.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gbxIOValues.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxMachine_info
        '
        Me.gbxMachine_info.Controls.Add(Me.TableLayoutPanel3)
        Me.gbxMachine_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxMachine_info.Location = New System.Drawing.Point(3, 3)
        Me.gbxMachine_info.Name = "gbxMachine_info"
        Me.gbxMachine_info.Size = New System.Drawing.Size(648, 172)
        Me.gbxMachine_info.TabIndex = 0
        Me.gbxMachine_info.TabStop = False
        Me.gbxMachine_info.Text = "Machine Info"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblMachine_id, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblErp_connected, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLogging_enabled, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblInitialized, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOpc_trigger_item, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOpc_trigger_item_value, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblOpc_trigger_item_quality, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblGood_signal_quality, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCheck_good_quality, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblTimeBeforeWrite, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLastTransactionTimestamp, 5, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(642, 153)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 38)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Machine ID:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(3, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 38)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "ERP Connected:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(3, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 38)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Logging Enabled:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(3, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 39)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Initialized:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(105, 0)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(51, 38)
        Me.lblMachine_id.TabIndex = 4
        Me.lblMachine_id.Text = "-"
        Me.lblMachine_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblErp_connected
        '
        Me.lblErp_connected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblErp_connected.Location = New System.Drawing.Point(105, 38)
        Me.lblErp_connected.Name = "lblErp_connected"
        Me.lblErp_connected.Size = New System.Drawing.Size(51, 38)
        Me.lblErp_connected.TabIndex = 5
        Me.lblErp_connected.Text = "-"
        Me.lblErp_connected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLogging_enabled
        '
        Me.lblLogging_enabled.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLogging_enabled.Location = New System.Drawing.Point(105, 76)
        Me.lblLogging_enabled.Name = "lblLogging_enabled"
        Me.lblLogging_enabled.Size = New System.Drawing.Size(51, 38)
        Me.lblLogging_enabled.TabIndex = 6
        Me.lblLogging_enabled.Text = "-"
        Me.lblLogging_enabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInitialized
        '
        Me.lblInitialized.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInitialized.Location = New System.Drawing.Point(105, 114)
        Me.lblInitialized.Name = "lblInitialized"
        Me.lblInitialized.Size = New System.Drawing.Size(51, 39)
        Me.lblInitialized.TabIndex = 7
        Me.lblInitialized.Text = "-"
        Me.lblInitialized.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(162, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(127, 38)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "OPC Trigger Item:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(162, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(127, 38)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Opc Trigger Item Value:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(162, 76)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(127, 38)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "OPC Trigger Item Quality:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpc_trigger_item
        '
        Me.lblOpc_trigger_item.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOpc_trigger_item.Location = New System.Drawing.Point(295, 0)
        Me.lblOpc_trigger_item.Name = "lblOpc_trigger_item"
        Me.lblOpc_trigger_item.Size = New System.Drawing.Size(70, 38)
        Me.lblOpc_trigger_item.TabIndex = 11
        Me.lblOpc_trigger_item.Text = "-"
        Me.lblOpc_trigger_item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOpc_trigger_item_value
        '
        Me.lblOpc_trigger_item_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOpc_trigger_item_value.Location = New System.Drawing.Point(295, 38)
        Me.lblOpc_trigger_item_value.Name = "lblOpc_trigger_item_value"
        Me.lblOpc_trigger_item_value.Size = New System.Drawing.Size(70, 38)
        Me.lblOpc_trigger_item_value.TabIndex = 12
        Me.lblOpc_trigger_item_value.Text = "-"
        Me.lblOpc_trigger_item_value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOpc_trigger_item_quality
        '
        Me.lblOpc_trigger_item_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOpc_trigger_item_quality.Location = New System.Drawing.Point(295, 76)
        Me.lblOpc_trigger_item_quality.Name = "lblOpc_trigger_item_quality"
        Me.lblOpc_trigger_item_quality.Size = New System.Drawing.Size(70, 38)
        Me.lblOpc_trigger_item_quality.TabIndex = 13
        Me.lblOpc_trigger_item_quality.Text = "-"
        Me.lblOpc_trigger_item_quality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(162, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(127, 39)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Good signal quality:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGood_signal_quality
        '
        Me.lblGood_signal_quality.AutoSize = True
        Me.lblGood_signal_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGood_signal_quality.Location = New System.Drawing.Point(295, 114)
        Me.lblGood_signal_quality.Name = "lblGood_signal_quality"
        Me.lblGood_signal_quality.Size = New System.Drawing.Size(70, 39)
        Me.lblGood_signal_quality.TabIndex = 15
        Me.lblGood_signal_quality.Text = "-"
        Me.lblGood_signal_quality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(371, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(111, 38)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Check good quality:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCheck_good_quality
        '
        Me.lblCheck_good_quality.AutoSize = True
        Me.lblCheck_good_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCheck_good_quality.Location = New System.Drawing.Point(488, 0)
        Me.lblCheck_good_quality.Name = "lblCheck_good_quality"
        Me.lblCheck_good_quality.Size = New System.Drawing.Size(151, 38)
        Me.lblCheck_good_quality.TabIndex = 17
        Me.lblCheck_good_quality.Text = "-"
        Me.lblCheck_good_quality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbxCounter_value
        '
        Me.gbxCounter_value.Controls.Add(Me.TableLayoutPanel2)
        Me.gbxCounter_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxCounter_value.Location = New System.Drawing.Point(3, 181)
        Me.gbxCounter_value.Name = "gbxCounter_value"
        Me.gbxCounter_value.Size = New System.Drawing.Size(648, 69)
        Me.gbxCounter_value.TabIndex = 1
        Me.gbxCounter_value.TabStop = False
        Me.gbxCounter_value.Text = "Counter value"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_0, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_1, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_2, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_3, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_4, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_5, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_6, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCounter_7, 7, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(642, 50)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(83, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(163, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(243, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(323, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "4"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(403, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 25)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(483, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 25)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(563, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 25)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "7"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblCounter_0
        '
        Me.lblCounter_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_0.Location = New System.Drawing.Point(3, 25)
        Me.lblCounter_0.Name = "lblCounter_0"
        Me.lblCounter_0.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_0.TabIndex = 8
        Me.lblCounter_0.Text = "-"
        Me.lblCounter_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_1
        '
        Me.lblCounter_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_1.Location = New System.Drawing.Point(83, 25)
        Me.lblCounter_1.Name = "lblCounter_1"
        Me.lblCounter_1.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_1.TabIndex = 9
        Me.lblCounter_1.Text = "-"
        Me.lblCounter_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_2
        '
        Me.lblCounter_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_2.Location = New System.Drawing.Point(163, 25)
        Me.lblCounter_2.Name = "lblCounter_2"
        Me.lblCounter_2.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_2.TabIndex = 10
        Me.lblCounter_2.Text = "-"
        Me.lblCounter_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_3
        '
        Me.lblCounter_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_3.Location = New System.Drawing.Point(243, 25)
        Me.lblCounter_3.Name = "lblCounter_3"
        Me.lblCounter_3.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_3.TabIndex = 11
        Me.lblCounter_3.Text = "-"
        Me.lblCounter_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_4
        '
        Me.lblCounter_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_4.Location = New System.Drawing.Point(323, 25)
        Me.lblCounter_4.Name = "lblCounter_4"
        Me.lblCounter_4.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_4.TabIndex = 12
        Me.lblCounter_4.Text = "-"
        Me.lblCounter_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_5
        '
        Me.lblCounter_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_5.Location = New System.Drawing.Point(403, 25)
        Me.lblCounter_5.Name = "lblCounter_5"
        Me.lblCounter_5.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_5.TabIndex = 13
        Me.lblCounter_5.Text = "-"
        Me.lblCounter_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_6
        '
        Me.lblCounter_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_6.Location = New System.Drawing.Point(483, 25)
        Me.lblCounter_6.Name = "lblCounter_6"
        Me.lblCounter_6.Size = New System.Drawing.Size(74, 25)
        Me.lblCounter_6.TabIndex = 14
        Me.lblCounter_6.Text = "-"
        Me.lblCounter_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCounter_7
        '
        Me.lblCounter_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter_7.Location = New System.Drawing.Point(563, 25)
        Me.lblCounter_7.Name = "lblCounter_7"
        Me.lblCounter_7.Size = New System.Drawing.Size(76, 25)
        Me.lblCounter_7.TabIndex = 15
        Me.lblCounter_7.Text = "-"
        Me.lblCounter_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxIOValues
        '
        Me.gbxIOValues.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxIOValues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxIOValues.Location = New System.Drawing.Point(3, 256)
        Me.gbxIOValues.Name = "gbxIOValues"
        Me.gbxIOValues.Size = New System.Drawing.Size(648, 69)
        Me.gbxIOValues.TabIndex = 2
        Me.gbxIOValues.TabStop = False
        Me.gbxIOValues.Text = "Initialized/Quality"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_0, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_6, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIO_7, 7, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(642, 50)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 25)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_0
        '
        Me.lblIO_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_0.Location = New System.Drawing.Point(3, 25)
        Me.lblIO_0.Name = "lblIO_0"
        Me.lblIO_0.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_0.TabIndex = 1
        Me.lblIO_0.Text = "-"
        Me.lblIO_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(83, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 25)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "1"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_1
        '
        Me.lblIO_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_1.Location = New System.Drawing.Point(83, 25)
        Me.lblIO_1.Name = "lblIO_1"
        Me.lblIO_1.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_1.TabIndex = 3
        Me.lblIO_1.Text = "-"
        Me.lblIO_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(163, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 25)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_2
        '
        Me.lblIO_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_2.Location = New System.Drawing.Point(163, 25)
        Me.lblIO_2.Name = "lblIO_2"
        Me.lblIO_2.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_2.TabIndex = 5
        Me.lblIO_2.Text = "-"
        Me.lblIO_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(243, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 25)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_3
        '
        Me.lblIO_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_3.Location = New System.Drawing.Point(243, 25)
        Me.lblIO_3.Name = "lblIO_3"
        Me.lblIO_3.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_3.TabIndex = 7
        Me.lblIO_3.Text = "-"
        Me.lblIO_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(323, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 25)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_4
        '
        Me.lblIO_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_4.Location = New System.Drawing.Point(323, 25)
        Me.lblIO_4.Name = "lblIO_4"
        Me.lblIO_4.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_4.TabIndex = 9
        Me.lblIO_4.Text = "-"
        Me.lblIO_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(403, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 25)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "5"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_5
        '
        Me.lblIO_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_5.Location = New System.Drawing.Point(403, 25)
        Me.lblIO_5.Name = "lblIO_5"
        Me.lblIO_5.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_5.TabIndex = 11
        Me.lblIO_5.Text = "-"
        Me.lblIO_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(483, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 25)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "6"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_6
        '
        Me.lblIO_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_6.Location = New System.Drawing.Point(483, 25)
        Me.lblIO_6.Name = "lblIO_6"
        Me.lblIO_6.Size = New System.Drawing.Size(74, 25)
        Me.lblIO_6.TabIndex = 13
        Me.lblIO_6.Text = "-"
        Me.lblIO_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(563, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 25)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "7"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblIO_7
        '
        Me.lblIO_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIO_7.Location = New System.Drawing.Point(563, 25)
        Me.lblIO_7.Name = "lblIO_7"
        Me.lblIO_7.Size = New System.Drawing.Size(76, 25)
        Me.lblIO_7.TabIndex = 15
        Me.lblIO_7.Text = "-"
        Me.lblIO_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrRefresh_machine
        '
        Me.tmrRefresh_machine.Interval = 500
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(371, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 38)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Time before write:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTimeBeforeWrite
        '
        Me.lblTimeBeforeWrite.AutoSize = True
        Me.lblTimeBeforeWrite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTimeBeforeWrite.Location = New System.Drawing.Point(488, 38)
        Me.lblTimeBeforeWrite.Name = "lblTimeBeforeWrite"
        Me.lblTimeBeforeWrite.Size = New System.Drawing.Size(151, 38)
        Me.lblTimeBeforeWrite.TabIndex = 19
        Me.lblTimeBeforeWrite.Text = "-"
        Me.lblTimeBeforeWrite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(371, 76)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 38)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Last transaction:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLastTransactionTimestamp
        '
        Me.lblLastTransactionTimestamp.AutoSize = True
        Me.lblLastTransactionTimestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLastTransactionTimestamp.Location = New System.Drawing.Point(488, 76)
        Me.lblLastTransactionTimestamp.Name = "lblLastTransactionTimestamp"
        Me.lblLastTransactionTimestamp.Size = New System.Drawing.Size(151, 38)
        Me.lblLastTransactionTimestamp.TabIndex = 21
        Me.lblLastTransactionTimestamp.Text = "-"
        Me.lblLastTransactionTimestamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.gbxMachine_info, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxIOValues, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.gbxCounter_value, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 178.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(654, 321)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'frmOpc_connector_machine_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 321)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.MinimumSize = New System.Drawing.Size(595, 360)
        Me.Name = "frmOpc_connector_machine_analyzer"
        Me.Text = "Machine Analyzer"
        Me.gbxMachine_info.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.gbxCounter_value.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.gbxIOValues.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbxMachine_info As Windows.Forms.GroupBox
    Friend WithEvents gbxCounter_value As Windows.Forms.GroupBox
    Friend WithEvents gbxIOValues As Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents lblCounter_0 As Windows.Forms.Label
    Friend WithEvents lblCounter_1 As Windows.Forms.Label
    Friend WithEvents lblCounter_2 As Windows.Forms.Label
    Friend WithEvents lblCounter_3 As Windows.Forms.Label
    Friend WithEvents lblCounter_4 As Windows.Forms.Label
    Friend WithEvents lblCounter_5 As Windows.Forms.Label
    Friend WithEvents lblCounter_6 As Windows.Forms.Label
    Friend WithEvents lblCounter_7 As Windows.Forms.Label
    Friend WithEvents Label17 As Windows.Forms.Label
    Friend WithEvents lblIO_0 As Windows.Forms.Label
    Friend WithEvents Label19 As Windows.Forms.Label
    Friend WithEvents lblIO_1 As Windows.Forms.Label
    Friend WithEvents Label21 As Windows.Forms.Label
    Friend WithEvents lblIO_2 As Windows.Forms.Label
    Friend WithEvents Label23 As Windows.Forms.Label
    Friend WithEvents lblIO_3 As Windows.Forms.Label
    Friend WithEvents Label25 As Windows.Forms.Label
    Friend WithEvents lblIO_4 As Windows.Forms.Label
    Friend WithEvents Label27 As Windows.Forms.Label
    Friend WithEvents lblIO_5 As Windows.Forms.Label
    Friend WithEvents Label29 As Windows.Forms.Label
    Friend WithEvents lblIO_6 As Windows.Forms.Label
    Friend WithEvents Label31 As Windows.Forms.Label
    Friend WithEvents lblIO_7 As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents Label12 As Windows.Forms.Label
    Friend WithEvents lblMachine_id As Windows.Forms.Label
    Friend WithEvents lblErp_connected As Windows.Forms.Label
    Friend WithEvents lblLogging_enabled As Windows.Forms.Label
    Friend WithEvents lblInitialized As Windows.Forms.Label
    Friend WithEvents Label18 As Windows.Forms.Label
    Friend WithEvents Label20 As Windows.Forms.Label
    Friend WithEvents Label22 As Windows.Forms.Label
    Friend WithEvents lblOpc_trigger_item As Windows.Forms.Label
    Friend WithEvents lblOpc_trigger_item_value As Windows.Forms.Label
    Friend WithEvents lblOpc_trigger_item_quality As Windows.Forms.Label
    Friend WithEvents tmrRefresh_machine As Windows.Forms.Timer
    Friend WithEvents Label13 As Windows.Forms.Label
    Friend WithEvents lblGood_signal_quality As Windows.Forms.Label
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents lblCheck_good_quality As Windows.Forms.Label
    Friend WithEvents Label15 As Windows.Forms.Label
    Friend WithEvents lblTimeBeforeWrite As Windows.Forms.Label
    Friend WithEvents Label24 As Windows.Forms.Label
    Friend WithEvents lblLastTransactionTimestamp As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As Windows.Forms.TableLayoutPanel
End Class
