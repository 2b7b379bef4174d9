<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplit_stop_reason
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplit_stop_reason))
        Me.btnSplit_stop_reason = New System.Windows.Forms.Button()
        Me.gpbStop_reason_divide_head = New System.Windows.Forms.GroupBox()
        Me.picStop_reason_divide = New System.Windows.Forms.PictureBox()
        Me.lblStop_reason_divide = New System.Windows.Forms.Label()
        Me.gpbStop_reason_divide = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.gpbStop_reason_divide_stop1 = New System.Windows.Forms.GroupBox()
        Me.lblDivide_stop_reason_start_time1_date = New System.Windows.Forms.Label()
        Me.lblDivide_stop_reason_end_time1_date = New System.Windows.Forms.Label()
        Me.txtSplit_stop_reason_search_stop_code_1 = New System.Windows.Forms.TextBox()
        Me.lblDivide_stop_reason_end_time1 = New System.Windows.Forms.Label()
        Me.txtSplit_stop_reason_search_stop_group_1 = New System.Windows.Forms.TextBox()
        Me.lblDivide_stop_reason_start_time1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblStop_reason_divide_stop1_percentage = New System.Windows.Forms.Label()
        Me.btnSplit_stop_reason_search_stop_code_1 = New System.Windows.Forms.Button()
        Me.lblStop_reason_divide_stop_reason_1 = New System.Windows.Forms.Label()
        Me.btnSplit_stop_reason_search_stop_group_1 = New System.Windows.Forms.Button()
        Me.lblStop_reason_divide_group_1 = New System.Windows.Forms.Label()
        Me.cmbStop_reason_divide_stopreason1 = New System.Windows.Forms.ComboBox()
        Me.lblStop_reason_divide_total_time1 = New System.Windows.Forms.Label()
        Me.cmbStop_reason_divide_group_stop1 = New System.Windows.Forms.ComboBox()
        Me.lblStop_reason_divide_stop1 = New System.Windows.Forms.Label()
        Me.gpbStop_reason_divide_stop2 = New System.Windows.Forms.GroupBox()
        Me.txtSplit_stop_reason_search_stop_code_2 = New System.Windows.Forms.TextBox()
        Me.lblDivide_stop_reason_end_time2_date = New System.Windows.Forms.Label()
        Me.txtSplit_stop_reason_search_stop_group_2 = New System.Windows.Forms.TextBox()
        Me.lblDivide_stop_reason_start_time2_date = New System.Windows.Forms.Label()
        Me.btnSplit_stop_reason_search_stop_code_2 = New System.Windows.Forms.Button()
        Me.lblDivide_stop_reason_end_time2 = New System.Windows.Forms.Label()
        Me.btnSplit_stop_reason_search_stop_group_2 = New System.Windows.Forms.Button()
        Me.lblDivide_stop_reason_start_time2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblStop_reason_divide_stop2_percentage = New System.Windows.Forms.Label()
        Me.lblStop_reason_divide_stop_reason_2 = New System.Windows.Forms.Label()
        Me.cmbStop_reason_divide_stopreason2 = New System.Windows.Forms.ComboBox()
        Me.lblStop_reason_divide_group_2 = New System.Windows.Forms.Label()
        Me.lblStop_reason_divide_total_time2 = New System.Windows.Forms.Label()
        Me.cmbStop_reason_divide_group_stop2 = New System.Windows.Forms.ComboBox()
        Me.lblStop_reason_divide_stop2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblChosen_stop_reason_stop_code_end = New System.Windows.Forms.Label()
        Me.lblChosen_stop_reason_stop_code_start = New System.Windows.Forms.Label()
        Me.lblChosen_stop_reason_stop_code_desc = New System.Windows.Forms.Label()
        Me.lblChosen_stop_reason_end = New System.Windows.Forms.Label()
        Me.lblChosen_stop_reason_start = New System.Windows.Forms.Label()
        Me.lblChosen_stop_reason_stop_code = New System.Windows.Forms.Label()
        Me.lblChosen_stop_reason_header = New System.Windows.Forms.Label()
        Me.trbStop_reason_divide = New System.Windows.Forms.TrackBar()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.pbBig_left = New System.Windows.Forms.PictureBox()
        Me.pbBig_right = New System.Windows.Forms.PictureBox()
        Me.pbSmall_right = New System.Windows.Forms.PictureBox()
        Me.pbSmall_left = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.gpbStop_reason_divide_head.SuspendLayout()
        CType(Me.picStop_reason_divide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbStop_reason_divide.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gpbStop_reason_divide_stop1.SuspendLayout()
        Me.gpbStop_reason_divide_stop2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.trbStop_reason_divide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.pbBig_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBig_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSmall_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSmall_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSplit_stop_reason
        '
        Me.btnSplit_stop_reason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSplit_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSplit_stop_reason.Location = New System.Drawing.Point(280, 18)
        Me.btnSplit_stop_reason.Name = "btnSplit_stop_reason"
        Me.btnSplit_stop_reason.Size = New System.Drawing.Size(134, 33)
        Me.btnSplit_stop_reason.TabIndex = 0
        Me.btnSplit_stop_reason.Text = "Dela stopp"
        Me.btnSplit_stop_reason.UseVisualStyleBackColor = True
        '
        'gpbStop_reason_divide_head
        '
        Me.gpbStop_reason_divide_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStop_reason_divide_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStop_reason_divide_head.Controls.Add(Me.picStop_reason_divide)
        Me.gpbStop_reason_divide_head.Controls.Add(Me.lblStop_reason_divide)
        Me.gpbStop_reason_divide_head.Location = New System.Drawing.Point(25, 49)
        Me.gpbStop_reason_divide_head.Name = "gpbStop_reason_divide_head"
        Me.gpbStop_reason_divide_head.Size = New System.Drawing.Size(948, 44)
        Me.gpbStop_reason_divide_head.TabIndex = 83
        Me.gpbStop_reason_divide_head.TabStop = False
        '
        'picStop_reason_divide
        '
        Me.picStop_reason_divide.Image = CType(resources.GetObject("picStop_reason_divide.Image"), System.Drawing.Image)
        Me.picStop_reason_divide.Location = New System.Drawing.Point(8, 9)
        Me.picStop_reason_divide.Name = "picStop_reason_divide"
        Me.picStop_reason_divide.Size = New System.Drawing.Size(24, 24)
        Me.picStop_reason_divide.TabIndex = 1
        Me.picStop_reason_divide.TabStop = False
        '
        'lblStop_reason_divide
        '
        Me.lblStop_reason_divide.AutoSize = True
        Me.lblStop_reason_divide.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblStop_reason_divide.Location = New System.Drawing.Point(34, 10)
        Me.lblStop_reason_divide.Name = "lblStop_reason_divide"
        Me.lblStop_reason_divide.Size = New System.Drawing.Size(159, 24)
        Me.lblStop_reason_divide.TabIndex = 0
        Me.lblStop_reason_divide.Text = "Dela stopporsak"
        '
        'gpbStop_reason_divide
        '
        Me.gpbStop_reason_divide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStop_reason_divide.Controls.Add(Me.TableLayoutPanel2)
        Me.gpbStop_reason_divide.Controls.Add(Me.TableLayoutPanel1)
        Me.gpbStop_reason_divide.Controls.Add(Me.trbStop_reason_divide)
        Me.gpbStop_reason_divide.Location = New System.Drawing.Point(25, 90)
        Me.gpbStop_reason_divide.Name = "gpbStop_reason_divide"
        Me.gpbStop_reason_divide.Size = New System.Drawing.Size(948, 530)
        Me.gpbStop_reason_divide.TabIndex = 94
        Me.gpbStop_reason_divide.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.gpbStop_reason_divide_stop1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.gpbStop_reason_divide_stop2, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 254)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(931, 270)
        Me.TableLayoutPanel2.TabIndex = 255
        '
        'gpbStop_reason_divide_stop1
        '
        Me.gpbStop_reason_divide_stop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblDivide_stop_reason_start_time1_date)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblDivide_stop_reason_end_time1_date)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.txtSplit_stop_reason_search_stop_code_1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblDivide_stop_reason_end_time1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.txtSplit_stop_reason_search_stop_group_1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblDivide_stop_reason_start_time1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.Label2)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblStop_reason_divide_stop1_percentage)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.btnSplit_stop_reason_search_stop_code_1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblStop_reason_divide_stop_reason_1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.btnSplit_stop_reason_search_stop_group_1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblStop_reason_divide_group_1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.cmbStop_reason_divide_stopreason1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblStop_reason_divide_total_time1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.cmbStop_reason_divide_group_stop1)
        Me.gpbStop_reason_divide_stop1.Controls.Add(Me.lblStop_reason_divide_stop1)
        Me.gpbStop_reason_divide_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbStop_reason_divide_stop1.Location = New System.Drawing.Point(3, 3)
        Me.gpbStop_reason_divide_stop1.Name = "gpbStop_reason_divide_stop1"
        Me.gpbStop_reason_divide_stop1.Size = New System.Drawing.Size(459, 264)
        Me.gpbStop_reason_divide_stop1.TabIndex = 98
        Me.gpbStop_reason_divide_stop1.TabStop = False
        '
        'lblDivide_stop_reason_start_time1_date
        '
        Me.lblDivide_stop_reason_start_time1_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_start_time1_date.Location = New System.Drawing.Point(157, 59)
        Me.lblDivide_stop_reason_start_time1_date.Name = "lblDivide_stop_reason_start_time1_date"
        Me.lblDivide_stop_reason_start_time1_date.Size = New System.Drawing.Size(273, 20)
        Me.lblDivide_stop_reason_start_time1_date.TabIndex = 82
        Me.lblDivide_stop_reason_start_time1_date.Text = "2012-12-20 13:19"
        '
        'lblDivide_stop_reason_end_time1_date
        '
        Me.lblDivide_stop_reason_end_time1_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_end_time1_date.Location = New System.Drawing.Point(158, 79)
        Me.lblDivide_stop_reason_end_time1_date.Name = "lblDivide_stop_reason_end_time1_date"
        Me.lblDivide_stop_reason_end_time1_date.Size = New System.Drawing.Size(273, 20)
        Me.lblDivide_stop_reason_end_time1_date.TabIndex = 83
        Me.lblDivide_stop_reason_end_time1_date.Text = "2012-12-20 15:19"
        '
        'txtSplit_stop_reason_search_stop_code_1
        '
        Me.txtSplit_stop_reason_search_stop_code_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSplit_stop_reason_search_stop_code_1.Enabled = False
        Me.txtSplit_stop_reason_search_stop_code_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplit_stop_reason_search_stop_code_1.Location = New System.Drawing.Point(333, 119)
        Me.txtSplit_stop_reason_search_stop_code_1.MaxLength = 30
        Me.txtSplit_stop_reason_search_stop_code_1.Name = "txtSplit_stop_reason_search_stop_code_1"
        Me.txtSplit_stop_reason_search_stop_code_1.Size = New System.Drawing.Size(383, 35)
        Me.txtSplit_stop_reason_search_stop_code_1.TabIndex = 252
        Me.txtSplit_stop_reason_search_stop_code_1.Text = "Stopporsak"
        '
        'lblDivide_stop_reason_end_time1
        '
        Me.lblDivide_stop_reason_end_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_end_time1.Location = New System.Drawing.Point(6, 79)
        Me.lblDivide_stop_reason_end_time1.Name = "lblDivide_stop_reason_end_time1"
        Me.lblDivide_stop_reason_end_time1.Size = New System.Drawing.Size(153, 20)
        Me.lblDivide_stop_reason_end_time1.TabIndex = 81
        Me.lblDivide_stop_reason_end_time1.Text = "Sluttid stopp 1 :"
        '
        'txtSplit_stop_reason_search_stop_group_1
        '
        Me.txtSplit_stop_reason_search_stop_group_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSplit_stop_reason_search_stop_group_1.Enabled = False
        Me.txtSplit_stop_reason_search_stop_group_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplit_stop_reason_search_stop_group_1.Location = New System.Drawing.Point(333, 69)
        Me.txtSplit_stop_reason_search_stop_group_1.MaxLength = 30
        Me.txtSplit_stop_reason_search_stop_group_1.Name = "txtSplit_stop_reason_search_stop_group_1"
        Me.txtSplit_stop_reason_search_stop_group_1.Size = New System.Drawing.Size(383, 35)
        Me.txtSplit_stop_reason_search_stop_group_1.TabIndex = 251
        Me.txtSplit_stop_reason_search_stop_group_1.Text = "Stopporsaksgrupp"
        '
        'lblDivide_stop_reason_start_time1
        '
        Me.lblDivide_stop_reason_start_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_start_time1.Location = New System.Drawing.Point(6, 59)
        Me.lblDivide_stop_reason_start_time1.Name = "lblDivide_stop_reason_start_time1"
        Me.lblDivide_stop_reason_start_time1.Size = New System.Drawing.Size(146, 20)
        Me.lblDivide_stop_reason_start_time1.TabIndex = 80
        Me.lblDivide_stop_reason_start_time1.Text = "Starttid stopp 1 :"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(436, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 20)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStop_reason_divide_stop1_percentage
        '
        Me.lblStop_reason_divide_stop1_percentage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStop_reason_divide_stop1_percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_stop1_percentage.Location = New System.Drawing.Point(375, 19)
        Me.lblStop_reason_divide_stop1_percentage.Name = "lblStop_reason_divide_stop1_percentage"
        Me.lblStop_reason_divide_stop1_percentage.Size = New System.Drawing.Size(55, 20)
        Me.lblStop_reason_divide_stop1_percentage.TabIndex = 78
        Me.lblStop_reason_divide_stop1_percentage.Text = "50"
        Me.lblStop_reason_divide_stop1_percentage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSplit_stop_reason_search_stop_code_1
        '
        Me.btnSplit_stop_reason_search_stop_code_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSplit_stop_reason_search_stop_code_1.Image = CType(resources.GetObject("btnSplit_stop_reason_search_stop_code_1.Image"), System.Drawing.Image)
        Me.btnSplit_stop_reason_search_stop_code_1.Location = New System.Drawing.Point(283, 119)
        Me.btnSplit_stop_reason_search_stop_code_1.Name = "btnSplit_stop_reason_search_stop_code_1"
        Me.btnSplit_stop_reason_search_stop_code_1.Size = New System.Drawing.Size(35, 35)
        Me.btnSplit_stop_reason_search_stop_code_1.TabIndex = 248
        Me.btnSplit_stop_reason_search_stop_code_1.Text = "?"
        Me.btnSplit_stop_reason_search_stop_code_1.UseVisualStyleBackColor = True
        '
        'lblStop_reason_divide_stop_reason_1
        '
        Me.lblStop_reason_divide_stop_reason_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_stop_reason_1.Location = New System.Drawing.Point(6, 200)
        Me.lblStop_reason_divide_stop_reason_1.Name = "lblStop_reason_divide_stop_reason_1"
        Me.lblStop_reason_divide_stop_reason_1.Size = New System.Drawing.Size(273, 20)
        Me.lblStop_reason_divide_stop_reason_1.TabIndex = 77
        Me.lblStop_reason_divide_stop_reason_1.Text = "Stopporsak"
        '
        'btnSplit_stop_reason_search_stop_group_1
        '
        Me.btnSplit_stop_reason_search_stop_group_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSplit_stop_reason_search_stop_group_1.Image = CType(resources.GetObject("btnSplit_stop_reason_search_stop_group_1.Image"), System.Drawing.Image)
        Me.btnSplit_stop_reason_search_stop_group_1.Location = New System.Drawing.Point(283, 69)
        Me.btnSplit_stop_reason_search_stop_group_1.Name = "btnSplit_stop_reason_search_stop_group_1"
        Me.btnSplit_stop_reason_search_stop_group_1.Size = New System.Drawing.Size(35, 35)
        Me.btnSplit_stop_reason_search_stop_group_1.TabIndex = 247
        Me.btnSplit_stop_reason_search_stop_group_1.Text = "?"
        Me.btnSplit_stop_reason_search_stop_group_1.UseVisualStyleBackColor = True
        '
        'lblStop_reason_divide_group_1
        '
        Me.lblStop_reason_divide_group_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_group_1.Location = New System.Drawing.Point(6, 132)
        Me.lblStop_reason_divide_group_1.Name = "lblStop_reason_divide_group_1"
        Me.lblStop_reason_divide_group_1.Size = New System.Drawing.Size(273, 20)
        Me.lblStop_reason_divide_group_1.TabIndex = 76
        Me.lblStop_reason_divide_group_1.Text = "Stopporsaksgrupp"
        '
        'cmbStop_reason_divide_stopreason1
        '
        Me.cmbStop_reason_divide_stopreason1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbStop_reason_divide_stopreason1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_divide_stopreason1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStop_reason_divide_stopreason1.FormattingEnabled = True
        Me.cmbStop_reason_divide_stopreason1.Location = New System.Drawing.Point(9, 223)
        Me.cmbStop_reason_divide_stopreason1.Name = "cmbStop_reason_divide_stopreason1"
        Me.cmbStop_reason_divide_stopreason1.Size = New System.Drawing.Size(444, 33)
        Me.cmbStop_reason_divide_stopreason1.TabIndex = 75
        '
        'lblStop_reason_divide_total_time1
        '
        Me.lblStop_reason_divide_total_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_total_time1.Location = New System.Drawing.Point(6, 39)
        Me.lblStop_reason_divide_total_time1.Name = "lblStop_reason_divide_total_time1"
        Me.lblStop_reason_divide_total_time1.Size = New System.Drawing.Size(451, 20)
        Me.lblStop_reason_divide_total_time1.TabIndex = 74
        Me.lblStop_reason_divide_total_time1.Text = "Ungefärlig tid för stopporsak 1 : 3,45 timmar"
        '
        'cmbStop_reason_divide_group_stop1
        '
        Me.cmbStop_reason_divide_group_stop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbStop_reason_divide_group_stop1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_divide_group_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.cmbStop_reason_divide_group_stop1.FormattingEnabled = True
        Me.cmbStop_reason_divide_group_stop1.Location = New System.Drawing.Point(9, 155)
        Me.cmbStop_reason_divide_group_stop1.Name = "cmbStop_reason_divide_group_stop1"
        Me.cmbStop_reason_divide_group_stop1.Size = New System.Drawing.Size(444, 33)
        Me.cmbStop_reason_divide_group_stop1.TabIndex = 73
        '
        'lblStop_reason_divide_stop1
        '
        Me.lblStop_reason_divide_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_stop1.Location = New System.Drawing.Point(6, 19)
        Me.lblStop_reason_divide_stop1.Name = "lblStop_reason_divide_stop1"
        Me.lblStop_reason_divide_stop1.Size = New System.Drawing.Size(273, 20)
        Me.lblStop_reason_divide_stop1.TabIndex = 72
        Me.lblStop_reason_divide_stop1.Text = "Stopporsak 1"
        '
        'gpbStop_reason_divide_stop2
        '
        Me.gpbStop_reason_divide_stop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.txtSplit_stop_reason_search_stop_code_2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblDivide_stop_reason_end_time2_date)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.txtSplit_stop_reason_search_stop_group_2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblDivide_stop_reason_start_time2_date)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.btnSplit_stop_reason_search_stop_code_2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblDivide_stop_reason_end_time2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.btnSplit_stop_reason_search_stop_group_2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblDivide_stop_reason_start_time2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.Label3)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblStop_reason_divide_stop2_percentage)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblStop_reason_divide_stop_reason_2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.cmbStop_reason_divide_stopreason2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblStop_reason_divide_group_2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblStop_reason_divide_total_time2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.cmbStop_reason_divide_group_stop2)
        Me.gpbStop_reason_divide_stop2.Controls.Add(Me.lblStop_reason_divide_stop2)
        Me.gpbStop_reason_divide_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbStop_reason_divide_stop2.Location = New System.Drawing.Point(468, 3)
        Me.gpbStop_reason_divide_stop2.Name = "gpbStop_reason_divide_stop2"
        Me.gpbStop_reason_divide_stop2.Size = New System.Drawing.Size(460, 264)
        Me.gpbStop_reason_divide_stop2.TabIndex = 99
        Me.gpbStop_reason_divide_stop2.TabStop = False
        '
        'txtSplit_stop_reason_search_stop_code_2
        '
        Me.txtSplit_stop_reason_search_stop_code_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSplit_stop_reason_search_stop_code_2.Enabled = False
        Me.txtSplit_stop_reason_search_stop_code_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplit_stop_reason_search_stop_code_2.Location = New System.Drawing.Point(347, 109)
        Me.txtSplit_stop_reason_search_stop_code_2.MaxLength = 30
        Me.txtSplit_stop_reason_search_stop_code_2.Name = "txtSplit_stop_reason_search_stop_code_2"
        Me.txtSplit_stop_reason_search_stop_code_2.Size = New System.Drawing.Size(383, 35)
        Me.txtSplit_stop_reason_search_stop_code_2.TabIndex = 254
        Me.txtSplit_stop_reason_search_stop_code_2.Text = "Stopporsak"
        '
        'lblDivide_stop_reason_end_time2_date
        '
        Me.lblDivide_stop_reason_end_time2_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_end_time2_date.Location = New System.Drawing.Point(132, 79)
        Me.lblDivide_stop_reason_end_time2_date.Name = "lblDivide_stop_reason_end_time2_date"
        Me.lblDivide_stop_reason_end_time2_date.Size = New System.Drawing.Size(273, 20)
        Me.lblDivide_stop_reason_end_time2_date.TabIndex = 85
        Me.lblDivide_stop_reason_end_time2_date.Text = "2012-12-20 15:19"
        '
        'txtSplit_stop_reason_search_stop_group_2
        '
        Me.txtSplit_stop_reason_search_stop_group_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSplit_stop_reason_search_stop_group_2.Enabled = False
        Me.txtSplit_stop_reason_search_stop_group_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplit_stop_reason_search_stop_group_2.Location = New System.Drawing.Point(347, 59)
        Me.txtSplit_stop_reason_search_stop_group_2.MaxLength = 30
        Me.txtSplit_stop_reason_search_stop_group_2.Name = "txtSplit_stop_reason_search_stop_group_2"
        Me.txtSplit_stop_reason_search_stop_group_2.Size = New System.Drawing.Size(383, 35)
        Me.txtSplit_stop_reason_search_stop_group_2.TabIndex = 253
        Me.txtSplit_stop_reason_search_stop_group_2.Text = "Stopporsaksgrupp"
        '
        'lblDivide_stop_reason_start_time2_date
        '
        Me.lblDivide_stop_reason_start_time2_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_start_time2_date.Location = New System.Drawing.Point(132, 59)
        Me.lblDivide_stop_reason_start_time2_date.Name = "lblDivide_stop_reason_start_time2_date"
        Me.lblDivide_stop_reason_start_time2_date.Size = New System.Drawing.Size(273, 20)
        Me.lblDivide_stop_reason_start_time2_date.TabIndex = 84
        Me.lblDivide_stop_reason_start_time2_date.Text = "2012-12-20 15:19"
        '
        'btnSplit_stop_reason_search_stop_code_2
        '
        Me.btnSplit_stop_reason_search_stop_code_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSplit_stop_reason_search_stop_code_2.Image = CType(resources.GetObject("btnSplit_stop_reason_search_stop_code_2.Image"), System.Drawing.Image)
        Me.btnSplit_stop_reason_search_stop_code_2.Location = New System.Drawing.Point(306, 109)
        Me.btnSplit_stop_reason_search_stop_code_2.Name = "btnSplit_stop_reason_search_stop_code_2"
        Me.btnSplit_stop_reason_search_stop_code_2.Size = New System.Drawing.Size(35, 35)
        Me.btnSplit_stop_reason_search_stop_code_2.TabIndex = 250
        Me.btnSplit_stop_reason_search_stop_code_2.Text = "?"
        Me.btnSplit_stop_reason_search_stop_code_2.UseVisualStyleBackColor = True
        '
        'lblDivide_stop_reason_end_time2
        '
        Me.lblDivide_stop_reason_end_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_end_time2.Location = New System.Drawing.Point(6, 79)
        Me.lblDivide_stop_reason_end_time2.Name = "lblDivide_stop_reason_end_time2"
        Me.lblDivide_stop_reason_end_time2.Size = New System.Drawing.Size(131, 20)
        Me.lblDivide_stop_reason_end_time2.TabIndex = 83
        Me.lblDivide_stop_reason_end_time2.Text = "Sluttid stopp 2 :"
        '
        'btnSplit_stop_reason_search_stop_group_2
        '
        Me.btnSplit_stop_reason_search_stop_group_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSplit_stop_reason_search_stop_group_2.Image = CType(resources.GetObject("btnSplit_stop_reason_search_stop_group_2.Image"), System.Drawing.Image)
        Me.btnSplit_stop_reason_search_stop_group_2.Location = New System.Drawing.Point(306, 59)
        Me.btnSplit_stop_reason_search_stop_group_2.Name = "btnSplit_stop_reason_search_stop_group_2"
        Me.btnSplit_stop_reason_search_stop_group_2.Size = New System.Drawing.Size(35, 35)
        Me.btnSplit_stop_reason_search_stop_group_2.TabIndex = 249
        Me.btnSplit_stop_reason_search_stop_group_2.Text = "?"
        Me.btnSplit_stop_reason_search_stop_group_2.UseVisualStyleBackColor = True
        '
        'lblDivide_stop_reason_start_time2
        '
        Me.lblDivide_stop_reason_start_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivide_stop_reason_start_time2.Location = New System.Drawing.Point(6, 59)
        Me.lblDivide_stop_reason_start_time2.Name = "lblDivide_stop_reason_start_time2"
        Me.lblDivide_stop_reason_start_time2.Size = New System.Drawing.Size(131, 20)
        Me.lblDivide_stop_reason_start_time2.TabIndex = 82
        Me.lblDivide_stop_reason_start_time2.Text = "Starttid stopp 2 :"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(433, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 20)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStop_reason_divide_stop2_percentage
        '
        Me.lblStop_reason_divide_stop2_percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_stop2_percentage.Location = New System.Drawing.Point(376, 19)
        Me.lblStop_reason_divide_stop2_percentage.Name = "lblStop_reason_divide_stop2_percentage"
        Me.lblStop_reason_divide_stop2_percentage.Size = New System.Drawing.Size(51, 20)
        Me.lblStop_reason_divide_stop2_percentage.TabIndex = 80
        Me.lblStop_reason_divide_stop2_percentage.Text = "50"
        Me.lblStop_reason_divide_stop2_percentage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_reason_divide_stop_reason_2
        '
        Me.lblStop_reason_divide_stop_reason_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_stop_reason_2.Location = New System.Drawing.Point(3, 200)
        Me.lblStop_reason_divide_stop_reason_2.Name = "lblStop_reason_divide_stop_reason_2"
        Me.lblStop_reason_divide_stop_reason_2.Size = New System.Drawing.Size(273, 20)
        Me.lblStop_reason_divide_stop_reason_2.TabIndex = 79
        Me.lblStop_reason_divide_stop_reason_2.Text = "Stopporsak"
        '
        'cmbStop_reason_divide_stopreason2
        '
        Me.cmbStop_reason_divide_stopreason2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbStop_reason_divide_stopreason2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_divide_stopreason2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStop_reason_divide_stopreason2.FormattingEnabled = True
        Me.cmbStop_reason_divide_stopreason2.Location = New System.Drawing.Point(6, 223)
        Me.cmbStop_reason_divide_stopreason2.Name = "cmbStop_reason_divide_stopreason2"
        Me.cmbStop_reason_divide_stopreason2.Size = New System.Drawing.Size(453, 33)
        Me.cmbStop_reason_divide_stopreason2.TabIndex = 78
        '
        'lblStop_reason_divide_group_2
        '
        Me.lblStop_reason_divide_group_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_group_2.Location = New System.Drawing.Point(6, 132)
        Me.lblStop_reason_divide_group_2.Name = "lblStop_reason_divide_group_2"
        Me.lblStop_reason_divide_group_2.Size = New System.Drawing.Size(273, 20)
        Me.lblStop_reason_divide_group_2.TabIndex = 77
        Me.lblStop_reason_divide_group_2.Text = "Stopporsaksgrupp"
        '
        'lblStop_reason_divide_total_time2
        '
        Me.lblStop_reason_divide_total_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_total_time2.Location = New System.Drawing.Point(6, 39)
        Me.lblStop_reason_divide_total_time2.Name = "lblStop_reason_divide_total_time2"
        Me.lblStop_reason_divide_total_time2.Size = New System.Drawing.Size(452, 20)
        Me.lblStop_reason_divide_total_time2.TabIndex = 75
        Me.lblStop_reason_divide_total_time2.Text = "Ungefärlig tid för stopporsak 2 : 3,45 timmar"
        '
        'cmbStop_reason_divide_group_stop2
        '
        Me.cmbStop_reason_divide_group_stop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbStop_reason_divide_group_stop2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop_reason_divide_group_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.cmbStop_reason_divide_group_stop2.FormattingEnabled = True
        Me.cmbStop_reason_divide_group_stop2.Location = New System.Drawing.Point(6, 155)
        Me.cmbStop_reason_divide_group_stop2.Name = "cmbStop_reason_divide_group_stop2"
        Me.cmbStop_reason_divide_group_stop2.Size = New System.Drawing.Size(453, 33)
        Me.cmbStop_reason_divide_group_stop2.TabIndex = 73
        '
        'lblStop_reason_divide_stop2
        '
        Me.lblStop_reason_divide_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_divide_stop2.Location = New System.Drawing.Point(6, 19)
        Me.lblStop_reason_divide_stop2.Name = "lblStop_reason_divide_stop2"
        Me.lblStop_reason_divide_stop2.Size = New System.Drawing.Size(308, 20)
        Me.lblStop_reason_divide_stop2.TabIndex = 72
        Me.lblStop_reason_divide_stop2.Text = "Stopporsak 2"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 70)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(931, 169)
        Me.TableLayoutPanel1.TabIndex = 101
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_stop_code_end)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_stop_code_start)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_stop_code_desc)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_end)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_start)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_stop_code)
        Me.GroupBox1.Controls.Add(Me.lblChosen_stop_reason_header)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(925, 163)
        Me.GroupBox1.TabIndex = 100
        Me.GroupBox1.TabStop = False
        '
        'lblChosen_stop_reason_stop_code_end
        '
        Me.lblChosen_stop_reason_stop_code_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_stop_code_end.Location = New System.Drawing.Point(145, 116)
        Me.lblChosen_stop_reason_stop_code_end.Name = "lblChosen_stop_reason_stop_code_end"
        Me.lblChosen_stop_reason_stop_code_end.Size = New System.Drawing.Size(603, 20)
        Me.lblChosen_stop_reason_stop_code_end.TabIndex = 79
        Me.lblChosen_stop_reason_stop_code_end.Text = "2012-12-18 17:19"
        '
        'lblChosen_stop_reason_stop_code_start
        '
        Me.lblChosen_stop_reason_stop_code_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_stop_code_start.Location = New System.Drawing.Point(145, 87)
        Me.lblChosen_stop_reason_stop_code_start.Name = "lblChosen_stop_reason_stop_code_start"
        Me.lblChosen_stop_reason_stop_code_start.Size = New System.Drawing.Size(603, 20)
        Me.lblChosen_stop_reason_stop_code_start.TabIndex = 78
        Me.lblChosen_stop_reason_stop_code_start.Text = "2012-12-18 13:19"
        '
        'lblChosen_stop_reason_stop_code_desc
        '
        Me.lblChosen_stop_reason_stop_code_desc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_stop_code_desc.Location = New System.Drawing.Point(145, 57)
        Me.lblChosen_stop_reason_stop_code_desc.Name = "lblChosen_stop_reason_stop_code_desc"
        Me.lblChosen_stop_reason_stop_code_desc.Size = New System.Drawing.Size(603, 20)
        Me.lblChosen_stop_reason_stop_code_desc.TabIndex = 77
        Me.lblChosen_stop_reason_stop_code_desc.Text = "Stopporsak i klartext"
        '
        'lblChosen_stop_reason_end
        '
        Me.lblChosen_stop_reason_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_end.Location = New System.Drawing.Point(6, 116)
        Me.lblChosen_stop_reason_end.Name = "lblChosen_stop_reason_end"
        Me.lblChosen_stop_reason_end.Size = New System.Drawing.Size(107, 20)
        Me.lblChosen_stop_reason_end.TabIndex = 76
        Me.lblChosen_stop_reason_end.Text = "Stopp start :"
        '
        'lblChosen_stop_reason_start
        '
        Me.lblChosen_stop_reason_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_start.Location = New System.Drawing.Point(6, 87)
        Me.lblChosen_stop_reason_start.Name = "lblChosen_stop_reason_start"
        Me.lblChosen_stop_reason_start.Size = New System.Drawing.Size(107, 20)
        Me.lblChosen_stop_reason_start.TabIndex = 75
        Me.lblChosen_stop_reason_start.Text = "Stopp start :"
        '
        'lblChosen_stop_reason_stop_code
        '
        Me.lblChosen_stop_reason_stop_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_stop_code.Location = New System.Drawing.Point(6, 57)
        Me.lblChosen_stop_reason_stop_code.Name = "lblChosen_stop_reason_stop_code"
        Me.lblChosen_stop_reason_stop_code.Size = New System.Drawing.Size(107, 20)
        Me.lblChosen_stop_reason_stop_code.TabIndex = 74
        Me.lblChosen_stop_reason_stop_code.Text = "Stoppkod"
        '
        'lblChosen_stop_reason_header
        '
        Me.lblChosen_stop_reason_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChosen_stop_reason_header.Location = New System.Drawing.Point(6, 19)
        Me.lblChosen_stop_reason_header.Name = "lblChosen_stop_reason_header"
        Me.lblChosen_stop_reason_header.Size = New System.Drawing.Size(398, 20)
        Me.lblChosen_stop_reason_header.TabIndex = 72
        Me.lblChosen_stop_reason_header.Text = "Vald stopporsak att dela:"
        '
        'trbStop_reason_divide
        '
        Me.trbStop_reason_divide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trbStop_reason_divide.Location = New System.Drawing.Point(6, 19)
        Me.trbStop_reason_divide.Maximum = 100
        Me.trbStop_reason_divide.Name = "trbStop_reason_divide"
        Me.trbStop_reason_divide.Size = New System.Drawing.Size(933, 45)
        Me.trbStop_reason_divide.TabIndex = 82
        Me.trbStop_reason_divide.Value = 50
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnCancel.Location = New System.Drawing.Point(538, 18)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(134, 33)
        Me.btnCancel.TabIndex = 99
        Me.btnCancel.Text = "Avbryt"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.29137!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.83168!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.87695!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.pbBig_left, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pbBig_right, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pbSmall_right, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pbSmall_left, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSplit_stop_reason, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnCancel, 4, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(25, 626)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(948, 54)
        Me.TableLayoutPanel3.TabIndex = 100
        '
        'pbBig_left
        '
        Me.pbBig_left.Image = CType(resources.GetObject("pbBig_left.Image"), System.Drawing.Image)
        Me.pbBig_left.Location = New System.Drawing.Point(3, 3)
        Me.pbBig_left.Name = "pbBig_left"
        Me.pbBig_left.Size = New System.Drawing.Size(54, 48)
        Me.pbBig_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbBig_left.TabIndex = 95
        Me.pbBig_left.TabStop = False
        '
        'pbBig_right
        '
        Me.pbBig_right.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBig_right.Image = CType(resources.GetObject("pbBig_right.Image"), System.Drawing.Image)
        Me.pbBig_right.Location = New System.Drawing.Point(890, 3)
        Me.pbBig_right.Name = "pbBig_right"
        Me.pbBig_right.Size = New System.Drawing.Size(55, 48)
        Me.pbBig_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbBig_right.TabIndex = 97
        Me.pbBig_right.TabStop = False
        '
        'pbSmall_right
        '
        Me.pbSmall_right.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSmall_right.Image = CType(resources.GetObject("pbSmall_right.Image"), System.Drawing.Image)
        Me.pbSmall_right.Location = New System.Drawing.Point(825, 3)
        Me.pbSmall_right.Name = "pbSmall_right"
        Me.pbSmall_right.Size = New System.Drawing.Size(54, 48)
        Me.pbSmall_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSmall_right.TabIndex = 98
        Me.pbSmall_right.TabStop = False
        '
        'pbSmall_left
        '
        Me.pbSmall_left.Image = CType(resources.GetObject("pbSmall_left.Image"), System.Drawing.Image)
        Me.pbSmall_left.Location = New System.Drawing.Point(63, 3)
        Me.pbSmall_left.Name = "pbSmall_left"
        Me.pbSmall_left.Size = New System.Drawing.Size(54, 48)
        Me.pbSmall_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSmall_left.TabIndex = 96
        Me.pbSmall_left.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(822, -14)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(151, 48)
        Me.picLogga.TabIndex = 84
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(-2, -4)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(975, 38)
        Me.picBackground.TabIndex = 13
        Me.picBackground.TabStop = False
        '
        'frmSplit_stop_reason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(976, 797)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.gpbStop_reason_divide)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.Controls.Add(Me.gpbStop_reason_divide_head)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSplit_stop_reason"
        Me.Text = "frmSplit_stop_reason"
        Me.gpbStop_reason_divide_head.ResumeLayout(False)
        Me.gpbStop_reason_divide_head.PerformLayout()
        CType(Me.picStop_reason_divide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbStop_reason_divide.ResumeLayout(False)
        Me.gpbStop_reason_divide.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.gpbStop_reason_divide_stop1.ResumeLayout(False)
        Me.gpbStop_reason_divide_stop1.PerformLayout()
        Me.gpbStop_reason_divide_stop2.ResumeLayout(False)
        Me.gpbStop_reason_divide_stop2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.trbStop_reason_divide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.pbBig_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBig_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSmall_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSmall_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSplit_stop_reason As System.Windows.Forms.Button
    Friend WithEvents gpbStop_reason_divide_head As System.Windows.Forms.GroupBox
    Friend WithEvents picStop_reason_divide As System.Windows.Forms.PictureBox
    Friend WithEvents lblStop_reason_divide As System.Windows.Forms.Label
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents gpbStop_reason_divide As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblChosen_stop_reason_end As System.Windows.Forms.Label
    Friend WithEvents lblChosen_stop_reason_start As System.Windows.Forms.Label
    Friend WithEvents lblChosen_stop_reason_stop_code As System.Windows.Forms.Label
    Friend WithEvents lblChosen_stop_reason_header As System.Windows.Forms.Label
    Friend WithEvents gpbStop_reason_divide_stop2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStop_reason_divide_stop_reason_2 As System.Windows.Forms.Label
    Friend WithEvents cmbStop_reason_divide_stopreason2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblStop_reason_divide_group_2 As System.Windows.Forms.Label
    Friend WithEvents lblStop_reason_divide_total_time2 As System.Windows.Forms.Label
    Friend WithEvents cmbStop_reason_divide_group_stop2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblStop_reason_divide_stop2 As System.Windows.Forms.Label
    Friend WithEvents gpbStop_reason_divide_stop1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStop_reason_divide_stop_reason_1 As System.Windows.Forms.Label
    Friend WithEvents lblStop_reason_divide_group_1 As System.Windows.Forms.Label
    Friend WithEvents cmbStop_reason_divide_stopreason1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblStop_reason_divide_total_time1 As System.Windows.Forms.Label
    Friend WithEvents cmbStop_reason_divide_group_stop1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblStop_reason_divide_stop1 As System.Windows.Forms.Label
    Friend WithEvents trbStop_reason_divide As System.Windows.Forms.TrackBar
    Friend WithEvents pbBig_left As System.Windows.Forms.PictureBox
    Friend WithEvents pbSmall_left As System.Windows.Forms.PictureBox
    Friend WithEvents pbBig_right As System.Windows.Forms.PictureBox
    Friend WithEvents pbSmall_right As System.Windows.Forms.PictureBox
    Friend WithEvents lblChosen_stop_reason_stop_code_end As System.Windows.Forms.Label
    Friend WithEvents lblChosen_stop_reason_stop_code_start As System.Windows.Forms.Label
    Friend WithEvents lblChosen_stop_reason_stop_code_desc As System.Windows.Forms.Label
    Friend WithEvents lblStop_reason_divide_stop2_percentage As System.Windows.Forms.Label
    Friend WithEvents lblStop_reason_divide_stop1_percentage As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSplit_stop_reason_search_stop_group_1 As System.Windows.Forms.Button
    Friend WithEvents btnSplit_stop_reason_search_stop_code_1 As System.Windows.Forms.Button
    Friend WithEvents btnSplit_stop_reason_search_stop_group_2 As System.Windows.Forms.Button
    Friend WithEvents btnSplit_stop_reason_search_stop_code_2 As System.Windows.Forms.Button
    Friend WithEvents txtSplit_stop_reason_search_stop_group_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSplit_stop_reason_search_stop_code_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSplit_stop_reason_search_stop_group_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSplit_stop_reason_search_stop_code_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDivide_stop_reason_end_time2_date As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_start_time2_date As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_end_time2 As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_start_time2 As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_end_time1_date As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_start_time1_date As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_end_time1 As System.Windows.Forms.Label
    Friend WithEvents lblDivide_stop_reason_start_time1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
End Class
