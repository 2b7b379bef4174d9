Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Me.btnCavity_reduction_open.Location = New System.Drawing.Point(721, 617)
        Me.btnCavity_reduction_open.Name = "btnCavity_reduction_open"
        Me.btnCavity_reduction_open.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_open.TabIndex = 98
        Me.btnCavity_reduction_open.Text = "Open"
        Me.btnCavity_reduction_open.UseVisualStyleBackColor = True
        'btnCavity_reduction_close
        Me.btnCavity_reduction_close.Location = New System.Drawing.Point(625, 617)
        Me.btnCavity_reduction_close.Name = "btnCavity_reduction_close"
        Me.btnCavity_reduction_close.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_close.TabIndex = 97
        Me.btnCavity_reduction_close.Text = "Close"
        Me.btnCavity_reduction_close.UseVisualStyleBackColor = True
        'btnCavity_reduction_cancel
        Me.btnCavity_reduction_cancel.Location = New System.Drawing.Point(913, 617)
        Me.btnCavity_reduction_cancel.Name = "btnCavity_reduction_cancel"
        Me.btnCavity_reduction_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCavity_reduction_cancel.TabIndex = 96
        Me.btnCavity_reduction_cancel.Text = "Cancel"
        Me.btnCavity_reduction_cancel.UseVisualStyleBackColor = True
        'gpbCavity_reduction
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction72)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction71)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction70)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction64)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction69)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction68)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction63)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction62)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction61)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction60)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction67)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction59)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction66)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction58)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction56)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction55)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction54)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction48)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction47)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction53)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction52)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction51)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction50)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction46)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction45)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction44)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction43)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction42)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction40)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction32)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction39)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction31)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction38)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction37)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction36)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction35)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction34)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction30)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction29)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction28)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction27)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction26)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction24)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction23)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction22)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction21)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction20)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction19)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction18)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction16)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction15)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction14)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction12)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction13)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction11)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction10)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction8)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction65)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction49)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction57)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction33)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction25)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction41)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction17)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction9)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction7)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction6)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction5)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction3)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction2)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction4)
        Me.gpbCavity_reduction.Controls.Add(Me.gpbCavity_reduction1)
        Me.gpbCavity_reduction.Location = New System.Drawing.Point(167, 39)
        Me.gpbCavity_reduction.Name = "gpbCavity_reduction"
        Me.gpbCavity_reduction.Size = New System.Drawing.Size(836, 572)
        Me.gpbCavity_reduction.TabIndex = 95
        Me.gpbCavity_reduction.TabStop = False
        'gpbCavity_reduction72
        Me.gpbCavity_reduction72.Controls.Add(Me.lblCavity_reduction_insert_description72)
        Me.gpbCavity_reduction72.Controls.Add(Me.lblCavity_reduction_insert_id72)
        Me.gpbCavity_reduction72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction72.Location = New System.Drawing.Point(734, 507)
        Me.gpbCavity_reduction72.Name = "gpbCavity_reduction72"
        Me.gpbCavity_reduction72.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction72.TabIndex = 162
        Me.gpbCavity_reduction72.TabStop = False
        Me.gpbCavity_reduction72.Text = "72"
        'lblCavity_reduction_insert_description72
        Me.lblCavity_reduction_insert_description72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description72.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description72.Name = "lblCavity_reduction_insert_description72"
        Me.lblCavity_reduction_insert_description72.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description72.TabIndex = 100
        Me.lblCavity_reduction_insert_description72.Text = "Insert desc"
        'lblCavity_reduction_insert_id72
        Me.lblCavity_reduction_insert_id72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id72.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id72.Name = "lblCavity_reduction_insert_id72"
        Me.lblCavity_reduction_insert_id72.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id72.TabIndex = 99
        Me.lblCavity_reduction_insert_id72.Text = "Insert ID"
        'gpbCavity_reduction71
        Me.gpbCavity_reduction71.Controls.Add(Me.lblCavity_reduction_insert_description71)
        Me.gpbCavity_reduction71.Controls.Add(Me.lblCavity_reduction_insert_id71)
        Me.gpbCavity_reduction71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction71.Location = New System.Drawing.Point(630, 507)
        Me.gpbCavity_reduction71.Name = "gpbCavity_reduction71"
        Me.gpbCavity_reduction71.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction71.TabIndex = 161
        Me.gpbCavity_reduction71.TabStop = False
        Me.gpbCavity_reduction71.Text = "71"
        'lblCavity_reduction_insert_description71
        Me.lblCavity_reduction_insert_description71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description71.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description71.Name = "lblCavity_reduction_insert_description71"
        Me.lblCavity_reduction_insert_description71.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description71.TabIndex = 100
        Me.lblCavity_reduction_insert_description71.Text = "Insert desc"
        'lblCavity_reduction_insert_id71
        Me.lblCavity_reduction_insert_id71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id71.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id71.Name = "lblCavity_reduction_insert_id71"
        Me.lblCavity_reduction_insert_id71.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id71.TabIndex = 99
        Me.lblCavity_reduction_insert_id71.Text = "Insert ID"
        'gpbCavity_reduction70
        Me.gpbCavity_reduction70.Controls.Add(Me.lblCavity_reduction_insert_description70)
        Me.gpbCavity_reduction70.Controls.Add(Me.lblCavity_reduction_insert_id70)
        Me.gpbCavity_reduction70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction70.Location = New System.Drawing.Point(526, 507)
        Me.gpbCavity_reduction70.Name = "gpbCavity_reduction70"
        Me.gpbCavity_reduction70.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction70.TabIndex = 160
        Me.gpbCavity_reduction70.TabStop = False
        Me.gpbCavity_reduction70.Text = "70"
        'lblCavity_reduction_insert_description70
        Me.lblCavity_reduction_insert_description70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description70.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description70.Name = "lblCavity_reduction_insert_description70"
        Me.lblCavity_reduction_insert_description70.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description70.TabIndex = 100
        Me.lblCavity_reduction_insert_description70.Text = "Insert desc"
        'lblCavity_reduction_insert_id70
        Me.lblCavity_reduction_insert_id70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id70.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id70.Name = "lblCavity_reduction_insert_id70"
        Me.lblCavity_reduction_insert_id70.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id70.TabIndex = 99
        Me.lblCavity_reduction_insert_id70.Text = "Insert ID"
        'gpbCavity_reduction64
        Me.gpbCavity_reduction64.Controls.Add(Me.lblCavity_reduction_insert_description64)
        Me.gpbCavity_reduction64.Controls.Add(Me.lblCavity_reduction_insert_id64)
        Me.gpbCavity_reduction64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction64.Location = New System.Drawing.Point(734, 445)
        Me.gpbCavity_reduction64.Name = "gpbCavity_reduction64"
        Me.gpbCavity_reduction64.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction64.TabIndex = 159
        Me.gpbCavity_reduction64.TabStop = False
        Me.gpbCavity_reduction64.Text = "64"
        'lblCavity_reduction_insert_description64
        Me.lblCavity_reduction_insert_description64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description64.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description64.Name = "lblCavity_reduction_insert_description64"
        Me.lblCavity_reduction_insert_description64.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description64.TabIndex = 100
        Me.lblCavity_reduction_insert_description64.Text = "Insert desc"
        'lblCavity_reduction_insert_id64
        Me.lblCavity_reduction_insert_id64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id64.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id64.Name = "lblCavity_reduction_insert_id64"
        Me.lblCavity_reduction_insert_id64.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id64.TabIndex = 99
        Me.lblCavity_reduction_insert_id64.Text = "Insert ID"
        'gpbCavity_reduction69
        Me.gpbCavity_reduction69.Controls.Add(Me.lblCavity_reduction_insert_description69)
        Me.gpbCavity_reduction69.Controls.Add(Me.lblCavity_reduction_insert_id69)
        Me.gpbCavity_reduction69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction69.Location = New System.Drawing.Point(422, 507)
        Me.gpbCavity_reduction69.Name = "gpbCavity_reduction69"
        Me.gpbCavity_reduction69.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction69.TabIndex = 158
        Me.gpbCavity_reduction69.TabStop = False
        Me.gpbCavity_reduction69.Text = "69"
        'lblCavity_reduction_insert_description69
        Me.lblCavity_reduction_insert_description69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description69.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description69.Name = "lblCavity_reduction_insert_description69"
        Me.lblCavity_reduction_insert_description69.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description69.TabIndex = 100
        Me.lblCavity_reduction_insert_description69.Text = "Insert desc"
        'lblCavity_reduction_insert_id69
        Me.lblCavity_reduction_insert_id69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id69.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id69.Name = "lblCavity_reduction_insert_id69"
        Me.lblCavity_reduction_insert_id69.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id69.TabIndex = 99
        Me.lblCavity_reduction_insert_id69.Text = "Insert ID"
        'gpbCavity_reduction68
        Me.gpbCavity_reduction68.Controls.Add(Me.lblCavity_reduction_insert_description68)
        Me.gpbCavity_reduction68.Controls.Add(Me.lblCavity_reduction_insert_id68)
        Me.gpbCavity_reduction68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction68.Location = New System.Drawing.Point(318, 507)
        Me.gpbCavity_reduction68.Name = "gpbCavity_reduction68"
        Me.gpbCavity_reduction68.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction68.TabIndex = 157
        Me.gpbCavity_reduction68.TabStop = False
        Me.gpbCavity_reduction68.Text = "68"
        'lblCavity_reduction_insert_description68
        Me.lblCavity_reduction_insert_description68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description68.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description68.Name = "lblCavity_reduction_insert_description68"
        Me.lblCavity_reduction_insert_description68.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description68.TabIndex = 100
        Me.lblCavity_reduction_insert_description68.Text = "Insert desc"
        'lblCavity_reduction_insert_id68
        Me.lblCavity_reduction_insert_id68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id68.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id68.Name = "lblCavity_reduction_insert_id68"
        Me.lblCavity_reduction_insert_id68.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id68.TabIndex = 99
        Me.lblCavity_reduction_insert_id68.Text = "Insert ID"
        'gpbCavity_reduction63
        Me.gpbCavity_reduction63.Controls.Add(Me.lblCavity_reduction_insert_description63)
        Me.gpbCavity_reduction63.Controls.Add(Me.lblCavity_reduction_insert_id63)
        Me.gpbCavity_reduction63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction63.Location = New System.Drawing.Point(630, 445)
        Me.gpbCavity_reduction63.Name = "gpbCavity_reduction63"
        Me.gpbCavity_reduction63.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction63.TabIndex = 156
        Me.gpbCavity_reduction63.TabStop = False
        Me.gpbCavity_reduction63.Text = "63"
        'lblCavity_reduction_insert_description63
        Me.lblCavity_reduction_insert_description63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description63.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description63.Name = "lblCavity_reduction_insert_description63"
        Me.lblCavity_reduction_insert_description63.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description63.TabIndex = 100
        Me.lblCavity_reduction_insert_description63.Text = "Insert desc"
        'lblCavity_reduction_insert_id63
        Me.lblCavity_reduction_insert_id63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id63.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id63.Name = "lblCavity_reduction_insert_id63"
        Me.lblCavity_reduction_insert_id63.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id63.TabIndex = 99
        Me.lblCavity_reduction_insert_id63.Text = "Insert ID"
        'gpbCavity_reduction62
        Me.gpbCavity_reduction62.Controls.Add(Me.lblCavity_reduction_insert_description62)
        Me.gpbCavity_reduction62.Controls.Add(Me.lblCavity_reduction_insert_id62)
        Me.gpbCavity_reduction62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction62.Location = New System.Drawing.Point(526, 445)
        Me.gpbCavity_reduction62.Name = "gpbCavity_reduction62"
        Me.gpbCavity_reduction62.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction62.TabIndex = 155
        Me.gpbCavity_reduction62.TabStop = False
        Me.gpbCavity_reduction62.Text = "62"
        'lblCavity_reduction_insert_description62
        Me.lblCavity_reduction_insert_description62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description62.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description62.Name = "lblCavity_reduction_insert_description62"
        Me.lblCavity_reduction_insert_description62.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description62.TabIndex = 100
        Me.lblCavity_reduction_insert_description62.Text = "Insert desc"
        'lblCavity_reduction_insert_id62
        Me.lblCavity_reduction_insert_id62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id62.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id62.Name = "lblCavity_reduction_insert_id62"
        Me.lblCavity_reduction_insert_id62.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id62.TabIndex = 99
        Me.lblCavity_reduction_insert_id62.Text = "Insert ID"
        'gpbCavity_reduction61
        Me.gpbCavity_reduction61.Controls.Add(Me.lblCavity_reduction_insert_description61)
        Me.gpbCavity_reduction61.Controls.Add(Me.lblCavity_reduction_insert_id61)
        Me.gpbCavity_reduction61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction61.Location = New System.Drawing.Point(422, 445)
        Me.gpbCavity_reduction61.Name = "gpbCavity_reduction61"
        Me.gpbCavity_reduction61.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction61.TabIndex = 154
        Me.gpbCavity_reduction61.TabStop = False
        Me.gpbCavity_reduction61.Text = "61"
        'lblCavity_reduction_insert_description61
        Me.lblCavity_reduction_insert_description61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description61.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description61.Name = "lblCavity_reduction_insert_description61"
        Me.lblCavity_reduction_insert_description61.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description61.TabIndex = 100
        Me.lblCavity_reduction_insert_description61.Text = "Insert desc"
        'lblCavity_reduction_insert_id61
        Me.lblCavity_reduction_insert_id61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id61.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id61.Name = "lblCavity_reduction_insert_id61"
        Me.lblCavity_reduction_insert_id61.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id61.TabIndex = 99
        Me.lblCavity_reduction_insert_id61.Text = "Insert ID"
        'gpbCavity_reduction60
        Me.gpbCavity_reduction60.Controls.Add(Me.lblCavity_reduction_insert_description60)
        Me.gpbCavity_reduction60.Controls.Add(Me.lblCavity_reduction_insert_id60)
        Me.gpbCavity_reduction60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction60.Location = New System.Drawing.Point(318, 445)
        Me.gpbCavity_reduction60.Name = "gpbCavity_reduction60"
        Me.gpbCavity_reduction60.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction60.TabIndex = 153
        Me.gpbCavity_reduction60.TabStop = False
        Me.gpbCavity_reduction60.Text = "60"
        'lblCavity_reduction_insert_description60
        Me.lblCavity_reduction_insert_description60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description60.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description60.Name = "lblCavity_reduction_insert_description60"
        Me.lblCavity_reduction_insert_description60.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description60.TabIndex = 100
        Me.lblCavity_reduction_insert_description60.Text = "Insert desc"
        'lblCavity_reduction_insert_id60
        Me.lblCavity_reduction_insert_id60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id60.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id60.Name = "lblCavity_reduction_insert_id60"
        Me.lblCavity_reduction_insert_id60.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id60.TabIndex = 99
        Me.lblCavity_reduction_insert_id60.Text = "Insert ID"
        'gpbCavity_reduction67
        Me.gpbCavity_reduction67.Controls.Add(Me.lblCavity_reduction_insert_description67)
        Me.gpbCavity_reduction67.Controls.Add(Me.lblCavity_reduction_insert_id67)
        Me.gpbCavity_reduction67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction67.Location = New System.Drawing.Point(214, 507)
        Me.gpbCavity_reduction67.Name = "gpbCavity_reduction67"
        Me.gpbCavity_reduction67.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction67.TabIndex = 152
        Me.gpbCavity_reduction67.TabStop = False
        Me.gpbCavity_reduction67.Text = "67"
        'lblCavity_reduction_insert_description67
        Me.lblCavity_reduction_insert_description67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description67.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description67.Name = "lblCavity_reduction_insert_description67"
        Me.lblCavity_reduction_insert_description67.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description67.TabIndex = 100
        Me.lblCavity_reduction_insert_description67.Text = "Insert desc"
        'lblCavity_reduction_insert_id67
        Me.lblCavity_reduction_insert_id67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id67.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id67.Name = "lblCavity_reduction_insert_id67"
        Me.lblCavity_reduction_insert_id67.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id67.TabIndex = 99
        Me.lblCavity_reduction_insert_id67.Text = "Insert ID"
        'gpbCavity_reduction59
        Me.gpbCavity_reduction59.Controls.Add(Me.lblCavity_reduction_insert_description59)
        Me.gpbCavity_reduction59.Controls.Add(Me.lblCavity_reduction_insert_id59)
        Me.gpbCavity_reduction59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction59.Location = New System.Drawing.Point(214, 445)
        Me.gpbCavity_reduction59.Name = "gpbCavity_reduction59"
        Me.gpbCavity_reduction59.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction59.TabIndex = 151
        Me.gpbCavity_reduction59.TabStop = False
        Me.gpbCavity_reduction59.Text = "59"
        'lblCavity_reduction_insert_description59
        Me.lblCavity_reduction_insert_description59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description59.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description59.Name = "lblCavity_reduction_insert_description59"
        Me.lblCavity_reduction_insert_description59.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description59.TabIndex = 100
        Me.lblCavity_reduction_insert_description59.Text = "Insert desc"
        'lblCavity_reduction_insert_id59
        Me.lblCavity_reduction_insert_id59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id59.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id59.Name = "lblCavity_reduction_insert_id59"
        Me.lblCavity_reduction_insert_id59.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id59.TabIndex = 99
        Me.lblCavity_reduction_insert_id59.Text = "Insert ID"
        'gpbCavity_reduction66
        Me.gpbCavity_reduction66.Controls.Add(Me.lblCavity_reduction_insert_description66)
        Me.gpbCavity_reduction66.Controls.Add(Me.lblCavity_reduction_insert_id66)
        Me.gpbCavity_reduction66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction66.Location = New System.Drawing.Point(110, 507)
        Me.gpbCavity_reduction66.Name = "gpbCavity_reduction66"
        Me.gpbCavity_reduction66.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction66.TabIndex = 150
        Me.gpbCavity_reduction66.TabStop = False
        Me.gpbCavity_reduction66.Text = "66"
        'lblCavity_reduction_insert_description66
        Me.lblCavity_reduction_insert_description66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description66.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description66.Name = "lblCavity_reduction_insert_description66"
        Me.lblCavity_reduction_insert_description66.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description66.TabIndex = 100
        Me.lblCavity_reduction_insert_description66.Text = "Insert desc"
        'lblCavity_reduction_insert_id66
        Me.lblCavity_reduction_insert_id66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id66.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id66.Name = "lblCavity_reduction_insert_id66"
        Me.lblCavity_reduction_insert_id66.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id66.TabIndex = 99
        Me.lblCavity_reduction_insert_id66.Text = "Insert ID"
        'gpbCavity_reduction58
        Me.gpbCavity_reduction58.Controls.Add(Me.lblCavity_reduction_insert_description58)
        Me.gpbCavity_reduction58.Controls.Add(Me.lblCavity_reduction_insert_id58)
        Me.gpbCavity_reduction58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction58.Location = New System.Drawing.Point(110, 445)
        Me.gpbCavity_reduction58.Name = "gpbCavity_reduction58"
        Me.gpbCavity_reduction58.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction58.TabIndex = 149
        Me.gpbCavity_reduction58.TabStop = False
        Me.gpbCavity_reduction58.Text = "58"
        'lblCavity_reduction_insert_description58
        Me.lblCavity_reduction_insert_description58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description58.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description58.Name = "lblCavity_reduction_insert_description58"
        Me.lblCavity_reduction_insert_description58.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description58.TabIndex = 100
        Me.lblCavity_reduction_insert_description58.Text = "Insert desc"
        'lblCavity_reduction_insert_id58
        Me.lblCavity_reduction_insert_id58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id58.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id58.Name = "lblCavity_reduction_insert_id58"
        Me.lblCavity_reduction_insert_id58.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id58.TabIndex = 99
        Me.lblCavity_reduction_insert_id58.Text = "Insert ID"
        'gpbCavity_reduction56
        Me.gpbCavity_reduction56.Controls.Add(Me.lblCavity_reduction_insert_description56)
        Me.gpbCavity_reduction56.Controls.Add(Me.lblCavity_reduction_insert_id56)
        Me.gpbCavity_reduction56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction56.Location = New System.Drawing.Point(734, 381)
        Me.gpbCavity_reduction56.Name = "gpbCavity_reduction56"
        Me.gpbCavity_reduction56.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction56.TabIndex = 148
        Me.gpbCavity_reduction56.TabStop = False
        Me.gpbCavity_reduction56.Text = "56"
        'lblCavity_reduction_insert_description56
        Me.lblCavity_reduction_insert_description56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description56.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description56.Name = "lblCavity_reduction_insert_description56"
        Me.lblCavity_reduction_insert_description56.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description56.TabIndex = 100
        Me.lblCavity_reduction_insert_description56.Text = "Insert desc"
        'lblCavity_reduction_insert_id56
        Me.lblCavity_reduction_insert_id56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id56.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id56.Name = "lblCavity_reduction_insert_id56"
        Me.lblCavity_reduction_insert_id56.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id56.TabIndex = 99
        Me.lblCavity_reduction_insert_id56.Text = "Insert ID"
        'gpbCavity_reduction55
        Me.gpbCavity_reduction55.Controls.Add(Me.lblCavity_reduction_insert_description55)
        Me.gpbCavity_reduction55.Controls.Add(Me.lblCavity_reduction_insert_id55)
        Me.gpbCavity_reduction55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction55.Location = New System.Drawing.Point(630, 381)
        Me.gpbCavity_reduction55.Name = "gpbCavity_reduction55"
        Me.gpbCavity_reduction55.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction55.TabIndex = 147
        Me.gpbCavity_reduction55.TabStop = False
        Me.gpbCavity_reduction55.Text = "55"
        'lblCavity_reduction_insert_description55
        Me.lblCavity_reduction_insert_description55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description55.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description55.Name = "lblCavity_reduction_insert_description55"
        Me.lblCavity_reduction_insert_description55.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description55.TabIndex = 100
        Me.lblCavity_reduction_insert_description55.Text = "Insert desc"
        'lblCavity_reduction_insert_id55
        Me.lblCavity_reduction_insert_id55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id55.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id55.Name = "lblCavity_reduction_insert_id55"
        Me.lblCavity_reduction_insert_id55.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id55.TabIndex = 99
        Me.lblCavity_reduction_insert_id55.Text = "Insert ID"
        'gpbCavity_reduction54
        Me.gpbCavity_reduction54.Controls.Add(Me.lblCavity_reduction_insert_description54)
        Me.gpbCavity_reduction54.Controls.Add(Me.lblCavity_reduction_insert_id54)
        Me.gpbCavity_reduction54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction54.Location = New System.Drawing.Point(526, 381)
        Me.gpbCavity_reduction54.Name = "gpbCavity_reduction54"
        Me.gpbCavity_reduction54.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction54.TabIndex = 146
        Me.gpbCavity_reduction54.TabStop = False
        Me.gpbCavity_reduction54.Text = "54"
        'lblCavity_reduction_insert_description54
        Me.lblCavity_reduction_insert_description54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description54.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description54.Name = "lblCavity_reduction_insert_description54"
        Me.lblCavity_reduction_insert_description54.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description54.TabIndex = 100
        Me.lblCavity_reduction_insert_description54.Text = "Insert desc"
        'lblCavity_reduction_insert_id54
        Me.lblCavity_reduction_insert_id54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id54.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id54.Name = "lblCavity_reduction_insert_id54"
        Me.lblCavity_reduction_insert_id54.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id54.TabIndex = 99
        Me.lblCavity_reduction_insert_id54.Text = "Insert ID"
        'gpbCavity_reduction48
        Me.gpbCavity_reduction48.Controls.Add(Me.lblCavity_reduction_insert_description48)
        Me.gpbCavity_reduction48.Controls.Add(Me.lblCavity_reduction_insert_id48)
        Me.gpbCavity_reduction48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction48.Location = New System.Drawing.Point(734, 318)
        Me.gpbCavity_reduction48.Name = "gpbCavity_reduction48"
        Me.gpbCavity_reduction48.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction48.TabIndex = 145
        Me.gpbCavity_reduction48.TabStop = False
        Me.gpbCavity_reduction48.Text = "48"
        'lblCavity_reduction_insert_description48
        Me.lblCavity_reduction_insert_description48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description48.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description48.Name = "lblCavity_reduction_insert_description48"
        Me.lblCavity_reduction_insert_description48.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description48.TabIndex = 100
        Me.lblCavity_reduction_insert_description48.Text = "Insert desc"
        'lblCavity_reduction_insert_id48
        Me.lblCavity_reduction_insert_id48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id48.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id48.Name = "lblCavity_reduction_insert_id48"
        Me.lblCavity_reduction_insert_id48.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id48.TabIndex = 99
        Me.lblCavity_reduction_insert_id48.Text = "Insert ID"
        'gpbCavity_reduction47
        Me.gpbCavity_reduction47.Controls.Add(Me.lblCavity_reduction_insert_description47)
        Me.gpbCavity_reduction47.Controls.Add(Me.lblCavity_reduction_insert_id47)
        Me.gpbCavity_reduction47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction47.Location = New System.Drawing.Point(630, 318)
        Me.gpbCavity_reduction47.Name = "gpbCavity_reduction47"
        Me.gpbCavity_reduction47.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction47.TabIndex = 144
        Me.gpbCavity_reduction47.TabStop = False
        Me.gpbCavity_reduction47.Text = "47"
        'lblCavity_reduction_insert_description47
        Me.lblCavity_reduction_insert_description47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description47.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description47.Name = "lblCavity_reduction_insert_description47"
        Me.lblCavity_reduction_insert_description47.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description47.TabIndex = 100
        Me.lblCavity_reduction_insert_description47.Text = "Insert desc"
        'lblCavity_reduction_insert_id47
        Me.lblCavity_reduction_insert_id47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id47.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id47.Name = "lblCavity_reduction_insert_id47"
        Me.lblCavity_reduction_insert_id47.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id47.TabIndex = 99
        Me.lblCavity_reduction_insert_id47.Text = "Insert ID"
        'gpbCavity_reduction53
        Me.gpbCavity_reduction53.Controls.Add(Me.lblCavity_reduction_insert_description53)
        Me.gpbCavity_reduction53.Controls.Add(Me.lblCavity_reduction_insert_id53)
        Me.gpbCavity_reduction53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction53.Location = New System.Drawing.Point(422, 381)
        Me.gpbCavity_reduction53.Name = "gpbCavity_reduction53"
        Me.gpbCavity_reduction53.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction53.TabIndex = 143
        Me.gpbCavity_reduction53.TabStop = False
        Me.gpbCavity_reduction53.Text = "53"
        'lblCavity_reduction_insert_description53
        Me.lblCavity_reduction_insert_description53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description53.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description53.Name = "lblCavity_reduction_insert_description53"
        Me.lblCavity_reduction_insert_description53.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description53.TabIndex = 100
        Me.lblCavity_reduction_insert_description53.Text = "Insert desc"
        'lblCavity_reduction_insert_id53
        Me.lblCavity_reduction_insert_id53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id53.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id53.Name = "lblCavity_reduction_insert_id53"
        Me.lblCavity_reduction_insert_id53.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id53.TabIndex = 99
        Me.lblCavity_reduction_insert_id53.Text = "Insert ID"
        'gpbCavity_reduction52
        Me.gpbCavity_reduction52.Controls.Add(Me.lblCavity_reduction_insert_description52)
        Me.gpbCavity_reduction52.Controls.Add(Me.lblCavity_reduction_insert_id52)
        Me.gpbCavity_reduction52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction52.Location = New System.Drawing.Point(318, 381)
        Me.gpbCavity_reduction52.Name = "gpbCavity_reduction52"
        Me.gpbCavity_reduction52.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction52.TabIndex = 142
        Me.gpbCavity_reduction52.TabStop = False
        Me.gpbCavity_reduction52.Text = "52"
        'lblCavity_reduction_insert_description52
        Me.lblCavity_reduction_insert_description52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description52.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description52.Name = "lblCavity_reduction_insert_description52"
        Me.lblCavity_reduction_insert_description52.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description52.TabIndex = 100
        Me.lblCavity_reduction_insert_description52.Text = "Insert desc"
        'lblCavity_reduction_insert_id52
        Me.lblCavity_reduction_insert_id52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id52.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id52.Name = "lblCavity_reduction_insert_id52"
        Me.lblCavity_reduction_insert_id52.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id52.TabIndex = 99
        Me.lblCavity_reduction_insert_id52.Text = "Insert ID"
        'gpbCavity_reduction51
        Me.gpbCavity_reduction51.Controls.Add(Me.lblCavity_reduction_insert_description51)
        Me.gpbCavity_reduction51.Controls.Add(Me.lblCavity_reduction_insert_id51)
        Me.gpbCavity_reduction51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction51.Location = New System.Drawing.Point(214, 381)
        Me.gpbCavity_reduction51.Name = "gpbCavity_reduction51"
        Me.gpbCavity_reduction51.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction51.TabIndex = 141
        Me.gpbCavity_reduction51.TabStop = False
        Me.gpbCavity_reduction51.Text = "51"
        'lblCavity_reduction_insert_description51
        Me.lblCavity_reduction_insert_description51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description51.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description51.Name = "lblCavity_reduction_insert_description51"
        Me.lblCavity_reduction_insert_description51.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description51.TabIndex = 100
        Me.lblCavity_reduction_insert_description51.Text = "Insert desc"
        'lblCavity_reduction_insert_id51
        Me.lblCavity_reduction_insert_id51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id51.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id51.Name = "lblCavity_reduction_insert_id51"
        Me.lblCavity_reduction_insert_id51.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id51.TabIndex = 99
        Me.lblCavity_reduction_insert_id51.Text = "Insert ID"
        'gpbCavity_reduction50
        Me.gpbCavity_reduction50.Controls.Add(Me.lblCavity_reduction_insert_description50)
        Me.gpbCavity_reduction50.Controls.Add(Me.lblCavity_reduction_insert_id50)
        Me.gpbCavity_reduction50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction50.Location = New System.Drawing.Point(110, 381)
        Me.gpbCavity_reduction50.Name = "gpbCavity_reduction50"
        Me.gpbCavity_reduction50.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction50.TabIndex = 140
        Me.gpbCavity_reduction50.TabStop = False
        Me.gpbCavity_reduction50.Text = "50"
        'lblCavity_reduction_insert_description50
        Me.lblCavity_reduction_insert_description50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description50.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description50.Name = "lblCavity_reduction_insert_description50"
        Me.lblCavity_reduction_insert_description50.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description50.TabIndex = 100
        Me.lblCavity_reduction_insert_description50.Text = "Insert desc"
        'lblCavity_reduction_insert_id50
        Me.lblCavity_reduction_insert_id50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id50.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id50.Name = "lblCavity_reduction_insert_id50"
        Me.lblCavity_reduction_insert_id50.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id50.TabIndex = 99
        Me.lblCavity_reduction_insert_id50.Text = "Insert ID"
        'gpbCavity_reduction46
        Me.gpbCavity_reduction46.Controls.Add(Me.lblCavity_reduction_insert_description46)
        Me.gpbCavity_reduction46.Controls.Add(Me.lblCavity_reduction_insert_id46)
        Me.gpbCavity_reduction46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction46.Location = New System.Drawing.Point(526, 318)
        Me.gpbCavity_reduction46.Name = "gpbCavity_reduction46"
        Me.gpbCavity_reduction46.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction46.TabIndex = 139
        Me.gpbCavity_reduction46.TabStop = False
        Me.gpbCavity_reduction46.Text = "46"
        'lblCavity_reduction_insert_description46
        Me.lblCavity_reduction_insert_description46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description46.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description46.Name = "lblCavity_reduction_insert_description46"
        Me.lblCavity_reduction_insert_description46.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description46.TabIndex = 100
        Me.lblCavity_reduction_insert_description46.Text = "Insert desc"
        'lblCavity_reduction_insert_id46
        Me.lblCavity_reduction_insert_id46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id46.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id46.Name = "lblCavity_reduction_insert_id46"
        Me.lblCavity_reduction_insert_id46.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id46.TabIndex = 99
        Me.lblCavity_reduction_insert_id46.Text = "Insert ID"
        'gpbCavity_reduction45
        Me.gpbCavity_reduction45.Controls.Add(Me.lblCavity_reduction_insert_description45)
        Me.gpbCavity_reduction45.Controls.Add(Me.lblCavity_reduction_insert_id45)
        Me.gpbCavity_reduction45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction45.Location = New System.Drawing.Point(422, 318)
        Me.gpbCavity_reduction45.Name = "gpbCavity_reduction45"
        Me.gpbCavity_reduction45.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction45.TabIndex = 138
        Me.gpbCavity_reduction45.TabStop = False
        Me.gpbCavity_reduction45.Text = "45"
        'lblCavity_reduction_insert_description45
        Me.lblCavity_reduction_insert_description45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description45.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description45.Name = "lblCavity_reduction_insert_description45"
        Me.lblCavity_reduction_insert_description45.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description45.TabIndex = 100
        Me.lblCavity_reduction_insert_description45.Text = "Insert desc"
        'lblCavity_reduction_insert_id45
        Me.lblCavity_reduction_insert_id45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id45.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id45.Name = "lblCavity_reduction_insert_id45"
        Me.lblCavity_reduction_insert_id45.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id45.TabIndex = 99
        Me.lblCavity_reduction_insert_id45.Text = "Insert ID"
        'gpbCavity_reduction44
        Me.gpbCavity_reduction44.Controls.Add(Me.lblCavity_reduction_insert_description44)
        Me.gpbCavity_reduction44.Controls.Add(Me.lblCavity_reduction_insert_id44)
        Me.gpbCavity_reduction44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction44.Location = New System.Drawing.Point(318, 318)
        Me.gpbCavity_reduction44.Name = "gpbCavity_reduction44"
        Me.gpbCavity_reduction44.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction44.TabIndex = 137
        Me.gpbCavity_reduction44.TabStop = False
        Me.gpbCavity_reduction44.Text = "44"
        'lblCavity_reduction_insert_description44
        Me.lblCavity_reduction_insert_description44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description44.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description44.Name = "lblCavity_reduction_insert_description44"
        Me.lblCavity_reduction_insert_description44.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description44.TabIndex = 100
        Me.lblCavity_reduction_insert_description44.Text = "Insert desc"
        'lblCavity_reduction_insert_id44
        Me.lblCavity_reduction_insert_id44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id44.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id44.Name = "lblCavity_reduction_insert_id44"
        Me.lblCavity_reduction_insert_id44.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id44.TabIndex = 99
        Me.lblCavity_reduction_insert_id44.Text = "Insert ID"
        'gpbCavity_reduction43
        Me.gpbCavity_reduction43.Controls.Add(Me.lblCavity_reduction_insert_description43)
        Me.gpbCavity_reduction43.Controls.Add(Me.lblCavity_reduction_insert_id43)
        Me.gpbCavity_reduction43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction43.Location = New System.Drawing.Point(214, 318)
        Me.gpbCavity_reduction43.Name = "gpbCavity_reduction43"
        Me.gpbCavity_reduction43.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction43.TabIndex = 136
        Me.gpbCavity_reduction43.TabStop = False
        Me.gpbCavity_reduction43.Text = "43"
        'lblCavity_reduction_insert_description43
        Me.lblCavity_reduction_insert_description43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description43.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description43.Name = "lblCavity_reduction_insert_description43"
        Me.lblCavity_reduction_insert_description43.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description43.TabIndex = 100
        Me.lblCavity_reduction_insert_description43.Text = "Insert desc"
        'lblCavity_reduction_insert_id43
        Me.lblCavity_reduction_insert_id43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id43.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id43.Name = "lblCavity_reduction_insert_id43"
        Me.lblCavity_reduction_insert_id43.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id43.TabIndex = 99
        Me.lblCavity_reduction_insert_id43.Text = "Insert ID"
        'gpbCavity_reduction42
        Me.gpbCavity_reduction42.Controls.Add(Me.lblCavity_reduction_insert_description42)
        Me.gpbCavity_reduction42.Controls.Add(Me.lblCavity_reduction_insert_id42)
    End Sub

End Class
