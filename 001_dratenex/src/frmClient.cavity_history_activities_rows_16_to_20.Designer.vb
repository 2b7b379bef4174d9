Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblCavity_reduction_insert_description49.Text = "Insert desc"
        Me.lblCavity_reduction_insert_id49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id49.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id49.Name = "lblCavity_reduction_insert_id49"
        Me.lblCavity_reduction_insert_id49.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id49.TabIndex = 99
        Me.lblCavity_reduction_insert_id49.Text = "Insert ID"
        '
        'gpbCavity_reduction57
        '
        Me.gpbCavity_reduction57.Controls.Add(Me.lblCavity_reduction_insert_description57)
        Me.gpbCavity_reduction57.Controls.Add(Me.lblCavity_reduction_insert_id57)
        Me.gpbCavity_reduction57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction57.Location = New System.Drawing.Point(6, 445)
        Me.gpbCavity_reduction57.Name = "gpbCavity_reduction57"
        Me.gpbCavity_reduction57.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction57.TabIndex = 105
        Me.gpbCavity_reduction57.TabStop = False
        Me.gpbCavity_reduction57.Text = "57"
        '
        'lblCavity_reduction_insert_description57
        '
        Me.lblCavity_reduction_insert_description57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description57.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description57.Name = "lblCavity_reduction_insert_description57"
        Me.lblCavity_reduction_insert_description57.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description57.TabIndex = 100
        Me.lblCavity_reduction_insert_description57.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id57
        '
        Me.lblCavity_reduction_insert_id57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id57.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id57.Name = "lblCavity_reduction_insert_id57"
        Me.lblCavity_reduction_insert_id57.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id57.TabIndex = 99
        Me.lblCavity_reduction_insert_id57.Text = "Insert ID"
        '
        'gpbCavity_reduction33
        '
        Me.gpbCavity_reduction33.Controls.Add(Me.lblCavity_reduction_insert_description33)
        Me.gpbCavity_reduction33.Controls.Add(Me.lblCavity_reduction_insert_id33)
        Me.gpbCavity_reduction33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction33.Location = New System.Drawing.Point(6, 255)
        Me.gpbCavity_reduction33.Name = "gpbCavity_reduction33"
        Me.gpbCavity_reduction33.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction33.TabIndex = 101
        Me.gpbCavity_reduction33.TabStop = False
        Me.gpbCavity_reduction33.Text = "33"
        '
        'lblCavity_reduction_insert_description33
        '
        Me.lblCavity_reduction_insert_description33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description33.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description33.Name = "lblCavity_reduction_insert_description33"
        Me.lblCavity_reduction_insert_description33.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description33.TabIndex = 100
        Me.lblCavity_reduction_insert_description33.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id33
        '
        Me.lblCavity_reduction_insert_id33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id33.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id33.Name = "lblCavity_reduction_insert_id33"
        Me.lblCavity_reduction_insert_id33.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id33.TabIndex = 99
        Me.lblCavity_reduction_insert_id33.Text = "Insert ID"
        '
        'gpbCavity_reduction25
        '
        Me.gpbCavity_reduction25.Controls.Add(Me.lblCavity_reduction_insert_description25)
        Me.gpbCavity_reduction25.Controls.Add(Me.lblCavity_reduction_insert_id25)
        Me.gpbCavity_reduction25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction25.Location = New System.Drawing.Point(6, 193)
        Me.gpbCavity_reduction25.Name = "gpbCavity_reduction25"
        Me.gpbCavity_reduction25.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction25.TabIndex = 101
        Me.gpbCavity_reduction25.TabStop = False
        Me.gpbCavity_reduction25.Text = "25"
        '
        'lblCavity_reduction_insert_description25
        '
        Me.lblCavity_reduction_insert_description25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description25.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description25.Name = "lblCavity_reduction_insert_description25"
        Me.lblCavity_reduction_insert_description25.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description25.TabIndex = 100
        Me.lblCavity_reduction_insert_description25.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id25
        '
        Me.lblCavity_reduction_insert_id25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id25.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id25.Name = "lblCavity_reduction_insert_id25"
        Me.lblCavity_reduction_insert_id25.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id25.TabIndex = 99
        Me.lblCavity_reduction_insert_id25.Text = "Insert ID"
        '
        'gpbCavity_reduction41
        '
        Me.gpbCavity_reduction41.Controls.Add(Me.lblCavity_reduction_insert_description41)
        Me.gpbCavity_reduction41.Controls.Add(Me.lblCavity_reduction_insert_id41)
        Me.gpbCavity_reduction41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction41.Location = New System.Drawing.Point(6, 318)
        Me.gpbCavity_reduction41.Name = "gpbCavity_reduction41"
        Me.gpbCavity_reduction41.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction41.TabIndex = 104
        Me.gpbCavity_reduction41.TabStop = False
        Me.gpbCavity_reduction41.Text = "41"
        '
        'lblCavity_reduction_insert_description41
        '
        Me.lblCavity_reduction_insert_description41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description41.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description41.Name = "lblCavity_reduction_insert_description41"
        Me.lblCavity_reduction_insert_description41.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description41.TabIndex = 100
        Me.lblCavity_reduction_insert_description41.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id41
        '
        Me.lblCavity_reduction_insert_id41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id41.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id41.Name = "lblCavity_reduction_insert_id41"
        Me.lblCavity_reduction_insert_id41.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id41.TabIndex = 99
        Me.lblCavity_reduction_insert_id41.Text = "Insert ID"
        '
        'gpbCavity_reduction17
        '
        Me.gpbCavity_reduction17.Controls.Add(Me.lblCavity_reduction_insert_description17)
        Me.gpbCavity_reduction17.Controls.Add(Me.lblCavity_reduction_insert_id17)
        Me.gpbCavity_reduction17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction17.Location = New System.Drawing.Point(6, 131)
        Me.gpbCavity_reduction17.Name = "gpbCavity_reduction17"
        Me.gpbCavity_reduction17.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction17.TabIndex = 103
        Me.gpbCavity_reduction17.TabStop = False
        Me.gpbCavity_reduction17.Text = "17"
        '
        'lblCavity_reduction_insert_description17
        '
        Me.lblCavity_reduction_insert_description17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description17.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description17.Name = "lblCavity_reduction_insert_description17"
        Me.lblCavity_reduction_insert_description17.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description17.TabIndex = 100
        Me.lblCavity_reduction_insert_description17.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id17
        '
        Me.lblCavity_reduction_insert_id17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id17.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id17.Name = "lblCavity_reduction_insert_id17"
        Me.lblCavity_reduction_insert_id17.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id17.TabIndex = 99
        Me.lblCavity_reduction_insert_id17.Text = "Insert ID"
        '
        'gpbCavity_reduction9
        '
        Me.gpbCavity_reduction9.Controls.Add(Me.lblCavity_reduction_insert_description9)
        Me.gpbCavity_reduction9.Controls.Add(Me.lblCavity_reduction_insert_id9)
        Me.gpbCavity_reduction9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction9.Location = New System.Drawing.Point(6, 69)
        Me.gpbCavity_reduction9.Name = "gpbCavity_reduction9"
        Me.gpbCavity_reduction9.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction9.TabIndex = 102
        Me.gpbCavity_reduction9.TabStop = False
        Me.gpbCavity_reduction9.Text = "9"
        '
        'lblCavity_reduction_insert_description9
        '
        Me.lblCavity_reduction_insert_description9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description9.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description9.Name = "lblCavity_reduction_insert_description9"
        Me.lblCavity_reduction_insert_description9.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description9.TabIndex = 100
        Me.lblCavity_reduction_insert_description9.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id9
        '
        Me.lblCavity_reduction_insert_id9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id9.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id9.Name = "lblCavity_reduction_insert_id9"
        Me.lblCavity_reduction_insert_id9.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id9.TabIndex = 99
        Me.lblCavity_reduction_insert_id9.Text = "Insert ID"
        '
        'gpbCavity_reduction7
        '
        Me.gpbCavity_reduction7.Controls.Add(Me.lblCavity_reduction_insert_description7)
        Me.gpbCavity_reduction7.Controls.Add(Me.lblCavity_reduction_insert_id7)
        Me.gpbCavity_reduction7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction7.Location = New System.Drawing.Point(630, 7)
        Me.gpbCavity_reduction7.Name = "gpbCavity_reduction7"
        Me.gpbCavity_reduction7.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction7.TabIndex = 101
        Me.gpbCavity_reduction7.TabStop = False
        Me.gpbCavity_reduction7.Text = "7"
        '
        'lblCavity_reduction_insert_description7
        '
        Me.lblCavity_reduction_insert_description7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description7.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description7.Name = "lblCavity_reduction_insert_description7"
        Me.lblCavity_reduction_insert_description7.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description7.TabIndex = 100
        Me.lblCavity_reduction_insert_description7.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id7
        '
        Me.lblCavity_reduction_insert_id7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id7.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id7.Name = "lblCavity_reduction_insert_id7"
        Me.lblCavity_reduction_insert_id7.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id7.TabIndex = 99
        Me.lblCavity_reduction_insert_id7.Text = "Insert ID"
        '
        'gpbCavity_reduction6
        '
        Me.gpbCavity_reduction6.Controls.Add(Me.lblCavity_reduction_insert_description6)
        Me.gpbCavity_reduction6.Controls.Add(Me.lblCavity_reduction_insert_id6)
        Me.gpbCavity_reduction6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction6.Location = New System.Drawing.Point(526, 7)
        Me.gpbCavity_reduction6.Name = "gpbCavity_reduction6"
        Me.gpbCavity_reduction6.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction6.TabIndex = 101
        Me.gpbCavity_reduction6.TabStop = False
        Me.gpbCavity_reduction6.Text = "6"
        '
        'lblCavity_reduction_insert_description6
        '
        Me.lblCavity_reduction_insert_description6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description6.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description6.Name = "lblCavity_reduction_insert_description6"
        Me.lblCavity_reduction_insert_description6.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description6.TabIndex = 100
        Me.lblCavity_reduction_insert_description6.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id6
        '
        Me.lblCavity_reduction_insert_id6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id6.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id6.Name = "lblCavity_reduction_insert_id6"
        Me.lblCavity_reduction_insert_id6.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id6.TabIndex = 99
        Me.lblCavity_reduction_insert_id6.Text = "Insert ID"
        '
        'gpbCavity_reduction5
        '
        Me.gpbCavity_reduction5.Controls.Add(Me.lblCavity_reduction_insert_description5)
        Me.gpbCavity_reduction5.Controls.Add(Me.lblCavity_reduction_insert_id5)
        Me.gpbCavity_reduction5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction5.Location = New System.Drawing.Point(422, 7)
        Me.gpbCavity_reduction5.Name = "gpbCavity_reduction5"
        Me.gpbCavity_reduction5.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction5.TabIndex = 101
        Me.gpbCavity_reduction5.TabStop = False
        Me.gpbCavity_reduction5.Text = "5"
        '
        'lblCavity_reduction_insert_description5
        '
        Me.lblCavity_reduction_insert_description5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description5.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description5.Name = "lblCavity_reduction_insert_description5"
        Me.lblCavity_reduction_insert_description5.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description5.TabIndex = 100
        Me.lblCavity_reduction_insert_description5.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id5
        '
        Me.lblCavity_reduction_insert_id5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id5.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id5.Name = "lblCavity_reduction_insert_id5"
        Me.lblCavity_reduction_insert_id5.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id5.TabIndex = 99
        Me.lblCavity_reduction_insert_id5.Text = "Insert ID"
        '
        'gpbCavity_reduction3
        '
        Me.gpbCavity_reduction3.Controls.Add(Me.lblCavity_reduction_insert_description3)
        Me.gpbCavity_reduction3.Controls.Add(Me.lblCavity_reduction_insert_id3)
        Me.gpbCavity_reduction3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction3.Location = New System.Drawing.Point(214, 7)
        Me.gpbCavity_reduction3.Name = "gpbCavity_reduction3"
        Me.gpbCavity_reduction3.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction3.TabIndex = 101
        Me.gpbCavity_reduction3.TabStop = False
        Me.gpbCavity_reduction3.Text = "3"
        '
        'lblCavity_reduction_insert_description3
        '
        Me.lblCavity_reduction_insert_description3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description3.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description3.Name = "lblCavity_reduction_insert_description3"
        Me.lblCavity_reduction_insert_description3.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description3.TabIndex = 100
        Me.lblCavity_reduction_insert_description3.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id3
        '
        Me.lblCavity_reduction_insert_id3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id3.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id3.Name = "lblCavity_reduction_insert_id3"
        Me.lblCavity_reduction_insert_id3.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id3.TabIndex = 99
        Me.lblCavity_reduction_insert_id3.Text = "Insert ID"
        '
        'gpbCavity_reduction2
        '
        Me.gpbCavity_reduction2.Controls.Add(Me.lblCavity_reduction_insert_description2)
        Me.gpbCavity_reduction2.Controls.Add(Me.lblCavity_reduction_insert_id2)
        Me.gpbCavity_reduction2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction2.Location = New System.Drawing.Point(110, 7)
        Me.gpbCavity_reduction2.Name = "gpbCavity_reduction2"
        Me.gpbCavity_reduction2.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction2.TabIndex = 101
        Me.gpbCavity_reduction2.TabStop = False
        Me.gpbCavity_reduction2.Text = "2"
        '
        'lblCavity_reduction_insert_description2
        '
        Me.lblCavity_reduction_insert_description2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description2.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description2.Name = "lblCavity_reduction_insert_description2"
        Me.lblCavity_reduction_insert_description2.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description2.TabIndex = 100
        Me.lblCavity_reduction_insert_description2.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id2
        '
        Me.lblCavity_reduction_insert_id2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id2.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id2.Name = "lblCavity_reduction_insert_id2"
        Me.lblCavity_reduction_insert_id2.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id2.TabIndex = 99
        Me.lblCavity_reduction_insert_id2.Text = "Insert ID"
        '
        'gpbCavity_reduction4
        '
        Me.gpbCavity_reduction4.Controls.Add(Me.lblCavity_reduction_insert_description4)
        Me.gpbCavity_reduction4.Controls.Add(Me.lblCavity_reduction_insert_id4)
        Me.gpbCavity_reduction4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction4.Location = New System.Drawing.Point(318, 7)
        Me.gpbCavity_reduction4.Name = "gpbCavity_reduction4"
        Me.gpbCavity_reduction4.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction4.TabIndex = 101
        Me.gpbCavity_reduction4.TabStop = False
        Me.gpbCavity_reduction4.Text = "4"
        '
        'lblCavity_reduction_insert_description4
        '
        Me.lblCavity_reduction_insert_description4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description4.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description4.Name = "lblCavity_reduction_insert_description4"
        Me.lblCavity_reduction_insert_description4.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description4.TabIndex = 100
        Me.lblCavity_reduction_insert_description4.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id4
        '
        Me.lblCavity_reduction_insert_id4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id4.Location = New System.Drawing.Point(4, 16)
        Me.lblCavity_reduction_insert_id4.Name = "lblCavity_reduction_insert_id4"
        Me.lblCavity_reduction_insert_id4.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id4.TabIndex = 99
        Me.lblCavity_reduction_insert_id4.Text = "Insert ID"
        '
        'gpbCavity_reduction1
        '
        Me.gpbCavity_reduction1.Controls.Add(Me.lblCavity_reduction_insert_description1)
        Me.gpbCavity_reduction1.Controls.Add(Me.lblCavity_reduction_insert_id1)
        Me.gpbCavity_reduction1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbCavity_reduction1.Location = New System.Drawing.Point(6, 7)
        Me.gpbCavity_reduction1.Name = "gpbCavity_reduction1"
        Me.gpbCavity_reduction1.Size = New System.Drawing.Size(98, 62)
        Me.gpbCavity_reduction1.TabIndex = 98
        Me.gpbCavity_reduction1.TabStop = False
        Me.gpbCavity_reduction1.Text = "1"
        '
        'lblCavity_reduction_insert_description1
        '
        Me.lblCavity_reduction_insert_description1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_description1.Location = New System.Drawing.Point(4, 36)
        Me.lblCavity_reduction_insert_description1.Name = "lblCavity_reduction_insert_description1"
        Me.lblCavity_reduction_insert_description1.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_description1.TabIndex = 100
        Me.lblCavity_reduction_insert_description1.Text = "Insert desc"
        '
        'lblCavity_reduction_insert_id1
        '
        Me.lblCavity_reduction_insert_id1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_insert_id1.Location = New System.Drawing.Point(4, 15)
        Me.lblCavity_reduction_insert_id1.Name = "lblCavity_reduction_insert_id1"
        Me.lblCavity_reduction_insert_id1.Size = New System.Drawing.Size(88, 20)
        Me.lblCavity_reduction_insert_id1.TabIndex = 99
        Me.lblCavity_reduction_insert_id1.Text = "Insert ID"
        '
        'gpbCavity_reduction_head
        '
        Me.gpbCavity_reduction_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCavity_reduction_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbCavity_reduction_head.Controls.Add(Me.picCavity_reduction)
        Me.gpbCavity_reduction_head.Controls.Add(Me.lblCavity_reduction_head)
        Me.gpbCavity_reduction_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbCavity_reduction_head.Name = "gpbCavity_reduction_head"
        Me.gpbCavity_reduction_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCavity_reduction_head.TabIndex = 82
        Me.gpbCavity_reduction_head.TabStop = False
        '
        'picCavity_reduction
        '
        Me.picCavity_reduction.Image = CType(resources.GetObject("picCavity_reduction.Image"), System.Drawing.Image)
        Me.picCavity_reduction.Location = New System.Drawing.Point(8, 9)
        Me.picCavity_reduction.Name = "picCavity_reduction"
        Me.picCavity_reduction.Size = New System.Drawing.Size(24, 24)
        Me.picCavity_reduction.TabIndex = 1
        Me.picCavity_reduction.TabStop = False
        '
        'lblCavity_reduction_head
        '
        Me.lblCavity_reduction_head.AutoSize = True
        Me.lblCavity_reduction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_reduction_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCavity_reduction_head.Name = "lblCavity_reduction_head"
        Me.lblCavity_reduction_head.Size = New System.Drawing.Size(137, 20)
        Me.lblCavity_reduction_head.TabIndex = 0
        Me.lblCavity_reduction_head.Text = "Cavity reduction"
        '
        'tabpCavity_history
        '
        Me.tabpCavity_history.Controls.Add(Me.gpbCavity_history_head)
        Me.tabpCavity_history.Controls.Add(Me.gpbCavity_history)
        Me.tabpCavity_history.Location = New System.Drawing.Point(4, 22)
        Me.tabpCavity_history.Name = "tabpCavity_history"
        Me.tabpCavity_history.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCavity_history.Size = New System.Drawing.Size(1000, 656)
        Me.tabpCavity_history.TabIndex = 27
        Me.tabpCavity_history.Text = "Cavity history"
        Me.tabpCavity_history.UseVisualStyleBackColor = True
        '
        'gpbCavity_history_head
        '
        Me.gpbCavity_history_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCavity_history_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbCavity_history_head.Controls.Add(Me.picCavity_history)
        Me.gpbCavity_history_head.Controls.Add(Me.lblCavity_history_head)
        Me.gpbCavity_history_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbCavity_history_head.Name = "gpbCavity_history_head"
        Me.gpbCavity_history_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCavity_history_head.TabIndex = 88
        Me.gpbCavity_history_head.TabStop = False
        '
        'picCavity_history
        '
        Me.picCavity_history.Image = CType(resources.GetObject("picCavity_history.Image"), System.Drawing.Image)
        Me.picCavity_history.Location = New System.Drawing.Point(8, 9)
        Me.picCavity_history.Name = "picCavity_history"
        Me.picCavity_history.Size = New System.Drawing.Size(24, 24)
        Me.picCavity_history.TabIndex = 1
        Me.picCavity_history.TabStop = False
        '
        'lblCavity_history_head
        '
        Me.lblCavity_history_head.AutoSize = True
        Me.lblCavity_history_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCavity_history_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCavity_history_head.Name = "lblCavity_history_head"
        Me.lblCavity_history_head.Size = New System.Drawing.Size(115, 20)
        Me.lblCavity_history_head.TabIndex = 0
        Me.lblCavity_history_head.Text = "Cavity history"
        '
        'gpbCavity_history
        '
        Me.gpbCavity_history.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCavity_history.Controls.Add(Me.dgvCavity_history)
        Me.gpbCavity_history.Location = New System.Drawing.Point(166, 41)
        Me.gpbCavity_history.Name = "gpbCavity_history"
        Me.gpbCavity_history.Size = New System.Drawing.Size(836, 601)
        Me.gpbCavity_history.TabIndex = 87
        Me.gpbCavity_history.TabStop = False
        '
        'dgvCavity_history
        '
        Me.dgvCavity_history.AllowUserToAddRows = False
        Me.dgvCavity_history.AllowUserToDeleteRows = False
        Me.dgvCavity_history.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCavity_history.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCavity_history.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCavity_history.Location = New System.Drawing.Point(10, 19)
        Me.dgvCavity_history.Name = "dgvCavity_history"
        Me.dgvCavity_history.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCavity_history.Size = New System.Drawing.Size(820, 576)
        Me.dgvCavity_history.TabIndex = 15
        '
        'tabpActivities
        '
        Me.tabpActivities.Controls.Add(Me.btnActivities_scroll_last)
        Me.tabpActivities.Controls.Add(Me.btnActivities_scroll_first)
        Me.tabpActivities.Controls.Add(Me.btnActivities_scroll_down)
        Me.tabpActivities.Controls.Add(Me.btnActivities_scroll_up)
        Me.tabpActivities.Controls.Add(Me.pnlActivities20)
        Me.tabpActivities.Controls.Add(Me.pnlActivities19)
        Me.tabpActivities.Controls.Add(Me.pnlActivities18)
        Me.tabpActivities.Controls.Add(Me.pnlActivities17)
        Me.tabpActivities.Controls.Add(Me.pnlActivities16)
        Me.tabpActivities.Controls.Add(Me.pnlActivities15)
        Me.tabpActivities.Controls.Add(Me.pnlActivities14)
        Me.tabpActivities.Controls.Add(Me.pnlActivities13)
        Me.tabpActivities.Controls.Add(Me.pnlActivities12)
        Me.tabpActivities.Controls.Add(Me.pnlActivities11)
        Me.tabpActivities.Controls.Add(Me.pnlActivities10)
        Me.tabpActivities.Controls.Add(Me.pnlActivities9)
        Me.tabpActivities.Controls.Add(Me.pnlActivities8)
        Me.tabpActivities.Controls.Add(Me.pnlActivities2)
        Me.tabpActivities.Controls.Add(Me.pnlActivities3)
        Me.tabpActivities.Controls.Add(Me.pnlActivities4)
        Me.tabpActivities.Controls.Add(Me.pnlActivities5)
        Me.tabpActivities.Controls.Add(Me.pnlActivities6)
        Me.tabpActivities.Controls.Add(Me.pnlActivities7)
        Me.tabpActivities.Controls.Add(Me.pnlActivities1)
        Me.tabpActivities.Controls.Add(Me.pnlActivities_head)
        Me.tabpActivities.Controls.Add(Me.gpbActivities)
        Me.tabpActivities.Location = New System.Drawing.Point(4, 22)
        Me.tabpActivities.Name = "tabpActivities"
        Me.tabpActivities.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpActivities.Size = New System.Drawing.Size(1000, 656)
        Me.tabpActivities.TabIndex = 18
        Me.tabpActivities.Text = "Activities"
        Me.tabpActivities.UseVisualStyleBackColor = True
        '
        'btnActivities_scroll_last
        '
        Me.btnActivities_scroll_last.Image = CType(resources.GetObject("btnActivities_scroll_last.Image"), System.Drawing.Image)
        Me.btnActivities_scroll_last.Location = New System.Drawing.Point(974, 613)
        Me.btnActivities_scroll_last.Name = "btnActivities_scroll_last"
        Me.btnActivities_scroll_last.Size = New System.Drawing.Size(30, 33)
        Me.btnActivities_scroll_last.TabIndex = 126
        Me.btnActivities_scroll_last.UseVisualStyleBackColor = True
        '
        'btnActivities_scroll_first
        '
        Me.btnActivities_scroll_first.Image = CType(resources.GetObject("btnActivities_scroll_first.Image"), System.Drawing.Image)
        Me.btnActivities_scroll_first.Location = New System.Drawing.Point(973, 41)
        Me.btnActivities_scroll_first.Name = "btnActivities_scroll_first"
        Me.btnActivities_scroll_first.Size = New System.Drawing.Size(30, 33)
        Me.btnActivities_scroll_first.TabIndex = 125
        Me.btnActivities_scroll_first.UseVisualStyleBackColor = True
        '
        'btnActivities_scroll_down
        '
        Me.btnActivities_scroll_down.Image = CType(resources.GetObject("btnActivities_scroll_down.Image"), System.Drawing.Image)
        Me.btnActivities_scroll_down.Location = New System.Drawing.Point(973, 575)
        Me.btnActivities_scroll_down.Name = "btnActivities_scroll_down"
        Me.btnActivities_scroll_down.Size = New System.Drawing.Size(30, 33)
        Me.btnActivities_scroll_down.TabIndex = 124
        Me.btnActivities_scroll_down.UseVisualStyleBackColor = True
        '
        'btnActivities_scroll_up
        '
        Me.btnActivities_scroll_up.Image = CType(resources.GetObject("btnActivities_scroll_up.Image"), System.Drawing.Image)
        Me.btnActivities_scroll_up.Location = New System.Drawing.Point(974, 77)
        Me.btnActivities_scroll_up.Name = "btnActivities_scroll_up"
        Me.btnActivities_scroll_up.Size = New System.Drawing.Size(30, 33)
        Me.btnActivities_scroll_up.TabIndex = 123
        Me.btnActivities_scroll_up.UseVisualStyleBackColor = True
        '
        'pnlActivities20
        '
        Me.pnlActivities20.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities20.Controls.Add(Me.lblActivities_part_order20)
        Me.pnlActivities20.Controls.Add(Me.lblActivities_remain_time20)
        Me.pnlActivities20.Controls.Add(Me.lblActivities_remain_qty20)
        Me.pnlActivities20.Controls.Add(Me.lblActivities_plan_qty20)
        Me.pnlActivities20.Controls.Add(Me.picActivities_status20)
        Me.pnlActivities20.Controls.Add(Me.lblActivities_order_ready20)
        Me.pnlActivities20.Controls.Add(Me.lblActivities_machine20)
        Me.pnlActivities20.Location = New System.Drawing.Point(166, 623)
        Me.pnlActivities20.Name = "pnlActivities20"
        Me.pnlActivities20.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities20.TabIndex = 93
        '
        'lblActivities_part_order20
        '
        Me.lblActivities_part_order20.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order20.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order20.Name = "lblActivities_part_order20"
        Me.lblActivities_part_order20.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order20.TabIndex = 14
        Me.lblActivities_part_order20.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time20
        '
        Me.lblActivities_remain_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time20.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time20.Name = "lblActivities_remain_time20"
        Me.lblActivities_remain_time20.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time20.TabIndex = 13
        Me.lblActivities_remain_time20.Text = "100"
        Me.lblActivities_remain_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty20
        '
        Me.lblActivities_remain_qty20.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty20.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty20.Name = "lblActivities_remain_qty20"
        Me.lblActivities_remain_qty20.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty20.TabIndex = 12
        Me.lblActivities_remain_qty20.Text = "50000"
        Me.lblActivities_remain_qty20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty20
        '
        Me.lblActivities_plan_qty20.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty20.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty20.Name = "lblActivities_plan_qty20"
        Me.lblActivities_plan_qty20.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty20.TabIndex = 11
        Me.lblActivities_plan_qty20.Text = "50000"
        Me.lblActivities_plan_qty20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status20
        '
        Me.picActivities_status20.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status20.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status20.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status20.Name = "picActivities_status20"
        Me.picActivities_status20.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status20.TabIndex = 10
        '
        'lblActivities_order_ready20
        '
        Me.lblActivities_order_ready20.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready20.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready20.Name = "lblActivities_order_ready20"
        Me.lblActivities_order_ready20.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready20.TabIndex = 8
        Me.lblActivities_order_ready20.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine20
        '
        Me.lblActivities_machine20.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine20.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine20.Name = "lblActivities_machine20"
        Me.lblActivities_machine20.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine20.TabIndex = 2
        Me.lblActivities_machine20.Text = "Maskin 507"
        '
        'pnlActivities19
        '
        Me.pnlActivities19.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities19.Controls.Add(Me.lblActivities_part_order19)
        Me.pnlActivities19.Controls.Add(Me.lblActivities_remain_time19)
        Me.pnlActivities19.Controls.Add(Me.lblActivities_remain_qty19)
        Me.pnlActivities19.Controls.Add(Me.lblActivities_plan_qty19)
        Me.pnlActivities19.Controls.Add(Me.picActivities_status19)
        Me.pnlActivities19.Controls.Add(Me.lblActivities_order_ready19)
        Me.pnlActivities19.Controls.Add(Me.lblActivities_machine19)
        Me.pnlActivities19.Location = New System.Drawing.Point(166, 594)
        Me.pnlActivities19.Name = "pnlActivities19"
        Me.pnlActivities19.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities19.TabIndex = 92
        '
        'lblActivities_part_order19
        '
        Me.lblActivities_part_order19.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order19.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order19.Name = "lblActivities_part_order19"
        Me.lblActivities_part_order19.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order19.TabIndex = 14
        Me.lblActivities_part_order19.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time19
        '
        Me.lblActivities_remain_time19.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time19.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time19.Name = "lblActivities_remain_time19"
        Me.lblActivities_remain_time19.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time19.TabIndex = 13
        Me.lblActivities_remain_time19.Text = "100"
        Me.lblActivities_remain_time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty19
        '
        Me.lblActivities_remain_qty19.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty19.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty19.Name = "lblActivities_remain_qty19"
        Me.lblActivities_remain_qty19.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty19.TabIndex = 12
        Me.lblActivities_remain_qty19.Text = "50000"
        Me.lblActivities_remain_qty19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty19
        '
        Me.lblActivities_plan_qty19.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty19.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty19.Name = "lblActivities_plan_qty19"
        Me.lblActivities_plan_qty19.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty19.TabIndex = 11
        Me.lblActivities_plan_qty19.Text = "50000"
        Me.lblActivities_plan_qty19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status19
        '
        Me.picActivities_status19.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status19.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status19.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status19.Name = "picActivities_status19"
        Me.picActivities_status19.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status19.TabIndex = 10
        '
        'lblActivities_order_ready19
        '
        Me.lblActivities_order_ready19.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready19.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready19.Name = "lblActivities_order_ready19"
        Me.lblActivities_order_ready19.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready19.TabIndex = 8
        Me.lblActivities_order_ready19.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine19
        '
        Me.lblActivities_machine19.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine19.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine19.Name = "lblActivities_machine19"
        Me.lblActivities_machine19.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine19.TabIndex = 2
        Me.lblActivities_machine19.Text = "Maskin 507"
        '
        'pnlActivities18
        '
        Me.pnlActivities18.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities18.Controls.Add(Me.lblActivities_part_order18)
        Me.pnlActivities18.Controls.Add(Me.lblActivities_remain_time18)
        Me.pnlActivities18.Controls.Add(Me.lblActivities_remain_qty18)
        Me.pnlActivities18.Controls.Add(Me.lblActivities_plan_qty18)
        Me.pnlActivities18.Controls.Add(Me.picActivities_status18)
        Me.pnlActivities18.Controls.Add(Me.lblActivities_order_ready18)
        Me.pnlActivities18.Controls.Add(Me.lblActivities_machine18)
        Me.pnlActivities18.Location = New System.Drawing.Point(166, 565)
        Me.pnlActivities18.Name = "pnlActivities18"
        Me.pnlActivities18.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities18.TabIndex = 91
        '
        'lblActivities_part_order18
        '
        Me.lblActivities_part_order18.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order18.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order18.Name = "lblActivities_part_order18"
        Me.lblActivities_part_order18.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order18.TabIndex = 14
        Me.lblActivities_part_order18.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time18
        '
        Me.lblActivities_remain_time18.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time18.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time18.Name = "lblActivities_remain_time18"
        Me.lblActivities_remain_time18.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time18.TabIndex = 13
        Me.lblActivities_remain_time18.Text = "100"
        Me.lblActivities_remain_time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty18
        '
        Me.lblActivities_remain_qty18.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty18.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty18.Name = "lblActivities_remain_qty18"
        Me.lblActivities_remain_qty18.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty18.TabIndex = 12
        Me.lblActivities_remain_qty18.Text = "50000"
        Me.lblActivities_remain_qty18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty18
        '
        Me.lblActivities_plan_qty18.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty18.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty18.Name = "lblActivities_plan_qty18"
        Me.lblActivities_plan_qty18.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty18.TabIndex = 11
        Me.lblActivities_plan_qty18.Text = "50000"
        Me.lblActivities_plan_qty18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status18
        '
        Me.picActivities_status18.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status18.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status18.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status18.Name = "picActivities_status18"
        Me.picActivities_status18.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status18.TabIndex = 10
        '
        'lblActivities_order_ready18
        '
        Me.lblActivities_order_ready18.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready18.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready18.Name = "lblActivities_order_ready18"
        Me.lblActivities_order_ready18.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready18.TabIndex = 8
        Me.lblActivities_order_ready18.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine18
        '
        Me.lblActivities_machine18.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine18.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine18.Name = "lblActivities_machine18"
        Me.lblActivities_machine18.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine18.TabIndex = 2
        Me.lblActivities_machine18.Text = "Maskin 507"
        '
        'pnlActivities17
        '
        Me.pnlActivities17.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities17.Controls.Add(Me.lblActivities_part_order17)
        Me.pnlActivities17.Controls.Add(Me.lblActivities_remain_time17)
        Me.pnlActivities17.Controls.Add(Me.lblActivities_remain_qty17)
        Me.pnlActivities17.Controls.Add(Me.lblActivities_plan_qty17)
        Me.pnlActivities17.Controls.Add(Me.picActivities_status17)
        Me.pnlActivities17.Controls.Add(Me.lblActivities_order_ready17)
        Me.pnlActivities17.Controls.Add(Me.lblActivities_machine17)
        Me.pnlActivities17.Location = New System.Drawing.Point(166, 536)
        Me.pnlActivities17.Name = "pnlActivities17"
        Me.pnlActivities17.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities17.TabIndex = 90
        '
        'lblActivities_part_order17
        '
        Me.lblActivities_part_order17.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order17.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order17.Name = "lblActivities_part_order17"
        Me.lblActivities_part_order17.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order17.TabIndex = 14
        Me.lblActivities_part_order17.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time17
        '
        Me.lblActivities_remain_time17.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time17.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time17.Name = "lblActivities_remain_time17"
        Me.lblActivities_remain_time17.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time17.TabIndex = 13
        Me.lblActivities_remain_time17.Text = "100"
        Me.lblActivities_remain_time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty17
        '
        Me.lblActivities_remain_qty17.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty17.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty17.Name = "lblActivities_remain_qty17"
        Me.lblActivities_remain_qty17.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty17.TabIndex = 12
        Me.lblActivities_remain_qty17.Text = "50000"
        Me.lblActivities_remain_qty17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty17
        '
        Me.lblActivities_plan_qty17.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty17.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty17.Name = "lblActivities_plan_qty17"
        Me.lblActivities_plan_qty17.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty17.TabIndex = 11
        Me.lblActivities_plan_qty17.Text = "50000"
        Me.lblActivities_plan_qty17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status17
        '
        Me.picActivities_status17.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status17.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status17.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status17.Name = "picActivities_status17"
        Me.picActivities_status17.Size = New System.Drawing.Size(15, 15)
        Me.picActivities_status17.TabIndex = 10
        '
        'lblActivities_order_ready17
        '
        Me.lblActivities_order_ready17.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_order_ready17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_order_ready17.Location = New System.Drawing.Point(5, 4)
        Me.lblActivities_order_ready17.Name = "lblActivities_order_ready17"
        Me.lblActivities_order_ready17.Size = New System.Drawing.Size(100, 15)
        Me.lblActivities_order_ready17.TabIndex = 8
        Me.lblActivities_order_ready17.Text = "2008-01-01 12:00"
        '
        'lblActivities_machine17
        '
        Me.lblActivities_machine17.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_machine17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_machine17.Location = New System.Drawing.Point(127, 4)
        Me.lblActivities_machine17.Name = "lblActivities_machine17"
        Me.lblActivities_machine17.Size = New System.Drawing.Size(79, 15)
        Me.lblActivities_machine17.TabIndex = 2
        Me.lblActivities_machine17.Text = "Maskin 507"
        '
        'pnlActivities16
        '
        Me.pnlActivities16.BackColor = System.Drawing.Color.Silver
        Me.pnlActivities16.Controls.Add(Me.lblActivities_part_order16)
        Me.pnlActivities16.Controls.Add(Me.lblActivities_remain_time16)
        Me.pnlActivities16.Controls.Add(Me.lblActivities_remain_qty16)
        Me.pnlActivities16.Controls.Add(Me.lblActivities_plan_qty16)
        Me.pnlActivities16.Controls.Add(Me.picActivities_status16)
        Me.pnlActivities16.Controls.Add(Me.lblActivities_order_ready16)
        Me.pnlActivities16.Controls.Add(Me.lblActivities_machine16)
        Me.pnlActivities16.Location = New System.Drawing.Point(166, 507)
        Me.pnlActivities16.Name = "pnlActivities16"
        Me.pnlActivities16.Size = New System.Drawing.Size(800, 23)
        Me.pnlActivities16.TabIndex = 89
        '
        'lblActivities_part_order16
        '
        Me.lblActivities_part_order16.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_part_order16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_part_order16.Location = New System.Drawing.Point(580, 4)
        Me.lblActivities_part_order16.Name = "lblActivities_part_order16"
        Me.lblActivities_part_order16.Size = New System.Drawing.Size(154, 15)
        Me.lblActivities_part_order16.TabIndex = 14
        Me.lblActivities_part_order16.Text = "1000 / P10254879"
        '
        'lblActivities_remain_time16
        '
        Me.lblActivities_remain_time16.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_time16.Location = New System.Drawing.Point(479, 4)
        Me.lblActivities_remain_time16.Name = "lblActivities_remain_time16"
        Me.lblActivities_remain_time16.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_time16.TabIndex = 13
        Me.lblActivities_remain_time16.Text = "100"
        Me.lblActivities_remain_time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_remain_qty16
        '
        Me.lblActivities_remain_qty16.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_remain_qty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_remain_qty16.Location = New System.Drawing.Point(356, 4)
        Me.lblActivities_remain_qty16.Name = "lblActivities_remain_qty16"
        Me.lblActivities_remain_qty16.Size = New System.Drawing.Size(43, 15)
        Me.lblActivities_remain_qty16.TabIndex = 12
        Me.lblActivities_remain_qty16.Text = "50000"
        Me.lblActivities_remain_qty16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActivities_plan_qty16
        '
        Me.lblActivities_plan_qty16.BackColor = System.Drawing.Color.Transparent
        Me.lblActivities_plan_qty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivities_plan_qty16.Location = New System.Drawing.Point(239, 4)
        Me.lblActivities_plan_qty16.Name = "lblActivities_plan_qty16"
        Me.lblActivities_plan_qty16.Size = New System.Drawing.Size(55, 15)
        Me.lblActivities_plan_qty16.TabIndex = 11
        Me.lblActivities_plan_qty16.Text = "50000"
        Me.lblActivities_plan_qty16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picActivities_status16
        '
        Me.picActivities_status16.BackColor = System.Drawing.Color.Firebrick
        Me.picActivities_status16.ForeColor = System.Drawing.Color.Firebrick
        Me.picActivities_status16.Location = New System.Drawing.Point(760, 4)
        Me.picActivities_status16.Name = "picActivities_status16"
        Me.picActivities_status16.Size = New System.Drawing.Size(15, 15)
    End Sub
End Class
