Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart36()
        Me.gpbCavity_reduction42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction42.Location = New System.Drawing.Point(110, 318)
        Me.gpbCavity_reduction42.Name = "gpbCavity_reduction42"
        Me.gpbCavity_reduction42.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction42.TabIndex = 135
        Me.gpbCavity_reduction42.TabStop = False
        Me.gpbCavity_reduction42.Text = "42"
        '
        'lblCavity_reduction_insert_description42
        '
        Me.lblCavity_reduction_insert_description42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description42.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description42.Name = "lblCavity_reduction_insert_description42"
        Me.lblCavity_reduction_insert_description42.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description42.TabIndex = 100
        Me.lblCavity_reduction_insert_description42.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id42
        '
        Me.lblCavity_reduction_insert_id42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id42.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id42.Name = "lblCavity_reduction_insert_id42"
        Me.lblCavity_reduction_insert_id42.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id42.TabIndex = 99
        Me.lblCavity_reduction_insert_id42.Text = "Insert ID"
        '
        'gpbCavity_reduction40
        '
        Me.gpbCavity_reduction40.Controls.Add(Me.lblCavity_reduction_insert_description40)
        Me.gpbCavity_reduction40.Controls.Add(Me.lblCavity_reduction_insert_id40)
        Me.gpbCavity_reduction40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction40.Location = New System.Drawing.Point(734, 255)
        Me.gpbCavity_reduction40.Name = "gpbCavity_reduction40"
        Me.gpbCavity_reduction40.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction40.TabIndex = 134
        Me.gpbCavity_reduction40.TabStop = False
        Me.gpbCavity_reduction40.Text = "40"
        '
        'lblCavity_reduction_insert_description40
        '
        Me.lblCavity_reduction_insert_description40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description40.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description40.Name = "lblCavity_reduction_insert_description40"
        Me.lblCavity_reduction_insert_description40.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description40.TabIndex = 100
        Me.lblCavity_reduction_insert_description40.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id40
        '
        Me.lblCavity_reduction_insert_id40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id40.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id40.Name = "lblCavity_reduction_insert_id40"
        Me.lblCavity_reduction_insert_id40.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id40.TabIndex = 99
        Me.lblCavity_reduction_insert_id40.Text = "Insert ID"
        '
        'gpbCavity_reduction32
        '
        Me.gpbCavity_reduction32.Controls.Add(Me.lblCavity_reduction_insert_description32)
        Me.gpbCavity_reduction32.Controls.Add(Me.lblCavity_reduction_insert_id32)
        Me.gpbCavity_reduction32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction32.Location = New System.Drawing.Point(734, 193)
        Me.gpbCavity_reduction32.Name = "gpbCavity_reduction32"
        Me.gpbCavity_reduction32.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction32.TabIndex = 133
        Me.gpbCavity_reduction32.TabStop = False
        Me.gpbCavity_reduction32.Text = "32"
        '
        'lblCavity_reduction_insert_description32
        '
        Me.lblCavity_reduction_insert_description32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description32.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description32.Name = "lblCavity_reduction_insert_description32"
        Me.lblCavity_reduction_insert_description32.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description32.TabIndex = 100
        Me.lblCavity_reduction_insert_description32.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id32
        '
        Me.lblCavity_reduction_insert_id32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id32.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id32.Name = "lblCavity_reduction_insert_id32"
        Me.lblCavity_reduction_insert_id32.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id32.TabIndex = 99
        Me.lblCavity_reduction_insert_id32.Text = "Insert ID"
        '
        'gpbCavity_reduction39
        '
        Me.gpbCavity_reduction39.Controls.Add(Me.lblCavity_reduction_insert_description39)
        Me.gpbCavity_reduction39.Controls.Add(Me.lblCavity_reduction_insert_id39)
        Me.gpbCavity_reduction39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction39.Location = New System.Drawing.Point(630, 255)
        Me.gpbCavity_reduction39.Name = "gpbCavity_reduction39"
        Me.gpbCavity_reduction39.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction39.TabIndex = 132
        Me.gpbCavity_reduction39.TabStop = False
        Me.gpbCavity_reduction39.Text = "39"
        '
        'lblCavity_reduction_insert_description39
        '
        Me.lblCavity_reduction_insert_description39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description39.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description39.Name = "lblCavity_reduction_insert_description39"
        Me.lblCavity_reduction_insert_description39.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description39.TabIndex = 100
        Me.lblCavity_reduction_insert_description39.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id39
        '
        Me.lblCavity_reduction_insert_id39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id39.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id39.Name = "lblCavity_reduction_insert_id39"
        Me.lblCavity_reduction_insert_id39.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id39.TabIndex = 99
        Me.lblCavity_reduction_insert_id39.Text = "Insert ID"
        '
        'gpbCavity_reduction31
        '
        Me.gpbCavity_reduction31.Controls.Add(Me.lblCavity_reduction_insert_description31)
        Me.gpbCavity_reduction31.Controls.Add(Me.lblCavity_reduction_insert_id31)
        Me.gpbCavity_reduction31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction31.Location = New System.Drawing.Point(630, 193)
        Me.gpbCavity_reduction31.Name = "gpbCavity_reduction31"
        Me.gpbCavity_reduction31.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction31.TabIndex = 131
        Me.gpbCavity_reduction31.TabStop = False
        Me.gpbCavity_reduction31.Text = "31"
        '
        'lblCavity_reduction_insert_description31
        '
        Me.lblCavity_reduction_insert_description31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description31.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description31.Name = "lblCavity_reduction_insert_description31"
        Me.lblCavity_reduction_insert_description31.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description31.TabIndex = 100
        Me.lblCavity_reduction_insert_description31.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id31
        '
        Me.lblCavity_reduction_insert_id31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id31.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id31.Name = "lblCavity_reduction_insert_id31"
        Me.lblCavity_reduction_insert_id31.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id31.TabIndex = 99
        Me.lblCavity_reduction_insert_id31.Text = "Insert ID"
        '
        'gpbCavity_reduction38
        '
        Me.gpbCavity_reduction38.Controls.Add(Me.lblCavity_reduction_insert_description38)
        Me.gpbCavity_reduction38.Controls.Add(Me.lblCavity_reduction_insert_id38)
        Me.gpbCavity_reduction38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction38.Location = New System.Drawing.Point(526, 255)
        Me.gpbCavity_reduction38.Name = "gpbCavity_reduction38"
        Me.gpbCavity_reduction38.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction38.TabIndex = 130
        Me.gpbCavity_reduction38.TabStop = False
        Me.gpbCavity_reduction38.Text = "38"
        '
        'lblCavity_reduction_insert_description38
        '
        Me.lblCavity_reduction_insert_description38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description38.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description38.Name = "lblCavity_reduction_insert_description38"
        Me.lblCavity_reduction_insert_description38.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description38.TabIndex = 100
        Me.lblCavity_reduction_insert_description38.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id38
        '
        Me.lblCavity_reduction_insert_id38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id38.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id38.Name = "lblCavity_reduction_insert_id38"
        Me.lblCavity_reduction_insert_id38.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id38.TabIndex = 99
        Me.lblCavity_reduction_insert_id38.Text = "Insert ID"
        '
        'gpbCavity_reduction37
        '
        Me.gpbCavity_reduction37.Controls.Add(Me.lblCavity_reduction_insert_description37)
        Me.gpbCavity_reduction37.Controls.Add(Me.lblCavity_reduction_insert_id37)
        Me.gpbCavity_reduction37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction37.Location = New System.Drawing.Point(422, 255)
        Me.gpbCavity_reduction37.Name = "gpbCavity_reduction37"
        Me.gpbCavity_reduction37.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction37.TabIndex = 129
        Me.gpbCavity_reduction37.TabStop = False
        Me.gpbCavity_reduction37.Text = "37"
        '
        'lblCavity_reduction_insert_description37
        '
        Me.lblCavity_reduction_insert_description37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description37.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description37.Name = "lblCavity_reduction_insert_description37"
        Me.lblCavity_reduction_insert_description37.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description37.TabIndex = 100
        Me.lblCavity_reduction_insert_description37.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id37
        '
        Me.lblCavity_reduction_insert_id37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id37.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id37.Name = "lblCavity_reduction_insert_id37"
        Me.lblCavity_reduction_insert_id37.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id37.TabIndex = 99
        Me.lblCavity_reduction_insert_id37.Text = "Insert ID"
        '
        'gpbCavity_reduction36
        '
        Me.gpbCavity_reduction36.Controls.Add(Me.lblCavity_reduction_insert_description36)
        Me.gpbCavity_reduction36.Controls.Add(Me.lblCavity_reduction_insert_id36)
        Me.gpbCavity_reduction36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction36.Location = New System.Drawing.Point(318, 255)
        Me.gpbCavity_reduction36.Name = "gpbCavity_reduction36"
        Me.gpbCavity_reduction36.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction36.TabIndex = 128
        Me.gpbCavity_reduction36.TabStop = False
        Me.gpbCavity_reduction36.Text = "36"
        '
        'lblCavity_reduction_insert_description36
        '
        Me.lblCavity_reduction_insert_description36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description36.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description36.Name = "lblCavity_reduction_insert_description36"
        Me.lblCavity_reduction_insert_description36.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description36.TabIndex = 100
        Me.lblCavity_reduction_insert_description36.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id36
        '
        Me.lblCavity_reduction_insert_id36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id36.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id36.Name = "lblCavity_reduction_insert_id36"
        Me.lblCavity_reduction_insert_id36.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id36.TabIndex = 99
        Me.lblCavity_reduction_insert_id36.Text = "Insert ID"
        '
        'gpbCavity_reduction35
        '
        Me.gpbCavity_reduction35.Controls.Add(Me.lblCavity_reduction_insert_description35)
        Me.gpbCavity_reduction35.Controls.Add(Me.lblCavity_reduction_insert_id35)
        Me.gpbCavity_reduction35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction35.Location = New System.Drawing.Point(214, 255)
        Me.gpbCavity_reduction35.Name = "gpbCavity_reduction35"
        Me.gpbCavity_reduction35.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction35.TabIndex = 127
        Me.gpbCavity_reduction35.TabStop = False
        Me.gpbCavity_reduction35.Text = "35"
        '
        'lblCavity_reduction_insert_description35
        '
        Me.lblCavity_reduction_insert_description35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description35.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description35.Name = "lblCavity_reduction_insert_description35"
        Me.lblCavity_reduction_insert_description35.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description35.TabIndex = 100
        Me.lblCavity_reduction_insert_description35.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id35
        '
        Me.lblCavity_reduction_insert_id35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id35.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id35.Name = "lblCavity_reduction_insert_id35"
        Me.lblCavity_reduction_insert_id35.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id35.TabIndex = 99
        Me.lblCavity_reduction_insert_id35.Text = "Insert ID"
        '
        'gpbCavity_reduction34
        '
        Me.gpbCavity_reduction34.Controls.Add(Me.lblCavity_reduction_insert_description34)
        Me.gpbCavity_reduction34.Controls.Add(Me.lblCavity_reduction_insert_id34)
        Me.gpbCavity_reduction34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction34.Location = New System.Drawing.Point(110, 255)
        Me.gpbCavity_reduction34.Name = "gpbCavity_reduction34"
        Me.gpbCavity_reduction34.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction34.TabIndex = 126
        Me.gpbCavity_reduction34.TabStop = False
        Me.gpbCavity_reduction34.Text = "34"
        '
        'lblCavity_reduction_insert_description34
        '
        Me.lblCavity_reduction_insert_description34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description34.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description34.Name = "lblCavity_reduction_insert_description34"
        Me.lblCavity_reduction_insert_description34.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description34.TabIndex = 100
        Me.lblCavity_reduction_insert_description34.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id34
        '
        Me.lblCavity_reduction_insert_id34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id34.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id34.Name = "lblCavity_reduction_insert_id34"
        Me.lblCavity_reduction_insert_id34.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id34.TabIndex = 99
        Me.lblCavity_reduction_insert_id34.Text = "Insert ID"
        '
        'gpbCavity_reduction30
        '
        Me.gpbCavity_reduction30.Controls.Add(Me.lblCavity_reduction_insert_description30)
        Me.gpbCavity_reduction30.Controls.Add(Me.lblCavity_reduction_insert_id30)
        Me.gpbCavity_reduction30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction30.Location = New System.Drawing.Point(526, 193)
        Me.gpbCavity_reduction30.Name = "gpbCavity_reduction30"
        Me.gpbCavity_reduction30.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction30.TabIndex = 125
        Me.gpbCavity_reduction30.TabStop = False
        Me.gpbCavity_reduction30.Text = "30"
        '
        'lblCavity_reduction_insert_description30
        '
        Me.lblCavity_reduction_insert_description30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description30.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description30.Name = "lblCavity_reduction_insert_description30"
        Me.lblCavity_reduction_insert_description30.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description30.TabIndex = 100
        Me.lblCavity_reduction_insert_description30.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id30
        '
        Me.lblCavity_reduction_insert_id30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id30.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id30.Name = "lblCavity_reduction_insert_id30"
        Me.lblCavity_reduction_insert_id30.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id30.TabIndex = 99
        Me.lblCavity_reduction_insert_id30.Text = "Insert ID"
        '
        'gpbCavity_reduction29
        '
        Me.gpbCavity_reduction29.Controls.Add(Me.lblCavity_reduction_insert_description29)
        Me.gpbCavity_reduction29.Controls.Add(Me.lblCavity_reduction_insert_id29)
        Me.gpbCavity_reduction29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction29.Location = New System.Drawing.Point(422, 193)
        Me.gpbCavity_reduction29.Name = "gpbCavity_reduction29"
        Me.gpbCavity_reduction29.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction29.TabIndex = 124
        Me.gpbCavity_reduction29.TabStop = False
        Me.gpbCavity_reduction29.Text = "29"
        '
        'lblCavity_reduction_insert_description29
        '
        Me.lblCavity_reduction_insert_description29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description29.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description29.Name = "lblCavity_reduction_insert_description29"
        Me.lblCavity_reduction_insert_description29.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description29.TabIndex = 100
        Me.lblCavity_reduction_insert_description29.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id29
        '
        Me.lblCavity_reduction_insert_id29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id29.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id29.Name = "lblCavity_reduction_insert_id29"
        Me.lblCavity_reduction_insert_id29.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id29.TabIndex = 99
        Me.lblCavity_reduction_insert_id29.Text = "Insert ID"
        '
        'gpbCavity_reduction28
        '
        Me.gpbCavity_reduction28.Controls.Add(Me.lblCavity_reduction_insert_description28)
        Me.gpbCavity_reduction28.Controls.Add(Me.lblCavity_reduction_insert_id28)
        Me.gpbCavity_reduction28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction28.Location = New System.Drawing.Point(318, 193)
        Me.gpbCavity_reduction28.Name = "gpbCavity_reduction28"
        Me.gpbCavity_reduction28.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction28.TabIndex = 123
        Me.gpbCavity_reduction28.TabStop = False
        Me.gpbCavity_reduction28.Text = "28"
        '
        'lblCavity_reduction_insert_description28
        '
        Me.lblCavity_reduction_insert_description28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description28.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description28.Name = "lblCavity_reduction_insert_description28"
        Me.lblCavity_reduction_insert_description28.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description28.TabIndex = 100
        Me.lblCavity_reduction_insert_description28.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id28
        '
        Me.lblCavity_reduction_insert_id28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id28.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id28.Name = "lblCavity_reduction_insert_id28"
        Me.lblCavity_reduction_insert_id28.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id28.TabIndex = 99
        Me.lblCavity_reduction_insert_id28.Text = "Insert ID"
        '
        'gpbCavity_reduction27
        '
        Me.gpbCavity_reduction27.Controls.Add(Me.lblCavity_reduction_insert_description27)
        Me.gpbCavity_reduction27.Controls.Add(Me.lblCavity_reduction_insert_id27)
        Me.gpbCavity_reduction27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction27.Location = New System.Drawing.Point(214, 193)
        Me.gpbCavity_reduction27.Name = "gpbCavity_reduction27"
        Me.gpbCavity_reduction27.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction27.TabIndex = 122
        Me.gpbCavity_reduction27.TabStop = False
        Me.gpbCavity_reduction27.Text = "27"
        '
        'lblCavity_reduction_insert_description27
        '
        Me.lblCavity_reduction_insert_description27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description27.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description27.Name = "lblCavity_reduction_insert_description27"
        Me.lblCavity_reduction_insert_description27.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description27.TabIndex = 100
        Me.lblCavity_reduction_insert_description27.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id27
        '
        Me.lblCavity_reduction_insert_id27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id27.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id27.Name = "lblCavity_reduction_insert_id27"
        Me.lblCavity_reduction_insert_id27.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id27.TabIndex = 99
        Me.lblCavity_reduction_insert_id27.Text = "Insert ID"
        '
        'gpbCavity_reduction26
        '
        Me.gpbCavity_reduction26.Controls.Add(Me.lblCavity_reduction_insert_description26)
        Me.gpbCavity_reduction26.Controls.Add(Me.lblCavity_reduction_insert_id26)
        Me.gpbCavity_reduction26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction26.Location = New System.Drawing.Point(110, 193)
        Me.gpbCavity_reduction26.Name = "gpbCavity_reduction26"
        Me.gpbCavity_reduction26.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction26.TabIndex = 121
        Me.gpbCavity_reduction26.TabStop = False
        Me.gpbCavity_reduction26.Text = "26"
        '
        'lblCavity_reduction_insert_description26
        '
        Me.lblCavity_reduction_insert_description26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description26.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description26.Name = "lblCavity_reduction_insert_description26"
        Me.lblCavity_reduction_insert_description26.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description26.TabIndex = 100
        Me.lblCavity_reduction_insert_description26.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id26
        '
        Me.lblCavity_reduction_insert_id26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id26.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id26.Name = "lblCavity_reduction_insert_id26"
        Me.lblCavity_reduction_insert_id26.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id26.TabIndex = 99
        Me.lblCavity_reduction_insert_id26.Text = "Insert ID"
        '
        'gpbCavity_reduction24
        '
        Me.gpbCavity_reduction24.Controls.Add(Me.lblCavity_reduction_insert_description24)
        Me.gpbCavity_reduction24.Controls.Add(Me.lblCavity_reduction_insert_id24)
        Me.gpbCavity_reduction24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction24.Location = New System.Drawing.Point(734, 131)
        Me.gpbCavity_reduction24.Name = "gpbCavity_reduction24"
        Me.gpbCavity_reduction24.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction24.TabIndex = 120
        Me.gpbCavity_reduction24.TabStop = False
        Me.gpbCavity_reduction24.Text = "24"
        '
        'lblCavity_reduction_insert_description24
        '
        Me.lblCavity_reduction_insert_description24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description24.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description24.Name = "lblCavity_reduction_insert_description24"
        Me.lblCavity_reduction_insert_description24.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description24.TabIndex = 100
        Me.lblCavity_reduction_insert_description24.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id24
        '
        Me.lblCavity_reduction_insert_id24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id24.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id24.Name = "lblCavity_reduction_insert_id24"
        Me.lblCavity_reduction_insert_id24.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id24.TabIndex = 99
        Me.lblCavity_reduction_insert_id24.Text = "Insert ID"
        '
        'gpbCavity_reduction23
        '
        Me.gpbCavity_reduction23.Controls.Add(Me.lblCavity_reduction_insert_description23)
        Me.gpbCavity_reduction23.Controls.Add(Me.lblCavity_reduction_insert_id23)
        Me.gpbCavity_reduction23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction23.Location = New System.Drawing.Point(630, 131)
        Me.gpbCavity_reduction23.Name = "gpbCavity_reduction23"
        Me.gpbCavity_reduction23.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction23.TabIndex = 119
        Me.gpbCavity_reduction23.TabStop = False
        Me.gpbCavity_reduction23.Text = "23"
        '
        'lblCavity_reduction_insert_description23
        '
        Me.lblCavity_reduction_insert_description23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description23.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description23.Name = "lblCavity_reduction_insert_description23"
        Me.lblCavity_reduction_insert_description23.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description23.TabIndex = 100
        Me.lblCavity_reduction_insert_description23.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id23
        '
        Me.lblCavity_reduction_insert_id23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id23.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id23.Name = "lblCavity_reduction_insert_id23"
        Me.lblCavity_reduction_insert_id23.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id23.TabIndex = 99
        Me.lblCavity_reduction_insert_id23.Text = "Insert ID"
        '
        'gpbCavity_reduction22
        '
        Me.gpbCavity_reduction22.Controls.Add(Me.lblCavity_reduction_insert_description22)
        Me.gpbCavity_reduction22.Controls.Add(Me.lblCavity_reduction_insert_id22)
        Me.gpbCavity_reduction22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction22.Location = New System.Drawing.Point(526, 131)
        Me.gpbCavity_reduction22.Name = "gpbCavity_reduction22"
        Me.gpbCavity_reduction22.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction22.TabIndex = 118
        Me.gpbCavity_reduction22.TabStop = False
        Me.gpbCavity_reduction22.Text = "22"
        '
        'lblCavity_reduction_insert_description22
        '
        Me.lblCavity_reduction_insert_description22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description22.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description22.Name = "lblCavity_reduction_insert_description22"
        Me.lblCavity_reduction_insert_description22.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description22.TabIndex = 100
        Me.lblCavity_reduction_insert_description22.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id22
        '
        Me.lblCavity_reduction_insert_id22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id22.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id22.Name = "lblCavity_reduction_insert_id22"
        Me.lblCavity_reduction_insert_id22.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id22.TabIndex = 99
        Me.lblCavity_reduction_insert_id22.Text = "Insert ID"
        '
        'gpbCavity_reduction21
        '
        Me.gpbCavity_reduction21.Controls.Add(Me.lblCavity_reduction_insert_description21)
        Me.gpbCavity_reduction21.Controls.Add(Me.lblCavity_reduction_insert_id21)
        Me.gpbCavity_reduction21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction21.Location = New System.Drawing.Point(422, 131)
        Me.gpbCavity_reduction21.Name = "gpbCavity_reduction21"
        Me.gpbCavity_reduction21.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction21.TabIndex = 117
        Me.gpbCavity_reduction21.TabStop = False
        Me.gpbCavity_reduction21.Text = "21"
        '
        'lblCavity_reduction_insert_description21
        '
        Me.lblCavity_reduction_insert_description21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description21.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description21.Name = "lblCavity_reduction_insert_description21"
        Me.lblCavity_reduction_insert_description21.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description21.TabIndex = 100
        Me.lblCavity_reduction_insert_description21.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id21
        '
        Me.lblCavity_reduction_insert_id21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id21.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id21.Name = "lblCavity_reduction_insert_id21"
        Me.lblCavity_reduction_insert_id21.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id21.TabIndex = 99
        Me.lblCavity_reduction_insert_id21.Text = "Insert ID"
        '
        'gpbCavity_reduction20
        '
        Me.gpbCavity_reduction20.Controls.Add(Me.lblCavity_reduction_insert_description20)
        Me.gpbCavity_reduction20.Controls.Add(Me.lblCavity_reduction_insert_id20)
        Me.gpbCavity_reduction20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction20.Location = New System.Drawing.Point(318, 131)
        Me.gpbCavity_reduction20.Name = "gpbCavity_reduction20"
        Me.gpbCavity_reduction20.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction20.TabIndex = 116
        Me.gpbCavity_reduction20.TabStop = False
        Me.gpbCavity_reduction20.Text = "20"
        '
        'lblCavity_reduction_insert_description20
        '
        Me.lblCavity_reduction_insert_description20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description20.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description20.Name = "lblCavity_reduction_insert_description20"
        Me.lblCavity_reduction_insert_description20.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description20.TabIndex = 100
        Me.lblCavity_reduction_insert_description20.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id20
        '
        Me.lblCavity_reduction_insert_id20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id20.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id20.Name = "lblCavity_reduction_insert_id20"
        Me.lblCavity_reduction_insert_id20.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id20.TabIndex = 99
        Me.lblCavity_reduction_insert_id20.Text = "Insert ID"
        '
        'gpbCavity_reduction19
        '
        Me.gpbCavity_reduction19.Controls.Add(Me.lblCavity_reduction_insert_description19)
        Me.gpbCavity_reduction19.Controls.Add(Me.lblCavity_reduction_insert_id19)
        Me.gpbCavity_reduction19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction19.Location = New System.Drawing.Point(214, 131)
        Me.gpbCavity_reduction19.Name = "gpbCavity_reduction19"
        Me.gpbCavity_reduction19.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction19.TabIndex = 115
        Me.gpbCavity_reduction19.TabStop = False
        Me.gpbCavity_reduction19.Text = "19"
        '
        'lblCavity_reduction_insert_description19
        '
        Me.lblCavity_reduction_insert_description19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description19.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description19.Name = "lblCavity_reduction_insert_description19"
        Me.lblCavity_reduction_insert_description19.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description19.TabIndex = 100
        Me.lblCavity_reduction_insert_description19.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id19
        '
        Me.lblCavity_reduction_insert_id19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id19.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id19.Name = "lblCavity_reduction_insert_id19"
        Me.lblCavity_reduction_insert_id19.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id19.TabIndex = 99
        Me.lblCavity_reduction_insert_id19.Text = "Insert ID"
        '
        'gpbCavity_reduction18
        '
        Me.gpbCavity_reduction18.Controls.Add(Me.lblCavity_reduction_insert_description18)
        Me.gpbCavity_reduction18.Controls.Add(Me.lblCavity_reduction_insert_id18)
        Me.gpbCavity_reduction18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction18.Location = New System.Drawing.Point(110, 131)
        Me.gpbCavity_reduction18.Name = "gpbCavity_reduction18"
        Me.gpbCavity_reduction18.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction18.TabIndex = 114
        Me.gpbCavity_reduction18.TabStop = False
        Me.gpbCavity_reduction18.Text = "18"
        '
        'lblCavity_reduction_insert_description18
        '
        Me.lblCavity_reduction_insert_description18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description18.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description18.Name = "lblCavity_reduction_insert_description18"
        Me.lblCavity_reduction_insert_description18.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description18.TabIndex = 100
        Me.lblCavity_reduction_insert_description18.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id18
        '
        Me.lblCavity_reduction_insert_id18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id18.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id18.Name = "lblCavity_reduction_insert_id18"
        Me.lblCavity_reduction_insert_id18.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id18.TabIndex = 99
        Me.lblCavity_reduction_insert_id18.Text = "Insert ID"
        '
        'gpbCavity_reduction16
        '
        Me.gpbCavity_reduction16.Controls.Add(Me.lblCavity_reduction_insert_description16)
        Me.gpbCavity_reduction16.Controls.Add(Me.lblCavity_reduction_insert_id16)
        Me.gpbCavity_reduction16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction16.Location = New System.Drawing.Point(734, 69)
        Me.gpbCavity_reduction16.Name = "gpbCavity_reduction16"
        Me.gpbCavity_reduction16.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction16.TabIndex = 113
        Me.gpbCavity_reduction16.TabStop = False
        Me.gpbCavity_reduction16.Text = "16"
        '
        'lblCavity_reduction_insert_description16
        '
        Me.lblCavity_reduction_insert_description16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description16.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description16.Name = "lblCavity_reduction_insert_description16"
        Me.lblCavity_reduction_insert_description16.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description16.TabIndex = 100
        Me.lblCavity_reduction_insert_description16.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id16
        '
        Me.lblCavity_reduction_insert_id16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id16.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id16.Name = "lblCavity_reduction_insert_id16"
        Me.lblCavity_reduction_insert_id16.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id16.TabIndex = 99
        Me.lblCavity_reduction_insert_id16.Text = "Insert ID"
        '
        'gpbCavity_reduction15
        '
        Me.gpbCavity_reduction15.Controls.Add(Me.lblCavity_reduction_insert_description15)
        Me.gpbCavity_reduction15.Controls.Add(Me.lblCavity_reduction_insert_id15)
        Me.gpbCavity_reduction15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction15.Location = New System.Drawing.Point(630, 69)
        Me.gpbCavity_reduction15.Name = "gpbCavity_reduction15"
        Me.gpbCavity_reduction15.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction15.TabIndex = 112
        Me.gpbCavity_reduction15.TabStop = False
        Me.gpbCavity_reduction15.Text = "15"
        '
        'lblCavity_reduction_insert_description15
        '
        Me.lblCavity_reduction_insert_description15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description15.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description15.Name = "lblCavity_reduction_insert_description15"
        Me.lblCavity_reduction_insert_description15.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description15.TabIndex = 100
        Me.lblCavity_reduction_insert_description15.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id15
        '
        Me.lblCavity_reduction_insert_id15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id15.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id15.Name = "lblCavity_reduction_insert_id15"
        Me.lblCavity_reduction_insert_id15.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id15.TabIndex = 99
        Me.lblCavity_reduction_insert_id15.Text = "Insert ID"
        '
        'gpbCavity_reduction14
        '
        Me.gpbCavity_reduction14.Controls.Add(Me.lblCavity_reduction_insert_description14)
        Me.gpbCavity_reduction14.Controls.Add(Me.lblCavity_reduction_insert_id14)
        Me.gpbCavity_reduction14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction14.Location = New System.Drawing.Point(526, 69)
        Me.gpbCavity_reduction14.Name = "gpbCavity_reduction14"
        Me.gpbCavity_reduction14.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction14.TabIndex = 111
        Me.gpbCavity_reduction14.TabStop = False
        Me.gpbCavity_reduction14.Text = "14"
        '
        'lblCavity_reduction_insert_description14
        '
        Me.lblCavity_reduction_insert_description14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description14.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description14.Name = "lblCavity_reduction_insert_description14"
        Me.lblCavity_reduction_insert_description14.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description14.TabIndex = 100
        Me.lblCavity_reduction_insert_description14.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id14
        '
        Me.lblCavity_reduction_insert_id14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id14.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id14.Name = "lblCavity_reduction_insert_id14"
        Me.lblCavity_reduction_insert_id14.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id14.TabIndex = 99
        Me.lblCavity_reduction_insert_id14.Text = "Insert ID"
        '
        'gpbCavity_reduction12
        '
        Me.gpbCavity_reduction12.Controls.Add(Me.lblCavity_reduction_insert_description12)
        Me.gpbCavity_reduction12.Controls.Add(Me.lblCavity_reduction_insert_id12)
        Me.gpbCavity_reduction12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction12.Location = New System.Drawing.Point(318, 69)
        Me.gpbCavity_reduction12.Name = "gpbCavity_reduction12"
        Me.gpbCavity_reduction12.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction12.TabIndex = 101
        Me.gpbCavity_reduction12.TabStop = False
        Me.gpbCavity_reduction12.Text = "12"
        '
        'lblCavity_reduction_insert_description12
        '
        Me.lblCavity_reduction_insert_description12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description12.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description12.Name = "lblCavity_reduction_insert_description12"
        Me.lblCavity_reduction_insert_description12.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description12.TabIndex = 100
        Me.lblCavity_reduction_insert_description12.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id12
        '
        Me.lblCavity_reduction_insert_id12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id12.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id12.Name = "lblCavity_reduction_insert_id12"
        Me.lblCavity_reduction_insert_id12.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id12.TabIndex = 99
        Me.lblCavity_reduction_insert_id12.Text = "Insert ID"
        '
        'gpbCavity_reduction13
        '
        Me.gpbCavity_reduction13.Controls.Add(Me.lblCavity_reduction_insert_description13)
        Me.gpbCavity_reduction13.Controls.Add(Me.lblCavity_reduction_insert_id13)
        Me.gpbCavity_reduction13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction13.Location = New System.Drawing.Point(422, 69)
        Me.gpbCavity_reduction13.Name = "gpbCavity_reduction13"
        Me.gpbCavity_reduction13.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction13.TabIndex = 110
        Me.gpbCavity_reduction13.TabStop = False
        Me.gpbCavity_reduction13.Text = "13"
        '
        'lblCavity_reduction_insert_description13
        '
        Me.lblCavity_reduction_insert_description13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description13.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description13.Name = "lblCavity_reduction_insert_description13"
        Me.lblCavity_reduction_insert_description13.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description13.TabIndex = 100
        Me.lblCavity_reduction_insert_description13.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id13
        '
        Me.lblCavity_reduction_insert_id13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id13.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id13.Name = "lblCavity_reduction_insert_id13"
        Me.lblCavity_reduction_insert_id13.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id13.TabIndex = 99
        Me.lblCavity_reduction_insert_id13.Text = "Insert ID"
        '
        'gpbCavity_reduction11
        '
        Me.gpbCavity_reduction11.Controls.Add(Me.lblCavity_reduction_insert_description11)
        Me.gpbCavity_reduction11.Controls.Add(Me.lblCavity_reduction_insert_id11)
        Me.gpbCavity_reduction11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction11.Location = New System.Drawing.Point(214, 69)
        Me.gpbCavity_reduction11.Name = "gpbCavity_reduction11"
        Me.gpbCavity_reduction11.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction11.TabIndex = 109
        Me.gpbCavity_reduction11.TabStop = False
        Me.gpbCavity_reduction11.Text = "11"
        '
        'lblCavity_reduction_insert_description11
        '
        Me.lblCavity_reduction_insert_description11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description11.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description11.Name = "lblCavity_reduction_insert_description11"
        Me.lblCavity_reduction_insert_description11.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description11.TabIndex = 100
        Me.lblCavity_reduction_insert_description11.Text = "Insert desc1"
        '
        'lblCavity_reduction_insert_id11
        '
        Me.lblCavity_reduction_insert_id11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id11.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id11.Name = "lblCavity_reduction_insert_id11"
        Me.lblCavity_reduction_insert_id11.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id11.TabIndex = 99
        Me.lblCavity_reduction_insert_id11.Text = "Insert ID"
        '
        'gpbCavity_reduction10
        '
        Me.gpbCavity_reduction10.Controls.Add(Me.lblCavity_reduction_insert_description10)
        Me.gpbCavity_reduction10.Controls.Add(Me.lblCavity_reduction_insert_id10)
        Me.gpbCavity_reduction10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction10.Location = New System.Drawing.Point(110, 69)
        Me.gpbCavity_reduction10.Name = "gpbCavity_reduction10"
        Me.gpbCavity_reduction10.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction10.TabIndex = 108
        Me.gpbCavity_reduction10.TabStop = False
        Me.gpbCavity_reduction10.Text = "10"
        '
        'lblCavity_reduction_insert_description10
        '
        Me.lblCavity_reduction_insert_description10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description10.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description10.Name = "lblCavity_reduction_insert_description10"
        Me.lblCavity_reduction_insert_description10.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description10.TabIndex = 100
        Me.lblCavity_reduction_insert_description10.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id10
        '
        Me.lblCavity_reduction_insert_id10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id10.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id10.Name = "lblCavity_reduction_insert_id10"
        Me.lblCavity_reduction_insert_id10.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id10.TabIndex = 99
        Me.lblCavity_reduction_insert_id10.Text = "Insert ID"
        '
        'gpbCavity_reduction8
        '
        Me.gpbCavity_reduction8.Controls.Add(Me.lblCavity_reduction_insert_description8)
        Me.gpbCavity_reduction8.Controls.Add(Me.lblCavity_reduction_insert_id8)
        Me.gpbCavity_reduction8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction8.Location = New System.Drawing.Point(734, 7)
        Me.gpbCavity_reduction8.Name = "gpbCavity_reduction8"
        Me.gpbCavity_reduction8.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction8.TabIndex = 107
        Me.gpbCavity_reduction8.TabStop = False
        Me.gpbCavity_reduction8.Text = "8"
        '
        'lblCavity_reduction_insert_description8
        '
        Me.lblCavity_reduction_insert_description8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description8.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description8.Name = "lblCavity_reduction_insert_description8"
        Me.lblCavity_reduction_insert_description8.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description8.TabIndex = 100
        Me.lblCavity_reduction_insert_description8.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id8
        '
        Me.lblCavity_reduction_insert_id8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id8.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id8.Name = "lblCavity_reduction_insert_id8"
        Me.lblCavity_reduction_insert_id8.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id8.TabIndex = 99
        Me.lblCavity_reduction_insert_id8.Text = "Insert ID"
        '
        'gpbCavity_reduction65
        '
        Me.gpbCavity_reduction65.Controls.Add(Me.lblCavity_reduction_insert_description65)
        Me.gpbCavity_reduction65.Controls.Add(Me.lblCavity_reduction_insert_id65)
        Me.gpbCavity_reduction65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction65.Location = New System.Drawing.Point(6, 507)
        Me.gpbCavity_reduction65.Name = "gpbCavity_reduction65"
        Me.gpbCavity_reduction65.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction65.TabIndex = 106
        Me.gpbCavity_reduction65.TabStop = False
        Me.gpbCavity_reduction65.Text = "65"
        '
        'lblCavity_reduction_insert_description65
        '
        Me.lblCavity_reduction_insert_description65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description65.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description65.Name = "lblCavity_reduction_insert_description65"
        Me.lblCavity_reduction_insert_description65.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description65.TabIndex = 100
        Me.lblCavity_reduction_insert_description65.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id65
        '
        Me.lblCavity_reduction_insert_id65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id65.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id65.Name = "lblCavity_reduction_insert_id65"
        Me.lblCavity_reduction_insert_id65.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id65.TabIndex = 99
        Me.lblCavity_reduction_insert_id65.Text = "Insert ID"
        '
        'gpbCavity_reduction49
        '
        Me.gpbCavity_reduction49.Controls.Add(Me.lblCavity_reduction_insert_description49)
        Me.gpbCavity_reduction49.Controls.Add(Me.lblCavity_reduction_insert_id49)
        Me.gpbCavity_reduction49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction49.Location = New System.Drawing.Point(6, 381)
        Me.gpbCavity_reduction49.Name = "gpbCavity_reduction49"
        Me.gpbCavity_reduction49.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction49.TabIndex = 101
        Me.gpbCavity_reduction49.TabStop = False
        Me.gpbCavity_reduction49.Text = "49"
        '
        'lblCavity_reduction_insert_description49
        '
        Me.lblCavity_reduction_insert_description49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description49.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description49.Name = "lblCavity_reduction_insert_description49"
        Me.lblCavity_reduction_insert_description49.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description49.TabIndex = 100
    End Sub
End Class
