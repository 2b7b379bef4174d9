Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activity_events_admin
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
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gbxInternal_activity_list = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.btnFilter = New System.Windows.Forms.Button()
        Me.tbxFilter_tool_id = New System.Windows.Forms.TextBox()
        Me.tbxFilter_part_no = New System.Windows.Forms.TextBox()
        Me.lblPart_number_filter = New System.Windows.Forms.Label()
        Me.lblTool_id_filter = New System.Windows.Forms.Label()
        Me.tblpInternal_activty_event = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPart_no = New System.Windows.Forms.Label()
        Me.lblTool_id = New System.Windows.Forms.Label()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.lblInternal_activity = New System.Windows.Forms.Label()
        Me.lblEvent = New System.Windows.Forms.Label()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.cbxPart_no = New System.Windows.Forms.ComboBox()
        Me.cbxTool_id = New System.Windows.Forms.ComboBox()
        Me.cbxMachine = New System.Windows.Forms.ComboBox()
        Me.cbxInternal_activity = New System.Windows.Forms.ComboBox()
        Me.cbxEvents = New System.Windows.Forms.ComboBox()
        Me.cbxActive = New System.Windows.Forms.CheckBox()
        Me.lblEvent_internal_activity = New System.Windows.Forms.Label()
        Me.cbxEvent_internal_activity = New System.Windows.Forms.ComboBox()
        Me.lblPart_type = New System.Windows.Forms.Label()
        Me.cbxPart_type = New System.Windows.Forms.ComboBox()
        Me.lblInherit_timestamp = New System.Windows.Forms.Label()
        Me.cbxInherit_timestamp = New System.Windows.Forms.CheckBox()
        Me.lblMin_time_between_creation = New System.Windows.Forms.Label()
        Me.nudMin_time_between_creation = New System.Windows.Forms.NumericUpDown()
        Me.cbxTool_status = New System.Windows.Forms.ComboBox()
        Me.lblTool_status = New System.Windows.Forms.Label()
        Me.lblTo_machine = New System.Windows.Forms.Label()
        Me.cbxTo_machine = New System.Windows.Forms.ComboBox()
        Me.gbxInternal_activity = New System.Windows.Forms.GroupBox()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxInternal_activity_list.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tblpInternal_activty_event.SuspendLayout()
        CType(Me.nudMin_time_between_creation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxInternal_activity.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcGrid
        '
        Me.gcGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcGrid.Location = New System.Drawing.Point(6, 19)
        Me.gcGrid.MainView = Me.gvGrid
        Me.gcGrid.Name = "gcGrid"
        Me.gcGrid.Size = New System.Drawing.Size(764, 360)
        Me.gcGrid.TabIndex = 0
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid})
        '
        'gvGrid
        '
        Me.gvGrid.Appearance.OddRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvGrid.Appearance.OddRow.Options.UseBackColor = True
        Me.gvGrid.GridControl = Me.gcGrid
        Me.gvGrid.Name = "gvGrid"
        Me.gvGrid.OptionsBehavior.Editable = False
        Me.gvGrid.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvGrid.OptionsLayout.Columns.StoreAppearance = True
        Me.gvGrid.OptionsLayout.StoreAllOptions = True
        Me.gvGrid.OptionsLayout.StoreAppearance = True
        Me.gvGrid.OptionsLayout.StoreFormatRules = True
        Me.gvGrid.OptionsPrint.EnableAppearanceOddRow = True
        Me.gvGrid.OptionsView.EnableAppearanceOddRow = True
        Me.gvGrid.OptionsView.ShowGroupPanel = False
        '
        'gbxInternal_activity_list
        '
        Me.gbxInternal_activity_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxInternal_activity_list.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxInternal_activity_list.Controls.Add(Me.gcGrid)
        Me.gbxInternal_activity_list.Location = New System.Drawing.Point(3, 181)
        Me.gbxInternal_activity_list.Name = "gbxInternal_activity_list"
        Me.gbxInternal_activity_list.Size = New System.Drawing.Size(776, 448)
        Me.gbxInternal_activity_list.TabIndex = 1
        Me.gbxInternal_activity_list.TabStop = False
        Me.gbxInternal_activity_list.Text = "List of Internal activity events"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnEdit, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDelete, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSave, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSave_new, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFilter, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxFilter_tool_id, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxFilter_part_no, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPart_number_filter, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTool_id_filter, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 385)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(764, 57)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'btnEdit
        '
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit.Location = New System.Drawing.Point(686, 31)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(605, 31)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave.Location = New System.Drawing.Point(524, 31)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnSave_new
        '
        Me.btnSave_new.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_new.Location = New System.Drawing.Point(443, 31)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 4
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnFilter
        '
        Me.btnFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFilter.Location = New System.Drawing.Point(203, 31)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnFilter.TabIndex = 6
        Me.btnFilter.Text = "Search"
        Me.btnFilter.UseVisualStyleBackColor = True
        '
        'tbxFilter_tool_id
        '
        Me.tbxFilter_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxFilter_tool_id.Location = New System.Drawing.Point(103, 31)
        Me.tbxFilter_tool_id.Name = "tbxFilter_tool_id"
        Me.tbxFilter_tool_id.Size = New System.Drawing.Size(94, 20)
        Me.tbxFilter_tool_id.TabIndex = 7
        '
        'tbxFilter_part_no
        '
        Me.tbxFilter_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxFilter_part_no.Location = New System.Drawing.Point(3, 31)
        Me.tbxFilter_part_no.Name = "tbxFilter_part_no"
        Me.tbxFilter_part_no.Size = New System.Drawing.Size(94, 20)
        Me.tbxFilter_part_no.TabIndex = 5
        '
        'lblPart_number_filter
        '
        Me.lblPart_number_filter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_number_filter.Location = New System.Drawing.Point(3, 0)
        Me.lblPart_number_filter.Name = "lblPart_number_filter"
        Me.lblPart_number_filter.Size = New System.Drawing.Size(94, 28)
        Me.lblPart_number_filter.TabIndex = 8
        Me.lblPart_number_filter.Text = "Part number"
        Me.lblPart_number_filter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTool_id_filter
        '
        Me.lblTool_id_filter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id_filter.Location = New System.Drawing.Point(103, 0)
        Me.lblTool_id_filter.Name = "lblTool_id_filter"
        Me.lblTool_id_filter.Size = New System.Drawing.Size(94, 28)
        Me.lblTool_id_filter.TabIndex = 9
        Me.lblTool_id_filter.Text = "Tool ID"
        Me.lblTool_id_filter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tblpInternal_activty_event
        '
        Me.tblpInternal_activty_event.ColumnCount = 4
        Me.tblpInternal_activty_event.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpInternal_activty_event.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tblpInternal_activty_event.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tblpInternal_activty_event.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tblpInternal_activty_event.Controls.Add(Me.lblPart_no, 0, 0)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblTool_id, 0, 1)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblMachine_id, 0, 2)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblInternal_activity, 2, 0)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblEvent, 2, 1)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblActive, 2, 2)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxPart_no, 1, 0)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxTool_id, 1, 1)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxMachine, 1, 2)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxInternal_activity, 3, 0)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxEvents, 3, 1)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxActive, 3, 2)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblEvent_internal_activity, 0, 3)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxEvent_internal_activity, 1, 3)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblPart_type, 0, 4)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxPart_type, 1, 4)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblInherit_timestamp, 2, 3)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxInherit_timestamp, 3, 3)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblMin_time_between_creation, 2, 4)
        Me.tblpInternal_activty_event.Controls.Add(Me.nudMin_time_between_creation, 3, 4)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxTool_status, 1, 5)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblTool_status, 0, 5)
        Me.tblpInternal_activty_event.Controls.Add(Me.lblTo_machine, 2, 5)
        Me.tblpInternal_activty_event.Controls.Add(Me.cbxTo_machine, 3, 5)
        Me.tblpInternal_activty_event.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInternal_activty_event.Location = New System.Drawing.Point(3, 16)
        Me.tblpInternal_activty_event.Name = "tblpInternal_activty_event"
        Me.tblpInternal_activty_event.RowCount = 7
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpInternal_activty_event.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInternal_activty_event.Size = New System.Drawing.Size(758, 153)
        Me.tblpInternal_activty_event.TabIndex = 2
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(3, 0)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(145, 25)
        Me.lblPart_no.TabIndex = 0
        Me.lblPart_no.Text = "Part number:"
        Me.lblPart_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTool_id
        '
        Me.lblTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id.Location = New System.Drawing.Point(3, 25)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Size = New System.Drawing.Size(145, 25)
        Me.lblTool_id.TabIndex = 1
        Me.lblTool_id.Text = "Tool ID:"
        Me.lblTool_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(3, 50)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(145, 25)
        Me.lblMachine_id.TabIndex = 2
        Me.lblMachine_id.Text = "Machine:"
        Me.lblMachine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInternal_activity
        '
        Me.lblInternal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInternal_activity.Location = New System.Drawing.Point(381, 0)
        Me.lblInternal_activity.Name = "lblInternal_activity"
        Me.lblInternal_activity.Size = New System.Drawing.Size(107, 25)
        Me.lblInternal_activity.TabIndex = 3
        Me.lblInternal_activity.Text = "Internal activity:"
        Me.lblInternal_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEvent
        '
        Me.lblEvent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEvent.Location = New System.Drawing.Point(381, 25)
        Me.lblEvent.Name = "lblEvent"
        Me.lblEvent.Size = New System.Drawing.Size(107, 25)
        Me.lblEvent.TabIndex = 4
        Me.lblEvent.Text = "Event:"
        Me.lblEvent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActive
        '
        Me.lblActive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActive.Location = New System.Drawing.Point(381, 50)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(107, 25)
        Me.lblActive.TabIndex = 5
        Me.lblActive.Text = "Active:"
        Me.lblActive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxPart_no
        '
        Me.cbxPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPart_no.FormattingEnabled = True
        Me.cbxPart_no.Location = New System.Drawing.Point(154, 3)
        Me.cbxPart_no.Name = "cbxPart_no"
        Me.cbxPart_no.Size = New System.Drawing.Size(221, 21)
        Me.cbxPart_no.TabIndex = 6
        '
        'cbxTool_id
        '
        Me.cbxTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTool_id.FormattingEnabled = True
        Me.cbxTool_id.Location = New System.Drawing.Point(154, 28)
        Me.cbxTool_id.Name = "cbxTool_id"
        Me.cbxTool_id.Size = New System.Drawing.Size(221, 21)
        Me.cbxTool_id.TabIndex = 7
        '
        'cbxMachine
        '
        Me.cbxMachine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMachine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachine.FormattingEnabled = True
        Me.cbxMachine.Location = New System.Drawing.Point(154, 53)
        Me.cbxMachine.Name = "cbxMachine"
        Me.cbxMachine.Size = New System.Drawing.Size(221, 21)
        Me.cbxMachine.TabIndex = 8
        '
        'cbxInternal_activity
        '
        Me.cbxInternal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxInternal_activity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxInternal_activity.FormattingEnabled = True
        Me.cbxInternal_activity.Location = New System.Drawing.Point(494, 3)
        Me.cbxInternal_activity.Name = "cbxInternal_activity"
        Me.cbxInternal_activity.Size = New System.Drawing.Size(261, 21)
        Me.cbxInternal_activity.TabIndex = 9
        '
        'cbxEvents
        '
        Me.cbxEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxEvents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEvents.FormattingEnabled = True
        Me.cbxEvents.Location = New System.Drawing.Point(494, 28)
        Me.cbxEvents.Name = "cbxEvents"
        Me.cbxEvents.Size = New System.Drawing.Size(261, 21)
        Me.cbxEvents.TabIndex = 10
        '
        'cbxActive
        '
        Me.cbxActive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxActive.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbxActive.Location = New System.Drawing.Point(494, 53)
        Me.cbxActive.Name = "cbxActive"
        Me.cbxActive.Size = New System.Drawing.Size(261, 19)
        Me.cbxActive.TabIndex = 11
        Me.cbxActive.UseVisualStyleBackColor = True
        '
        'lblEvent_internal_activity
        '
        Me.lblEvent_internal_activity.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEvent_internal_activity.Location = New System.Drawing.Point(3, 75)
        Me.lblEvent_internal_activity.Name = "lblEvent_internal_activity"
        Me.lblEvent_internal_activity.Size = New System.Drawing.Size(145, 23)
        Me.lblEvent_internal_activity.TabIndex = 12
        Me.lblEvent_internal_activity.Text = "Internal activity event:"
        Me.lblEvent_internal_activity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxEvent_internal_activity
        '
        Me.cbxEvent_internal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxEvent_internal_activity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEvent_internal_activity.FormattingEnabled = True
        Me.cbxEvent_internal_activity.Location = New System.Drawing.Point(154, 78)
        Me.cbxEvent_internal_activity.Name = "cbxEvent_internal_activity"
        Me.cbxEvent_internal_activity.Size = New System.Drawing.Size(221, 21)
        Me.cbxEvent_internal_activity.TabIndex = 13
        '
        'lblPart_type
        '
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(3, 100)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(145, 25)
        Me.lblPart_type.TabIndex = 14
        Me.lblPart_type.Text = "Part type:"
        Me.lblPart_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxPart_type
        '
        Me.cbxPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPart_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPart_type.FormattingEnabled = True
        Me.cbxPart_type.Location = New System.Drawing.Point(154, 103)
        Me.cbxPart_type.Name = "cbxPart_type"
        Me.cbxPart_type.Size = New System.Drawing.Size(221, 21)
        Me.cbxPart_type.TabIndex = 15
        '
        'lblInherit_timestamp
        '
        Me.lblInherit_timestamp.AutoSize = True
        Me.lblInherit_timestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInherit_timestamp.Location = New System.Drawing.Point(381, 75)
        Me.lblInherit_timestamp.Name = "lblInherit_timestamp"
        Me.lblInherit_timestamp.Size = New System.Drawing.Size(107, 25)
        Me.lblInherit_timestamp.TabIndex = 16
        Me.lblInherit_timestamp.Text = "Inherit timestamp:"
        Me.lblInherit_timestamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxInherit_timestamp
        '
        Me.cbxInherit_timestamp.AutoSize = True
        Me.cbxInherit_timestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxInherit_timestamp.Location = New System.Drawing.Point(494, 78)
        Me.cbxInherit_timestamp.Name = "cbxInherit_timestamp"
        Me.cbxInherit_timestamp.Size = New System.Drawing.Size(261, 19)
        Me.cbxInherit_timestamp.TabIndex = 17
        Me.cbxInherit_timestamp.UseVisualStyleBackColor = True
        '
        'lblMin_time_between_creation
        '
        Me.lblMin_time_between_creation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMin_time_between_creation.Location = New System.Drawing.Point(381, 100)
        Me.lblMin_time_between_creation.Name = "lblMin_time_between_creation"
        Me.lblMin_time_between_creation.Size = New System.Drawing.Size(107, 25)
        Me.lblMin_time_between_creation.TabIndex = 18
        Me.lblMin_time_between_creation.Text = "Time between (min):"
        Me.lblMin_time_between_creation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudMin_time_between_creation
        '
        Me.nudMin_time_between_creation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudMin_time_between_creation.Location = New System.Drawing.Point(494, 103)
        Me.nudMin_time_between_creation.Maximum = New Decimal(New Integer() {14400, 0, 0, 0})
        Me.nudMin_time_between_creation.Name = "nudMin_time_between_creation"
        Me.nudMin_time_between_creation.Size = New System.Drawing.Size(261, 20)
        Me.nudMin_time_between_creation.TabIndex = 19
        '
        'cbxTool_status
        '
        Me.cbxTool_status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTool_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxTool_status.FormattingEnabled = True
        Me.cbxTool_status.Location = New System.Drawing.Point(154, 128)
        Me.cbxTool_status.Name = "cbxTool_status"
        Me.cbxTool_status.Size = New System.Drawing.Size(221, 21)
        Me.cbxTool_status.TabIndex = 20
        '
        'lblTool_status
        '
        Me.lblTool_status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_status.Location = New System.Drawing.Point(3, 125)
        Me.lblTool_status.Name = "lblTool_status"
        Me.lblTool_status.Size = New System.Drawing.Size(145, 25)
        Me.lblTool_status.TabIndex = 21
        Me.lblTool_status.Text = "Tool status:"
        Me.lblTool_status.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTo_machine
        '
        Me.lblTo_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo_machine.Location = New System.Drawing.Point(381, 125)
        Me.lblTo_machine.Name = "lblTo_machine"
        Me.lblTo_machine.Size = New System.Drawing.Size(107, 25)
        Me.lblTo_machine.TabIndex = 22
        Me.lblTo_machine.Text = "To machine:"
        Me.lblTo_machine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxTo_machine
        '
        Me.cbxTo_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTo_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxTo_machine.FormattingEnabled = True
        Me.cbxTo_machine.Location = New System.Drawing.Point(494, 128)
        Me.cbxTo_machine.Name = "cbxTo_machine"
        Me.cbxTo_machine.Size = New System.Drawing.Size(261, 21)
        Me.cbxTo_machine.TabIndex = 23
        '
        'gbxInternal_activity
        '
        Me.gbxInternal_activity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxInternal_activity.Controls.Add(Me.tblpInternal_activty_event)
        Me.gbxInternal_activity.Location = New System.Drawing.Point(9, 3)
        Me.gbxInternal_activity.Name = "gbxInternal_activity"
        Me.gbxInternal_activity.Size = New System.Drawing.Size(764, 172)
        Me.gbxInternal_activity.TabIndex = 3
        Me.gbxInternal_activity.TabStop = False
        Me.gbxInternal_activity.Text = "Internal activity event"
        '
        'ucInternal_activity_events_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbxInternal_activity)
        Me.Controls.Add(Me.gbxInternal_activity_list)
        Me.Name = "ucInternal_activity_events_admin"
        Me.Size = New System.Drawing.Size(782, 632)
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxInternal_activity_list.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tblpInternal_activty_event.ResumeLayout(False)
        Me.tblpInternal_activty_event.PerformLayout()
        CType(Me.nudMin_time_between_creation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxInternal_activity.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gbxInternal_activity_list As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnSave_new As System.Windows.Forms.Button
    Friend WithEvents tblpInternal_activty_event As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPart_no As System.Windows.Forms.Label
    Friend WithEvents lblTool_id As System.Windows.Forms.Label
    Friend WithEvents lblMachine_id As System.Windows.Forms.Label
    Friend WithEvents lblInternal_activity As System.Windows.Forms.Label
    Friend WithEvents lblEvent As System.Windows.Forms.Label
    Friend WithEvents lblActive As System.Windows.Forms.Label
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents tbxFilter_part_no As System.Windows.Forms.TextBox
    Friend WithEvents cbxPart_no As System.Windows.Forms.ComboBox
    Friend WithEvents cbxTool_id As System.Windows.Forms.ComboBox
    Friend WithEvents cbxMachine As System.Windows.Forms.ComboBox
    Friend WithEvents cbxInternal_activity As System.Windows.Forms.ComboBox
    Friend WithEvents cbxEvents As System.Windows.Forms.ComboBox
    Friend WithEvents cbxActive As System.Windows.Forms.CheckBox
    Friend WithEvents gbxInternal_activity As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tbxFilter_tool_id As System.Windows.Forms.TextBox
    Friend WithEvents lblPart_number_filter As System.Windows.Forms.Label
    Friend WithEvents lblTool_id_filter As System.Windows.Forms.Label
    Friend WithEvents lblEvent_internal_activity As System.Windows.Forms.Label
    Friend WithEvents cbxEvent_internal_activity As System.Windows.Forms.ComboBox
    Friend WithEvents lblPart_type As System.Windows.Forms.Label
    Friend WithEvents cbxPart_type As System.Windows.Forms.ComboBox
    Friend WithEvents lblInherit_timestamp As System.Windows.Forms.Label
    Friend WithEvents cbxInherit_timestamp As System.Windows.Forms.CheckBox
    Friend WithEvents lblMin_time_between_creation As System.Windows.Forms.Label
    Friend WithEvents nudMin_time_between_creation As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxTool_status As System.Windows.Forms.ComboBox
    Friend WithEvents lblTool_status As System.Windows.Forms.Label
    Friend WithEvents lblTo_machine As Label
    Friend WithEvents cbxTo_machine As ComboBox
End Class
