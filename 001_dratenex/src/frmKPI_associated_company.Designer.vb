<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKPI_associated_company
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
        Me.gpbKPI_associated_company = New System.Windows.Forms.GroupBox()
        Me.lblAssociated_company_value = New System.Windows.Forms.Label()
        Me.txtAssociated_company_value = New System.Windows.Forms.TextBox()
        Me.lblAssociated_company_20 = New System.Windows.Forms.Label()
        Me.btnAssociated_company_ok = New System.Windows.Forms.Button()
        Me.cbxAssociated_company_20 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_19 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_19 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_18 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_18 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_17 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_17 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_16 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_16 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_15 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_15 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_14 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_14 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_13 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_13 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_12 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_12 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_11 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_11 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_10 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_10 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_9 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_9 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_8 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_8 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_7 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_7 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_6 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_6 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_5 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_5 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_4 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_4 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_3 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_3 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_2 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_2 = New System.Windows.Forms.CheckBox()
        Me.lblAssociated_company_1 = New System.Windows.Forms.Label()
        Me.cbxAssociated_company_1 = New System.Windows.Forms.CheckBox()
        Me.btnAssociated_company_cancel = New System.Windows.Forms.Button()
        Me.lblChoose_all = New System.Windows.Forms.Label()
        Me.cbxChoose_all = New System.Windows.Forms.CheckBox()
        Me.gpbKPI_associated_company.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbKPI_associated_company
        '
        Me.gpbKPI_associated_company.Controls.Add(Me.lblChoose_all)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxChoose_all)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_value)
        Me.gpbKPI_associated_company.Controls.Add(Me.txtAssociated_company_value)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_20)
        Me.gpbKPI_associated_company.Controls.Add(Me.btnAssociated_company_ok)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_20)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_19)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_19)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_18)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_18)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_17)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_17)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_16)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_16)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_15)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_15)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_14)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_14)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_13)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_13)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_12)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_12)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_11)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_11)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_10)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_10)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_9)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_9)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_8)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_8)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_7)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_7)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_6)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_6)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_5)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_5)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_4)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_4)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_3)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_3)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_2)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_2)
        Me.gpbKPI_associated_company.Controls.Add(Me.lblAssociated_company_1)
        Me.gpbKPI_associated_company.Controls.Add(Me.cbxAssociated_company_1)
        Me.gpbKPI_associated_company.Location = New System.Drawing.Point(1, 0)
        Me.gpbKPI_associated_company.Name = "gpbKPI_associated_company"
        Me.gpbKPI_associated_company.Size = New System.Drawing.Size(358, 291)
        Me.gpbKPI_associated_company.TabIndex = 0
        Me.gpbKPI_associated_company.TabStop = False
        Me.gpbKPI_associated_company.Text = "Choose associated company"
        '
        'lblAssociated_company_value
        '
        Me.lblAssociated_company_value.Location = New System.Drawing.Point(11, 232)
        Me.lblAssociated_company_value.Name = "lblAssociated_company_value"
        Me.lblAssociated_company_value.Size = New System.Drawing.Size(98, 13)
        Me.lblAssociated_company_value.TabIndex = 167
        Me.lblAssociated_company_value.Text = "Number of value"
        '
        'txtAssociated_company_value
        '
        Me.txtAssociated_company_value.Location = New System.Drawing.Point(115, 229)
        Me.txtAssociated_company_value.Name = "txtAssociated_company_value"
        Me.txtAssociated_company_value.Size = New System.Drawing.Size(100, 20)
        Me.txtAssociated_company_value.TabIndex = 166
        '
        'lblAssociated_company_20
        '
        Me.lblAssociated_company_20.AutoSize = True
        Me.lblAssociated_company_20.Location = New System.Drawing.Point(198, 205)
        Me.lblAssociated_company_20.Name = "lblAssociated_company_20"
        Me.lblAssociated_company_20.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_20.TabIndex = 39
        Me.lblAssociated_company_20.Text = "Company name"
        '
        'btnAssociated_company_ok
        '
        Me.btnAssociated_company_ok.Location = New System.Drawing.Point(149, 255)
        Me.btnAssociated_company_ok.Name = "btnAssociated_company_ok"
        Me.btnAssociated_company_ok.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_ok.TabIndex = 165
        Me.btnAssociated_company_ok.Text = "OK"
        Me.btnAssociated_company_ok.UseVisualStyleBackColor = True
        '
        'cbxAssociated_company_20
        '
        Me.cbxAssociated_company_20.AutoSize = True
        Me.cbxAssociated_company_20.Location = New System.Drawing.Point(336, 205)
        Me.cbxAssociated_company_20.Name = "cbxAssociated_company_20"
        Me.cbxAssociated_company_20.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_20.TabIndex = 38
        Me.cbxAssociated_company_20.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_19
        '
        Me.lblAssociated_company_19.AutoSize = True
        Me.lblAssociated_company_19.Location = New System.Drawing.Point(198, 185)
        Me.lblAssociated_company_19.Name = "lblAssociated_company_19"
        Me.lblAssociated_company_19.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_19.TabIndex = 37
        Me.lblAssociated_company_19.Text = "Company name"
        '
        'cbxAssociated_company_19
        '
        Me.cbxAssociated_company_19.AutoSize = True
        Me.cbxAssociated_company_19.Location = New System.Drawing.Point(336, 185)
        Me.cbxAssociated_company_19.Name = "cbxAssociated_company_19"
        Me.cbxAssociated_company_19.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_19.TabIndex = 36
        Me.cbxAssociated_company_19.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_18
        '
        Me.lblAssociated_company_18.AutoSize = True
        Me.lblAssociated_company_18.Location = New System.Drawing.Point(198, 165)
        Me.lblAssociated_company_18.Name = "lblAssociated_company_18"
        Me.lblAssociated_company_18.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_18.TabIndex = 35
        Me.lblAssociated_company_18.Text = "Company name"
        '
        'cbxAssociated_company_18
        '
        Me.cbxAssociated_company_18.AutoSize = True
        Me.cbxAssociated_company_18.Location = New System.Drawing.Point(336, 165)
        Me.cbxAssociated_company_18.Name = "cbxAssociated_company_18"
        Me.cbxAssociated_company_18.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_18.TabIndex = 34
        Me.cbxAssociated_company_18.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_17
        '
        Me.lblAssociated_company_17.AutoSize = True
        Me.lblAssociated_company_17.Location = New System.Drawing.Point(198, 145)
        Me.lblAssociated_company_17.Name = "lblAssociated_company_17"
        Me.lblAssociated_company_17.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_17.TabIndex = 33
        Me.lblAssociated_company_17.Text = "Company name"
        '
        'cbxAssociated_company_17
        '
        Me.cbxAssociated_company_17.AutoSize = True
        Me.cbxAssociated_company_17.Location = New System.Drawing.Point(336, 145)
        Me.cbxAssociated_company_17.Name = "cbxAssociated_company_17"
        Me.cbxAssociated_company_17.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_17.TabIndex = 32
        Me.cbxAssociated_company_17.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_16
        '
        Me.lblAssociated_company_16.AutoSize = True
        Me.lblAssociated_company_16.Location = New System.Drawing.Point(198, 125)
        Me.lblAssociated_company_16.Name = "lblAssociated_company_16"
        Me.lblAssociated_company_16.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_16.TabIndex = 31
        Me.lblAssociated_company_16.Text = "Company name"
        '
        'cbxAssociated_company_16
        '
        Me.cbxAssociated_company_16.AutoSize = True
        Me.cbxAssociated_company_16.Location = New System.Drawing.Point(336, 125)
        Me.cbxAssociated_company_16.Name = "cbxAssociated_company_16"
        Me.cbxAssociated_company_16.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_16.TabIndex = 30
        Me.cbxAssociated_company_16.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_15
        '
        Me.lblAssociated_company_15.AutoSize = True
        Me.lblAssociated_company_15.Location = New System.Drawing.Point(198, 105)
        Me.lblAssociated_company_15.Name = "lblAssociated_company_15"
        Me.lblAssociated_company_15.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_15.TabIndex = 29
        Me.lblAssociated_company_15.Text = "Company name"
        '
        'cbxAssociated_company_15
        '
        Me.cbxAssociated_company_15.AutoSize = True
        Me.cbxAssociated_company_15.Location = New System.Drawing.Point(336, 105)
        Me.cbxAssociated_company_15.Name = "cbxAssociated_company_15"
        Me.cbxAssociated_company_15.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_15.TabIndex = 28
        Me.cbxAssociated_company_15.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_14
        '
        Me.lblAssociated_company_14.AutoSize = True
        Me.lblAssociated_company_14.Location = New System.Drawing.Point(198, 85)
        Me.lblAssociated_company_14.Name = "lblAssociated_company_14"
        Me.lblAssociated_company_14.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_14.TabIndex = 27
        Me.lblAssociated_company_14.Text = "Company name"
        '
        'cbxAssociated_company_14
        '
        Me.cbxAssociated_company_14.AutoSize = True
        Me.cbxAssociated_company_14.Location = New System.Drawing.Point(336, 85)
        Me.cbxAssociated_company_14.Name = "cbxAssociated_company_14"
        Me.cbxAssociated_company_14.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_14.TabIndex = 26
        Me.cbxAssociated_company_14.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_13
        '
        Me.lblAssociated_company_13.AutoSize = True
        Me.lblAssociated_company_13.Location = New System.Drawing.Point(198, 65)
        Me.lblAssociated_company_13.Name = "lblAssociated_company_13"
        Me.lblAssociated_company_13.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_13.TabIndex = 25
        Me.lblAssociated_company_13.Text = "Company name"
        '
        'cbxAssociated_company_13
        '
        Me.cbxAssociated_company_13.AutoSize = True
        Me.cbxAssociated_company_13.Location = New System.Drawing.Point(336, 65)
        Me.cbxAssociated_company_13.Name = "cbxAssociated_company_13"
        Me.cbxAssociated_company_13.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_13.TabIndex = 24
        Me.cbxAssociated_company_13.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_12
        '
        Me.lblAssociated_company_12.AutoSize = True
        Me.lblAssociated_company_12.Location = New System.Drawing.Point(198, 45)
        Me.lblAssociated_company_12.Name = "lblAssociated_company_12"
        Me.lblAssociated_company_12.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_12.TabIndex = 23
        Me.lblAssociated_company_12.Text = "Company name"
        '
        'cbxAssociated_company_12
        '
        Me.cbxAssociated_company_12.AutoSize = True
        Me.cbxAssociated_company_12.Location = New System.Drawing.Point(336, 45)
        Me.cbxAssociated_company_12.Name = "cbxAssociated_company_12"
        Me.cbxAssociated_company_12.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_12.TabIndex = 22
        Me.cbxAssociated_company_12.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_11
        '
        Me.lblAssociated_company_11.AutoSize = True
        Me.lblAssociated_company_11.Location = New System.Drawing.Point(198, 25)
        Me.lblAssociated_company_11.Name = "lblAssociated_company_11"
        Me.lblAssociated_company_11.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_11.TabIndex = 21
        Me.lblAssociated_company_11.Text = "Company name"
        '
        'cbxAssociated_company_11
        '
        Me.cbxAssociated_company_11.AutoSize = True
        Me.cbxAssociated_company_11.Location = New System.Drawing.Point(336, 25)
        Me.cbxAssociated_company_11.Name = "cbxAssociated_company_11"
        Me.cbxAssociated_company_11.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_11.TabIndex = 20
        Me.cbxAssociated_company_11.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_10
        '
        Me.lblAssociated_company_10.AutoSize = True
        Me.lblAssociated_company_10.Location = New System.Drawing.Point(11, 205)
        Me.lblAssociated_company_10.Name = "lblAssociated_company_10"
        Me.lblAssociated_company_10.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_10.TabIndex = 19
        Me.lblAssociated_company_10.Text = "Company name"
        '
        'cbxAssociated_company_10
        '
        Me.cbxAssociated_company_10.AutoSize = True
        Me.cbxAssociated_company_10.Location = New System.Drawing.Point(149, 205)
        Me.cbxAssociated_company_10.Name = "cbxAssociated_company_10"
        Me.cbxAssociated_company_10.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_10.TabIndex = 18
        Me.cbxAssociated_company_10.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_9
        '
        Me.lblAssociated_company_9.AutoSize = True
        Me.lblAssociated_company_9.Location = New System.Drawing.Point(11, 185)
        Me.lblAssociated_company_9.Name = "lblAssociated_company_9"
        Me.lblAssociated_company_9.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_9.TabIndex = 17
        Me.lblAssociated_company_9.Text = "Company name"
        '
        'cbxAssociated_company_9
        '
        Me.cbxAssociated_company_9.AutoSize = True
        Me.cbxAssociated_company_9.Location = New System.Drawing.Point(149, 185)
        Me.cbxAssociated_company_9.Name = "cbxAssociated_company_9"
        Me.cbxAssociated_company_9.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_9.TabIndex = 16
        Me.cbxAssociated_company_9.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_8
        '
        Me.lblAssociated_company_8.AutoSize = True
        Me.lblAssociated_company_8.Location = New System.Drawing.Point(11, 165)
        Me.lblAssociated_company_8.Name = "lblAssociated_company_8"
        Me.lblAssociated_company_8.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_8.TabIndex = 15
        Me.lblAssociated_company_8.Text = "Company name"
        '
        'cbxAssociated_company_8
        '
        Me.cbxAssociated_company_8.AutoSize = True
        Me.cbxAssociated_company_8.Location = New System.Drawing.Point(149, 165)
        Me.cbxAssociated_company_8.Name = "cbxAssociated_company_8"
        Me.cbxAssociated_company_8.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_8.TabIndex = 14
        Me.cbxAssociated_company_8.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_7
        '
        Me.lblAssociated_company_7.AutoSize = True
        Me.lblAssociated_company_7.Location = New System.Drawing.Point(11, 145)
        Me.lblAssociated_company_7.Name = "lblAssociated_company_7"
        Me.lblAssociated_company_7.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_7.TabIndex = 13
        Me.lblAssociated_company_7.Text = "Company name"
        '
        'cbxAssociated_company_7
        '
        Me.cbxAssociated_company_7.AutoSize = True
        Me.cbxAssociated_company_7.Location = New System.Drawing.Point(149, 145)
        Me.cbxAssociated_company_7.Name = "cbxAssociated_company_7"
        Me.cbxAssociated_company_7.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_7.TabIndex = 12
        Me.cbxAssociated_company_7.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_6
        '
        Me.lblAssociated_company_6.AutoSize = True
        Me.lblAssociated_company_6.Location = New System.Drawing.Point(11, 125)
        Me.lblAssociated_company_6.Name = "lblAssociated_company_6"
        Me.lblAssociated_company_6.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_6.TabIndex = 11
        Me.lblAssociated_company_6.Text = "Company name"
        '
        'cbxAssociated_company_6
        '
        Me.cbxAssociated_company_6.AutoSize = True
        Me.cbxAssociated_company_6.Location = New System.Drawing.Point(149, 125)
        Me.cbxAssociated_company_6.Name = "cbxAssociated_company_6"
        Me.cbxAssociated_company_6.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_6.TabIndex = 10
        Me.cbxAssociated_company_6.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_5
        '
        Me.lblAssociated_company_5.AutoSize = True
        Me.lblAssociated_company_5.Location = New System.Drawing.Point(11, 105)
        Me.lblAssociated_company_5.Name = "lblAssociated_company_5"
        Me.lblAssociated_company_5.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_5.TabIndex = 9
        Me.lblAssociated_company_5.Text = "Company name"
        '
        'cbxAssociated_company_5
        '
        Me.cbxAssociated_company_5.AutoSize = True
        Me.cbxAssociated_company_5.Location = New System.Drawing.Point(149, 105)
        Me.cbxAssociated_company_5.Name = "cbxAssociated_company_5"
        Me.cbxAssociated_company_5.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_5.TabIndex = 8
        Me.cbxAssociated_company_5.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_4
        '
        Me.lblAssociated_company_4.AutoSize = True
        Me.lblAssociated_company_4.Location = New System.Drawing.Point(11, 85)
        Me.lblAssociated_company_4.Name = "lblAssociated_company_4"
        Me.lblAssociated_company_4.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_4.TabIndex = 7
        Me.lblAssociated_company_4.Text = "Company name"
        '
        'cbxAssociated_company_4
        '
        Me.cbxAssociated_company_4.AutoSize = True
        Me.cbxAssociated_company_4.Location = New System.Drawing.Point(149, 85)
        Me.cbxAssociated_company_4.Name = "cbxAssociated_company_4"
        Me.cbxAssociated_company_4.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_4.TabIndex = 6
        Me.cbxAssociated_company_4.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_3
        '
        Me.lblAssociated_company_3.AutoSize = True
        Me.lblAssociated_company_3.Location = New System.Drawing.Point(11, 65)
        Me.lblAssociated_company_3.Name = "lblAssociated_company_3"
        Me.lblAssociated_company_3.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_3.TabIndex = 5
        Me.lblAssociated_company_3.Text = "Company name"
        '
        'cbxAssociated_company_3
        '
        Me.cbxAssociated_company_3.AutoSize = True
        Me.cbxAssociated_company_3.Location = New System.Drawing.Point(149, 65)
        Me.cbxAssociated_company_3.Name = "cbxAssociated_company_3"
        Me.cbxAssociated_company_3.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_3.TabIndex = 4
        Me.cbxAssociated_company_3.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_2
        '
        Me.lblAssociated_company_2.AutoSize = True
        Me.lblAssociated_company_2.Location = New System.Drawing.Point(11, 45)
        Me.lblAssociated_company_2.Name = "lblAssociated_company_2"
        Me.lblAssociated_company_2.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_2.TabIndex = 3
        Me.lblAssociated_company_2.Text = "Company name"
        '
        'cbxAssociated_company_2
        '
        Me.cbxAssociated_company_2.AutoSize = True
        Me.cbxAssociated_company_2.Location = New System.Drawing.Point(149, 45)
        Me.cbxAssociated_company_2.Name = "cbxAssociated_company_2"
        Me.cbxAssociated_company_2.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_2.TabIndex = 2
        Me.cbxAssociated_company_2.UseVisualStyleBackColor = True
        '
        'lblAssociated_company_1
        '
        Me.lblAssociated_company_1.AutoSize = True
        Me.lblAssociated_company_1.Location = New System.Drawing.Point(11, 25)
        Me.lblAssociated_company_1.Name = "lblAssociated_company_1"
        Me.lblAssociated_company_1.Size = New System.Drawing.Size(80, 13)
        Me.lblAssociated_company_1.TabIndex = 1
        Me.lblAssociated_company_1.Text = "Company name"
        '
        'cbxAssociated_company_1
        '
        Me.cbxAssociated_company_1.AutoSize = True
        Me.cbxAssociated_company_1.Location = New System.Drawing.Point(149, 25)
        Me.cbxAssociated_company_1.Name = "cbxAssociated_company_1"
        Me.cbxAssociated_company_1.Size = New System.Drawing.Size(15, 14)
        Me.cbxAssociated_company_1.TabIndex = 0
        Me.cbxAssociated_company_1.UseVisualStyleBackColor = True
        '
        'btnAssociated_company_cancel
        '
        Me.btnAssociated_company_cancel.Location = New System.Drawing.Point(269, 297)
        Me.btnAssociated_company_cancel.Name = "btnAssociated_company_cancel"
        Me.btnAssociated_company_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAssociated_company_cancel.TabIndex = 166
        Me.btnAssociated_company_cancel.Text = "Cancel"
        Me.btnAssociated_company_cancel.UseVisualStyleBackColor = True
        '
        'lblChoose_all
        '
        Me.lblChoose_all.AutoSize = True
        Me.lblChoose_all.Location = New System.Drawing.Point(11, 267)
        Me.lblChoose_all.Name = "lblChoose_all"
        Me.lblChoose_all.Size = New System.Drawing.Size(56, 13)
        Me.lblChoose_all.TabIndex = 169
        Me.lblChoose_all.Text = "Choose all"
        '
        'cbxChoose_all
        '
        Me.cbxChoose_all.AutoSize = True
        Me.cbxChoose_all.Location = New System.Drawing.Point(115, 267)
        Me.cbxChoose_all.Name = "cbxChoose_all"
        Me.cbxChoose_all.Size = New System.Drawing.Size(15, 14)
        Me.cbxChoose_all.TabIndex = 168
        Me.cbxChoose_all.UseVisualStyleBackColor = True
        '
        'frmKPI_associated_company
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 329)
        Me.Controls.Add(Me.btnAssociated_company_cancel)
        Me.Controls.Add(Me.gpbKPI_associated_company)
        Me.Name = "frmKPI_associated_company"
        Me.Text = "KPI associated company"
        Me.gpbKPI_associated_company.ResumeLayout(False)
        Me.gpbKPI_associated_company.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbKPI_associated_company As GroupBox
    Friend WithEvents lblAssociated_company_1 As Label
    Friend WithEvents cbxAssociated_company_1 As CheckBox
    Friend WithEvents lblAssociated_company_20 As Label
    Friend WithEvents cbxAssociated_company_20 As CheckBox
    Friend WithEvents lblAssociated_company_19 As Label
    Friend WithEvents cbxAssociated_company_19 As CheckBox
    Friend WithEvents lblAssociated_company_18 As Label
    Friend WithEvents cbxAssociated_company_18 As CheckBox
    Friend WithEvents lblAssociated_company_17 As Label
    Friend WithEvents cbxAssociated_company_17 As CheckBox
    Friend WithEvents lblAssociated_company_16 As Label
    Friend WithEvents cbxAssociated_company_16 As CheckBox
    Friend WithEvents lblAssociated_company_15 As Label
    Friend WithEvents cbxAssociated_company_15 As CheckBox
    Friend WithEvents lblAssociated_company_14 As Label
    Friend WithEvents cbxAssociated_company_14 As CheckBox
    Friend WithEvents lblAssociated_company_13 As Label
    Friend WithEvents cbxAssociated_company_13 As CheckBox
    Friend WithEvents lblAssociated_company_12 As Label
    Friend WithEvents cbxAssociated_company_12 As CheckBox
    Friend WithEvents lblAssociated_company_11 As Label
    Friend WithEvents cbxAssociated_company_11 As CheckBox
    Friend WithEvents lblAssociated_company_10 As Label
    Friend WithEvents cbxAssociated_company_10 As CheckBox
    Friend WithEvents lblAssociated_company_9 As Label
    Friend WithEvents cbxAssociated_company_9 As CheckBox
    Friend WithEvents lblAssociated_company_8 As Label
    Friend WithEvents cbxAssociated_company_8 As CheckBox
    Friend WithEvents lblAssociated_company_7 As Label
    Friend WithEvents cbxAssociated_company_7 As CheckBox
    Friend WithEvents lblAssociated_company_6 As Label
    Friend WithEvents cbxAssociated_company_6 As CheckBox
    Friend WithEvents lblAssociated_company_5 As Label
    Friend WithEvents cbxAssociated_company_5 As CheckBox
    Friend WithEvents lblAssociated_company_4 As Label
    Friend WithEvents cbxAssociated_company_4 As CheckBox
    Friend WithEvents lblAssociated_company_3 As Label
    Friend WithEvents cbxAssociated_company_3 As CheckBox
    Friend WithEvents lblAssociated_company_2 As Label
    Friend WithEvents cbxAssociated_company_2 As CheckBox
    Friend WithEvents btnAssociated_company_ok As Button
    Friend WithEvents btnAssociated_company_cancel As Button
    Friend WithEvents lblAssociated_company_value As Label
    Friend WithEvents txtAssociated_company_value As TextBox
    Friend WithEvents lblChoose_all As Label
    Friend WithEvents cbxChoose_all As CheckBox
End Class
