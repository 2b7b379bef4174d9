<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContinue_cycle
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lbxStarted_orders As System.Windows.Forms.ListBox
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents gbxSelected_assigned_part As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrder_no As System.Windows.Forms.Label
    Friend WithEvents lblPart_description As System.Windows.Forms.Label
    Friend WithEvents lblOperator As System.Windows.Forms.Label
    Friend WithEvents lblStart_time As System.Windows.Forms.Label
    Friend WithEvents lblCompleted_quantity As System.Windows.Forms.Label
    Friend WithEvents lblPlanned_quantity As System.Windows.Forms.Label
    Friend WithEvents lblMachine_id As System.Windows.Forms.Label
    Friend WithEvents lblOrder_no_text As System.Windows.Forms.Label
    Friend WithEvents lblPart_description_text As System.Windows.Forms.Label
    Friend WithEvents lblOperator_text As System.Windows.Forms.Label
    Friend WithEvents lblStarted_text As System.Windows.Forms.Label
    Friend WithEvents lblPlanned_quantity_text As System.Windows.Forms.Label
    Friend WithEvents lblCompleted_quantity_text As System.Windows.Forms.Label
    Friend WithEvents lblMachine_id_text As System.Windows.Forms.Label
    Friend WithEvents tblpPart_info As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPart_no As System.Windows.Forms.Label
    Friend WithEvents lblPart_no_text As System.Windows.Forms.Label
    Friend WithEvents btnClose_order As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContinue_cycle))
        Me.lbxStarted_orders = New System.Windows.Forms.ListBox()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbxSelected_assigned_part = New System.Windows.Forms.GroupBox()
        Me.tblpPart_info = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.lblOrder_no_text = New System.Windows.Forms.Label()
        Me.lblCompleted_quantity = New System.Windows.Forms.Label()
        Me.lblPart_description_text = New System.Windows.Forms.Label()
        Me.lblPlanned_quantity = New System.Windows.Forms.Label()
        Me.lblOperator_text = New System.Windows.Forms.Label()
        Me.lblStart_time = New System.Windows.Forms.Label()
        Me.lblPlanned_quantity_text = New System.Windows.Forms.Label()
        Me.lblStarted_text = New System.Windows.Forms.Label()
        Me.lblOperator = New System.Windows.Forms.Label()
        Me.lblPart_description = New System.Windows.Forms.Label()
        Me.lblCompleted_quantity_text = New System.Windows.Forms.Label()
        Me.lblMachine_id_text = New System.Windows.Forms.Label()
        Me.lblOrder_no = New System.Windows.Forms.Label()
        Me.lblPart_no = New System.Windows.Forms.Label()
        Me.lblPart_no_text = New System.Windows.Forms.Label()
        Me.btnClose_order = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxSelected_assigned_part.SuspendLayout()
        Me.tblpPart_info.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbxStarted_orders
        '
        Me.lbxStarted_orders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxStarted_orders.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.lbxStarted_orders.FormattingEnabled = True
        Me.lbxStarted_orders.HorizontalScrollbar = True
        Me.lbxStarted_orders.ItemHeight = 31
        Me.lbxStarted_orders.Location = New System.Drawing.Point(12, 12)
        Me.lbxStarted_orders.Name = "lbxStarted_orders"
        Me.lbxStarted_orders.Size = New System.Drawing.Size(637, 624)
        Me.lbxStarted_orders.TabIndex = 0
        '
        'btnContinue
        '
        Me.btnContinue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnContinue.Location = New System.Drawing.Point(877, 3)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(104, 69)
        Me.btnContinue.TabIndex = 1
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnCancel.Location = New System.Drawing.Point(3, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(104, 69)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbxSelected_assigned_part
        '
        Me.gbxSelected_assigned_part.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxSelected_assigned_part.Controls.Add(Me.tblpPart_info)
        Me.gbxSelected_assigned_part.Location = New System.Drawing.Point(655, 12)
        Me.gbxSelected_assigned_part.Name = "gbxSelected_assigned_part"
        Me.gbxSelected_assigned_part.Size = New System.Drawing.Size(341, 627)
        Me.gbxSelected_assigned_part.TabIndex = 3
        Me.gbxSelected_assigned_part.TabStop = False
        Me.gbxSelected_assigned_part.Text = "Part"
        '
        'tblpPart_info
        '
        Me.tblpPart_info.ColumnCount = 2
        Me.tblpPart_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.17647!))
        Me.tblpPart_info.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.82353!))
        Me.tblpPart_info.Controls.Add(Me.lblMachine_id, 0, 0)
        Me.tblpPart_info.Controls.Add(Me.lblOrder_no_text, 1, 7)
        Me.tblpPart_info.Controls.Add(Me.lblCompleted_quantity, 0, 1)
        Me.tblpPart_info.Controls.Add(Me.lblPart_description_text, 1, 5)
        Me.tblpPart_info.Controls.Add(Me.lblPlanned_quantity, 0, 2)
        Me.tblpPart_info.Controls.Add(Me.lblOperator_text, 1, 4)
        Me.tblpPart_info.Controls.Add(Me.lblStart_time, 0, 3)
        Me.tblpPart_info.Controls.Add(Me.lblPlanned_quantity_text, 1, 2)
        Me.tblpPart_info.Controls.Add(Me.lblStarted_text, 1, 3)
        Me.tblpPart_info.Controls.Add(Me.lblOperator, 0, 4)
        Me.tblpPart_info.Controls.Add(Me.lblPart_description, 0, 5)
        Me.tblpPart_info.Controls.Add(Me.lblCompleted_quantity_text, 1, 1)
        Me.tblpPart_info.Controls.Add(Me.lblMachine_id_text, 1, 0)
        Me.tblpPart_info.Controls.Add(Me.lblOrder_no, 0, 7)
        Me.tblpPart_info.Controls.Add(Me.lblPart_no, 0, 6)
        Me.tblpPart_info.Controls.Add(Me.lblPart_no_text, 1, 6)
        Me.tblpPart_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpPart_info.Location = New System.Drawing.Point(3, 16)
        Me.tblpPart_info.Name = "tblpPart_info"
        Me.tblpPart_info.RowCount = 9
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpPart_info.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpPart_info.Size = New System.Drawing.Size(335, 608)
        Me.tblpPart_info.TabIndex = 14
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(3, 0)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(131, 25)
        Me.lblMachine_id.TabIndex = 0
        Me.lblMachine_id.Text = "Machine ID:"
        Me.lblMachine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOrder_no_text
        '
        Me.lblOrder_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_no_text.Location = New System.Drawing.Point(140, 175)
        Me.lblOrder_no_text.Name = "lblOrder_no_text"
        Me.lblOrder_no_text.Size = New System.Drawing.Size(192, 25)
        Me.lblOrder_no_text.TabIndex = 13
        Me.lblOrder_no_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompleted_quantity
        '
        Me.lblCompleted_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompleted_quantity.Location = New System.Drawing.Point(3, 25)
        Me.lblCompleted_quantity.Name = "lblCompleted_quantity"
        Me.lblCompleted_quantity.Size = New System.Drawing.Size(131, 25)
        Me.lblCompleted_quantity.TabIndex = 2
        Me.lblCompleted_quantity.Text = "Completed quantity:"
        Me.lblCompleted_quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_description_text
        '
        Me.lblPart_description_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description_text.Location = New System.Drawing.Point(140, 125)
        Me.lblPart_description_text.Name = "lblPart_description_text"
        Me.lblPart_description_text.Size = New System.Drawing.Size(192, 25)
        Me.lblPart_description_text.TabIndex = 12
        Me.lblPart_description_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlanned_quantity
        '
        Me.lblPlanned_quantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_quantity.Location = New System.Drawing.Point(3, 50)
        Me.lblPlanned_quantity.Name = "lblPlanned_quantity"
        Me.lblPlanned_quantity.Size = New System.Drawing.Size(131, 25)
        Me.lblPlanned_quantity.TabIndex = 1
        Me.lblPlanned_quantity.Text = "Planned quantity:"
        Me.lblPlanned_quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOperator_text
        '
        Me.lblOperator_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOperator_text.Location = New System.Drawing.Point(140, 100)
        Me.lblOperator_text.Name = "lblOperator_text"
        Me.lblOperator_text.Size = New System.Drawing.Size(192, 25)
        Me.lblOperator_text.TabIndex = 11
        Me.lblOperator_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStart_time
        '
        Me.lblStart_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_time.Location = New System.Drawing.Point(3, 75)
        Me.lblStart_time.Name = "lblStart_time"
        Me.lblStart_time.Size = New System.Drawing.Size(131, 25)
        Me.lblStart_time.TabIndex = 3
        Me.lblStart_time.Text = "Started:"
        Me.lblStart_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlanned_quantity_text
        '
        Me.lblPlanned_quantity_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_quantity_text.Location = New System.Drawing.Point(140, 50)
        Me.lblPlanned_quantity_text.Name = "lblPlanned_quantity_text"
        Me.lblPlanned_quantity_text.Size = New System.Drawing.Size(192, 25)
        Me.lblPlanned_quantity_text.TabIndex = 9
        Me.lblPlanned_quantity_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStarted_text
        '
        Me.lblStarted_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStarted_text.Location = New System.Drawing.Point(140, 75)
        Me.lblStarted_text.Name = "lblStarted_text"
        Me.lblStarted_text.Size = New System.Drawing.Size(192, 25)
        Me.lblStarted_text.TabIndex = 10
        Me.lblStarted_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOperator
        '
        Me.lblOperator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOperator.Location = New System.Drawing.Point(3, 100)
        Me.lblOperator.Name = "lblOperator"
        Me.lblOperator.Size = New System.Drawing.Size(131, 25)
        Me.lblOperator.TabIndex = 4
        Me.lblOperator.Text = "Started by:"
        Me.lblOperator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_description
        '
        Me.lblPart_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description.Location = New System.Drawing.Point(3, 125)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(131, 25)
        Me.lblPart_description.TabIndex = 5
        Me.lblPart_description.Text = "Description:"
        Me.lblPart_description.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCompleted_quantity_text
        '
        Me.lblCompleted_quantity_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompleted_quantity_text.Location = New System.Drawing.Point(140, 25)
        Me.lblCompleted_quantity_text.Name = "lblCompleted_quantity_text"
        Me.lblCompleted_quantity_text.Size = New System.Drawing.Size(192, 25)
        Me.lblCompleted_quantity_text.TabIndex = 8
        Me.lblCompleted_quantity_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMachine_id_text
        '
        Me.lblMachine_id_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id_text.Location = New System.Drawing.Point(140, 0)
        Me.lblMachine_id_text.Name = "lblMachine_id_text"
        Me.lblMachine_id_text.Size = New System.Drawing.Size(192, 25)
        Me.lblMachine_id_text.TabIndex = 7
        Me.lblMachine_id_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOrder_no
        '
        Me.lblOrder_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrder_no.Location = New System.Drawing.Point(3, 175)
        Me.lblOrder_no.Name = "lblOrder_no"
        Me.lblOrder_no.Size = New System.Drawing.Size(131, 25)
        Me.lblOrder_no.TabIndex = 6
        Me.lblOrder_no.Text = "Order number:"
        Me.lblOrder_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(3, 150)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(131, 25)
        Me.lblPart_no.TabIndex = 14
        Me.lblPart_no.Text = "Part number:"
        Me.lblPart_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_no_text
        '
        Me.lblPart_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no_text.Location = New System.Drawing.Point(140, 150)
        Me.lblPart_no_text.Name = "lblPart_no_text"
        Me.lblPart_no_text.Size = New System.Drawing.Size(192, 25)
        Me.lblPart_no_text.TabIndex = 15
        Me.lblPart_no_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose_order
        '
        Me.btnClose_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnClose_order.Location = New System.Drawing.Point(440, 3)
        Me.btnClose_order.Name = "btnClose_order"
        Me.btnClose_order.Size = New System.Drawing.Size(104, 69)
        Me.btnClose_order.TabIndex = 4
        Me.btnClose_order.Text = "Stop Order"
        Me.btnClose_order.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnClose_order, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnContinue, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 645)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(984, 75)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'frmContinue_cycle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.gbxSelected_assigned_part)
        Me.Controls.Add(Me.lbxStarted_orders)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmContinue_cycle"
        Me.Text = "Continue"
        Me.gbxSelected_assigned_part.ResumeLayout(False)
        Me.tblpPart_info.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
