<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_performance_deviation_codes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_performance_deviation_codes))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.gcCodes = New DevExpress.XtraGrid.GridControl()
        Me.gvCodes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtCode_description = New DevExpress.XtraEditors.TextEdit()
        Me.lblCode_description = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCode = New DevExpress.XtraEditors.TextEdit()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblNotes = New DevExpress.XtraEditors.LabelControl()
        Me.lblGroup_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblCode_order = New DevExpress.XtraEditors.LabelControl()
        Me.lblActive = New DevExpress.XtraEditors.LabelControl()
        Me.lblColor = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmail_message = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.lblSMS = New DevExpress.XtraEditors.LabelControl()
        Me.lblSMS_message_text = New DevExpress.XtraEditors.LabelControl()
        Me.lblExternal_command = New DevExpress.XtraEditors.LabelControl()
        Me.lblOPC_action_record_link = New DevExpress.XtraEditors.LabelControl()
        Me.txtNotes = New DevExpress.XtraEditors.TextEdit()
        Me.txtCode_order = New DevExpress.XtraEditors.TextEdit()
        Me.lblHelptext = New DevExpress.XtraEditors.LabelControl()
        Me.txtSMS = New DevExpress.XtraEditors.TextEdit()
        Me.txtSMS_message_text = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtExternal_command = New DevExpress.XtraEditors.TextEdit()
        Me.txtOPC_action_record_link = New DevExpress.XtraEditors.TextEdit()
        Me.cbxGroup_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkActive = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxColor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtHelptext = New DevExpress.XtraEditors.MemoEdit()
        Me.txtEmail_message = New DevExpress.XtraEditors.MemoEdit()
        Me.btnTest_coder = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMS_message_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExternal_command.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOPC_action_record_link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxGroup_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHelptext.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail_message.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(827, 713)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 168
        Me.btnClose.Text = "Cancel"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(899, 41)
        Me.gpbHeader.TabIndex = 167
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(474, 713)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 166
        Me.btnSave_new.Text = "save new"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(555, 713)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 165
        Me.btnUpdate.Text = "update"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(636, 713)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 164
        Me.btnEdit.Text = "edit"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(717, 713)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 163
        Me.btnDelete.Text = "Delete"
        '
        'gcCodes
        '
        Me.gcCodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCodes.Location = New System.Drawing.Point(3, 296)
        Me.gcCodes.MainView = Me.gvCodes
        Me.gcCodes.Name = "gcCodes"
        Me.gcCodes.Size = New System.Drawing.Size(899, 411)
        Me.gcCodes.TabIndex = 160
        Me.gcCodes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCodes})
        '
        'gvCodes
        '
        Me.gvCodes.GridControl = Me.gcCodes
        Me.gvCodes.Name = "gvCodes"
        Me.gvCodes.OptionsBehavior.Editable = False
        Me.gvCodes.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvCodes.OptionsLayout.Columns.StoreAppearance = True
        Me.gvCodes.OptionsLayout.StoreAllOptions = True
        Me.gvCodes.OptionsLayout.StoreAppearance = True
        Me.gvCodes.OptionsLayout.StoreFormatRules = True
        Me.gvCodes.OptionsView.ShowGroupPanel = False
        '
        'txtCode_description
        '
        Me.txtCode_description.Location = New System.Drawing.Point(212, 28)
        Me.txtCode_description.Name = "txtCode_description"
        Me.txtCode_description.Properties.MaxLength = 30
        Me.txtCode_description.Size = New System.Drawing.Size(190, 20)
        Me.txtCode_description.TabIndex = 2
        '
        'lblCode_description
        '
        Me.lblCode_description.Location = New System.Drawing.Point(3, 28)
        Me.lblCode_description.Name = "lblCode_description"
        Me.lblCode_description.Size = New System.Drawing.Size(53, 13)
        Me.lblCode_description.TabIndex = 162
        Me.lblCode_description.Text = "Description"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtCode, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCode, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCode_description, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCode_description, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNotes, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGroup_id, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCode_order, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblActive, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblColor, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEmail_message, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEmail, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSMS, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSMS_message_text, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblExternal_command, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOPC_action_record_link, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNotes, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCode_order, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHelptext, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSMS, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSMS_message_text, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEmail, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtExternal_command, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOPC_action_record_link, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxGroup_id, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.chkActive, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxColor, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtHelptext, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEmail_message, 4, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(899, 240)
        Me.TableLayoutPanel1.TabIndex = 169
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(212, 3)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.MaxLength = 12
        Me.txtCode.Size = New System.Drawing.Size(190, 20)
        Me.txtCode.TabIndex = 1
        '
        'lblCode
        '
        Me.lblCode.Location = New System.Drawing.Point(3, 3)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(25, 13)
        Me.lblCode.TabIndex = 187
        Me.lblCode.Text = "Code"
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(3, 53)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblNotes.TabIndex = 163
        Me.lblNotes.Text = "Notes"
        '
        'lblGroup_id
        '
        Me.lblGroup_id.Location = New System.Drawing.Point(3, 78)
        Me.lblGroup_id.Name = "lblGroup_id"
        Me.lblGroup_id.Size = New System.Drawing.Size(40, 13)
        Me.lblGroup_id.TabIndex = 164
        Me.lblGroup_id.Text = "GroupID"
        '
        'lblCode_order
        '
        Me.lblCode_order.Location = New System.Drawing.Point(3, 103)
        Me.lblCode_order.Name = "lblCode_order"
        Me.lblCode_order.Size = New System.Drawing.Size(51, 13)
        Me.lblCode_order.TabIndex = 165
        Me.lblCode_order.Text = "Codeorder"
        '
        'lblActive
        '
        Me.lblActive.Location = New System.Drawing.Point(3, 128)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(30, 13)
        Me.lblActive.TabIndex = 166
        Me.lblActive.Text = "Active"
        '
        'lblColor
        '
        Me.lblColor.Location = New System.Drawing.Point(3, 153)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(25, 13)
        Me.lblColor.TabIndex = 167
        Me.lblColor.Text = "Color"
        '
        'lblEmail_message
        '
        Me.lblEmail_message.Location = New System.Drawing.Point(481, 103)
        Me.lblEmail_message.Name = "lblEmail_message"
        Me.lblEmail_message.Size = New System.Drawing.Size(69, 13)
        Me.lblEmail_message.TabIndex = 172
        Me.lblEmail_message.Text = "Email message"
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(481, 78)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(24, 13)
        Me.lblEmail.TabIndex = 169
        Me.lblEmail.Text = "Email"
        '
        'lblSMS
        '
        Me.lblSMS.Location = New System.Drawing.Point(481, 3)
        Me.lblSMS.Name = "lblSMS"
        Me.lblSMS.Size = New System.Drawing.Size(20, 13)
        Me.lblSMS.TabIndex = 170
        Me.lblSMS.Text = "SMS"
        '
        'lblSMS_message_text
        '
        Me.lblSMS_message_text.Location = New System.Drawing.Point(481, 28)
        Me.lblSMS_message_text.Name = "lblSMS_message_text"
        Me.lblSMS_message_text.Size = New System.Drawing.Size(85, 13)
        Me.lblSMS_message_text.TabIndex = 171
        Me.lblSMS_message_text.Text = "SMS messagetext"
        '
        'lblExternal_command
        '
        Me.lblExternal_command.Location = New System.Drawing.Point(481, 153)
        Me.lblExternal_command.Name = "lblExternal_command"
        Me.lblExternal_command.Size = New System.Drawing.Size(88, 13)
        Me.lblExternal_command.TabIndex = 173
        Me.lblExternal_command.Text = "External command"
        '
        'lblOPC_action_record_link
        '
        Me.lblOPC_action_record_link.Location = New System.Drawing.Point(481, 203)
        Me.lblOPC_action_record_link.Name = "lblOPC_action_record_link"
        Me.lblOPC_action_record_link.Size = New System.Drawing.Size(102, 13)
        Me.lblOPC_action_record_link.TabIndex = 174
        Me.lblOPC_action_record_link.Text = "OPC action recordlink"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(212, 53)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Properties.MaxLength = 100
        Me.txtNotes.Size = New System.Drawing.Size(190, 20)
        Me.txtNotes.TabIndex = 3
        '
        'txtCode_order
        '
        Me.txtCode_order.Location = New System.Drawing.Point(212, 103)
        Me.txtCode_order.Name = "txtCode_order"
        Me.txtCode_order.Properties.MaxLength = 200
        Me.txtCode_order.Size = New System.Drawing.Size(190, 20)
        Me.txtCode_order.TabIndex = 5
        '
        'lblHelptext
        '
        Me.lblHelptext.Location = New System.Drawing.Point(3, 178)
        Me.lblHelptext.Name = "lblHelptext"
        Me.lblHelptext.Size = New System.Drawing.Size(41, 13)
        Me.lblHelptext.TabIndex = 168
        Me.lblHelptext.Text = "Helptext"
        '
        'txtSMS
        '
        Me.txtSMS.Location = New System.Drawing.Point(690, 3)
        Me.txtSMS.Name = "txtSMS"
        Me.txtSMS.Properties.MaxLength = 200
        Me.txtSMS.Size = New System.Drawing.Size(190, 20)
        Me.txtSMS.TabIndex = 9
        '
        'txtSMS_message_text
        '
        Me.txtSMS_message_text.Location = New System.Drawing.Point(690, 28)
        Me.txtSMS_message_text.Name = "txtSMS_message_text"
        Me.txtSMS_message_text.Properties.MaxLength = 200
        Me.txtSMS_message_text.Size = New System.Drawing.Size(190, 20)
        Me.txtSMS_message_text.TabIndex = 10
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(690, 78)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.MaxLength = 200
        Me.txtEmail.Size = New System.Drawing.Size(190, 20)
        Me.txtEmail.TabIndex = 11
        '
        'txtExternal_command
        '
        Me.txtExternal_command.Location = New System.Drawing.Point(690, 153)
        Me.txtExternal_command.Name = "txtExternal_command"
        Me.txtExternal_command.Properties.MaxLength = 200
        Me.txtExternal_command.Size = New System.Drawing.Size(190, 20)
        Me.txtExternal_command.TabIndex = 13
        '
        'txtOPC_action_record_link
        '
        Me.txtOPC_action_record_link.Location = New System.Drawing.Point(690, 203)
        Me.txtOPC_action_record_link.Name = "txtOPC_action_record_link"
        Me.txtOPC_action_record_link.Properties.MaxLength = 200
        Me.txtOPC_action_record_link.Size = New System.Drawing.Size(190, 20)
        Me.txtOPC_action_record_link.TabIndex = 14
        '
        'cbxGroup_id
        '
        Me.cbxGroup_id.Location = New System.Drawing.Point(212, 78)
        Me.cbxGroup_id.Name = "cbxGroup_id"
        Me.cbxGroup_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxGroup_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxGroup_id.Size = New System.Drawing.Size(190, 20)
        Me.cbxGroup_id.TabIndex = 4
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(212, 128)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Caption = ""
        Me.chkActive.Size = New System.Drawing.Size(75, 19)
        Me.chkActive.TabIndex = 6
        '
        'cbxColor
        '
        Me.cbxColor.Location = New System.Drawing.Point(212, 153)
        Me.cbxColor.Name = "cbxColor"
        Me.cbxColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxColor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxColor.Size = New System.Drawing.Size(190, 20)
        Me.cbxColor.TabIndex = 7
        '
        'txtHelptext
        '
        Me.txtHelptext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHelptext.Location = New System.Drawing.Point(212, 178)
        Me.txtHelptext.Name = "txtHelptext"
        Me.txtHelptext.Properties.LinesCount = 4
        Me.txtHelptext.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TableLayoutPanel1.SetRowSpan(Me.txtHelptext, 2)
        Me.txtHelptext.Size = New System.Drawing.Size(203, 44)
        Me.txtHelptext.TabIndex = 8
        '
        'txtEmail_message
        '
        Me.txtEmail_message.Location = New System.Drawing.Point(690, 103)
        Me.txtEmail_message.Name = "txtEmail_message"
        Me.txtEmail_message.Properties.LinesCount = 3
        Me.txtEmail_message.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TableLayoutPanel1.SetRowSpan(Me.txtEmail_message, 2)
        Me.txtEmail_message.Size = New System.Drawing.Size(206, 44)
        Me.txtEmail_message.TabIndex = 12
        '
        'btnTest_coder
        '
        Me.btnTest_coder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest_coder.Location = New System.Drawing.Point(6, 713)
        Me.btnTest_coder.Name = "btnTest_coder"
        Me.btnTest_coder.Size = New System.Drawing.Size(75, 23)
        Me.btnTest_coder.TabIndex = 170
        Me.btnTest_coder.Text = "Testa kodning"
        Me.btnTest_coder.Visible = False
        '
        'ucAdmin_performance_deviation_codes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnTest_coder)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.gcCodes)
        Me.Name = "ucAdmin_performance_deviation_codes"
        Me.Size = New System.Drawing.Size(906, 739)
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMS_message_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExternal_command.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOPC_action_record_link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxGroup_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHelptext.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail_message.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcCodes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCodes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtCode_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCode_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroup_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCode_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblActive As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblColor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmail_message As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSMS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSMS_message_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExternal_command As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOPC_action_record_link As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNotes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCode_order As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblHelptext As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSMS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSMS_message_text As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExternal_command As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOPC_action_record_link As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxGroup_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbxColor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtHelptext As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtEmail_message As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnTest_coder As DevExpress.XtraEditors.SimpleButton
End Class
