<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavoStepperKeyboard
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShift = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnComma = New DevExpress.XtraEditors.SimpleButton()
        Me.btnM = New DevExpress.XtraEditors.SimpleButton()
        Me.btnN = New DevExpress.XtraEditors.SimpleButton()
        Me.btnB = New DevExpress.XtraEditors.SimpleButton()
        Me.btnV = New DevExpress.XtraEditors.SimpleButton()
        Me.btnC = New DevExpress.XtraEditors.SimpleButton()
        Me.btnX = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZ = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnÄ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnÖ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnJ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnH = New DevExpress.XtraEditors.SimpleButton()
        Me.btnG = New DevExpress.XtraEditors.SimpleButton()
        Me.btnF = New DevExpress.XtraEditors.SimpleButton()
        Me.btnD = New DevExpress.XtraEditors.SimpleButton()
        Me.btnS = New DevExpress.XtraEditors.SimpleButton()
        Me.btnA = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReturn = New DevExpress.XtraEditors.SimpleButton()
        Me.btnÅ = New DevExpress.XtraEditors.SimpleButton()
        Me.btnP = New DevExpress.XtraEditors.SimpleButton()
        Me.btnO = New DevExpress.XtraEditors.SimpleButton()
        Me.btnI = New DevExpress.XtraEditors.SimpleButton()
        Me.btnU = New DevExpress.XtraEditors.SimpleButton()
        Me.btnY = New DevExpress.XtraEditors.SimpleButton()
        Me.btnT = New DevExpress.XtraEditors.SimpleButton()
        Me.btnR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnE = New DevExpress.XtraEditors.SimpleButton()
        Me.btnW = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQ = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPlus = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(710, 517)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 12
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.5376!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.69248!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692479!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.5376!))
        Me.TableLayoutPanel5.Controls.Add(Me.btnClear, 11, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnShift, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnMinus, 10, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnDot, 9, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnComma, 8, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnM, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnN, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnB, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnV, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnC, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnX, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnZ, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 312)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(704, 97)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Location = New System.Drawing.Point(624, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(77, 91)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "clear"
        '
        'btnShift
        '
        Me.btnShift.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnShift.Appearance.Options.UseFont = True
        Me.btnShift.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShift.Location = New System.Drawing.Point(3, 3)
        Me.btnShift.Name = "btnShift"
        Me.btnShift.Size = New System.Drawing.Size(75, 91)
        Me.btnShift.TabIndex = 12
        Me.btnShift.Text = "SHIFT"
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnMinus.Appearance.Options.UseFont = True
        Me.btnMinus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMinus.Location = New System.Drawing.Point(570, 3)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(48, 91)
        Me.btnMinus.TabIndex = 10
        Me.btnMinus.Text = "-"
        '
        'btnDot
        '
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDot.Location = New System.Drawing.Point(516, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(48, 91)
        Me.btnDot.TabIndex = 9
        Me.btnDot.Text = "."
        '
        'btnComma
        '
        Me.btnComma.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnComma.Appearance.Options.UseFont = True
        Me.btnComma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnComma.Location = New System.Drawing.Point(462, 3)
        Me.btnComma.Name = "btnComma"
        Me.btnComma.Size = New System.Drawing.Size(48, 91)
        Me.btnComma.TabIndex = 8
        Me.btnComma.Text = ","
        '
        'btnM
        '
        Me.btnM.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnM.Appearance.Options.UseFont = True
        Me.btnM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM.Location = New System.Drawing.Point(408, 3)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(48, 91)
        Me.btnM.TabIndex = 7
        Me.btnM.Text = "M"
        '
        'btnN
        '
        Me.btnN.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnN.Appearance.Options.UseFont = True
        Me.btnN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnN.Location = New System.Drawing.Point(354, 3)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(48, 91)
        Me.btnN.TabIndex = 6
        Me.btnN.Text = "N"
        '
        'btnB
        '
        Me.btnB.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnB.Appearance.Options.UseFont = True
        Me.btnB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnB.Location = New System.Drawing.Point(300, 3)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(48, 91)
        Me.btnB.TabIndex = 5
        Me.btnB.Text = "B"
        '
        'btnV
        '
        Me.btnV.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnV.Appearance.Options.UseFont = True
        Me.btnV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnV.Location = New System.Drawing.Point(246, 3)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(48, 91)
        Me.btnV.TabIndex = 4
        Me.btnV.Text = "V"
        '
        'btnC
        '
        Me.btnC.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnC.Appearance.Options.UseFont = True
        Me.btnC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnC.Location = New System.Drawing.Point(192, 3)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(48, 91)
        Me.btnC.TabIndex = 3
        Me.btnC.Text = "C"
        '
        'btnX
        '
        Me.btnX.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnX.Appearance.Options.UseFont = True
        Me.btnX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnX.Location = New System.Drawing.Point(138, 3)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(48, 91)
        Me.btnX.TabIndex = 2
        Me.btnX.Text = "X"
        '
        'btnZ
        '
        Me.btnZ.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnZ.Appearance.Options.UseFont = True
        Me.btnZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZ.Location = New System.Drawing.Point(84, 3)
        Me.btnZ.Name = "btnZ"
        Me.btnZ.Size = New System.Drawing.Size(48, 91)
        Me.btnZ.TabIndex = 1
        Me.btnZ.Text = "Z"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 13
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.689466!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692609!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692608!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.69184!))
        Me.TableLayoutPanel4.Controls.Add(Me.btnÄ, 11, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnÖ, 10, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnL, 9, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnK, 8, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnJ, 7, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnH, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnG, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnF, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnD, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnS, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnA, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 209)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(704, 97)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'btnÄ
        '
        Me.btnÄ.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnÄ.Appearance.Options.UseFont = True
        Me.btnÄ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnÄ.Location = New System.Drawing.Point(597, 3)
        Me.btnÄ.Name = "btnÄ"
        Me.btnÄ.Size = New System.Drawing.Size(48, 91)
        Me.btnÄ.TabIndex = 11
        Me.btnÄ.Text = "Ä"
        '
        'btnÖ
        '
        Me.btnÖ.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnÖ.Appearance.Options.UseFont = True
        Me.btnÖ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnÖ.Location = New System.Drawing.Point(543, 3)
        Me.btnÖ.Name = "btnÖ"
        Me.btnÖ.Size = New System.Drawing.Size(48, 91)
        Me.btnÖ.TabIndex = 10
        Me.btnÖ.Text = "Ö"
        '
        'btnL
        '
        Me.btnL.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnL.Appearance.Options.UseFont = True
        Me.btnL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnL.Location = New System.Drawing.Point(489, 3)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(48, 91)
        Me.btnL.TabIndex = 9
        Me.btnL.Text = "L"
        '
        'btnK
        '
        Me.btnK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnK.Appearance.Options.UseFont = True
        Me.btnK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnK.Location = New System.Drawing.Point(435, 3)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(48, 91)
        Me.btnK.TabIndex = 8
        Me.btnK.Text = "K"
        '
        'btnJ
        '
        Me.btnJ.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnJ.Appearance.Options.UseFont = True
        Me.btnJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnJ.Location = New System.Drawing.Point(381, 3)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(48, 91)
        Me.btnJ.TabIndex = 7
        Me.btnJ.Text = "J"
        '
        'btnH
        '
        Me.btnH.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnH.Appearance.Options.UseFont = True
        Me.btnH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnH.Location = New System.Drawing.Point(327, 3)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(48, 91)
        Me.btnH.TabIndex = 6
        Me.btnH.Text = "H"
        '
        'btnG
        '
        Me.btnG.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnG.Appearance.Options.UseFont = True
        Me.btnG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnG.Location = New System.Drawing.Point(273, 3)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(48, 91)
        Me.btnG.TabIndex = 5
        Me.btnG.Text = "G"
        '
        'btnF
        '
        Me.btnF.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnF.Appearance.Options.UseFont = True
        Me.btnF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnF.Location = New System.Drawing.Point(219, 3)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(48, 91)
        Me.btnF.TabIndex = 4
        Me.btnF.Text = "F"
        '
        'btnD
        '
        Me.btnD.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnD.Appearance.Options.UseFont = True
        Me.btnD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnD.Location = New System.Drawing.Point(165, 3)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(48, 91)
        Me.btnD.TabIndex = 3
        Me.btnD.Text = "D"
        '
        'btnS
        '
        Me.btnS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnS.Appearance.Options.UseFont = True
        Me.btnS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnS.Location = New System.Drawing.Point(111, 3)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(48, 91)
        Me.btnS.TabIndex = 2
        Me.btnS.Text = "S"
        '
        'btnA
        '
        Me.btnA.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnA.Appearance.Options.UseFont = True
        Me.btnA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA.Location = New System.Drawing.Point(57, 3)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(48, 91)
        Me.btnA.TabIndex = 1
        Me.btnA.Text = "A"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 13
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.70226!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407547!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.407546!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.81473!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnReturn, 12, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnÅ, 11, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnP, 10, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnO, 9, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnI, 8, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnU, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnY, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnT, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnR, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnE, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnW, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnQ, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 106)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(704, 97)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'btnReturn
        '
        Me.btnReturn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnReturn.Appearance.Options.UseFont = True
        Me.btnReturn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReturn.Location = New System.Drawing.Point(601, 3)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 91)
        Me.btnReturn.TabIndex = 12
        Me.btnReturn.Text = "Return"
        '
        'btnÅ
        '
        Me.btnÅ.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnÅ.Appearance.Options.UseFont = True
        Me.btnÅ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnÅ.Location = New System.Drawing.Point(549, 3)
        Me.btnÅ.Name = "btnÅ"
        Me.btnÅ.Size = New System.Drawing.Size(46, 91)
        Me.btnÅ.TabIndex = 11
        Me.btnÅ.Text = "Å"
        '
        'btnP
        '
        Me.btnP.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnP.Appearance.Options.UseFont = True
        Me.btnP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnP.Location = New System.Drawing.Point(497, 3)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(46, 91)
        Me.btnP.TabIndex = 10
        Me.btnP.Text = "P"
        '
        'btnO
        '
        Me.btnO.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnO.Appearance.Options.UseFont = True
        Me.btnO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnO.Location = New System.Drawing.Point(445, 3)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(46, 91)
        Me.btnO.TabIndex = 9
        Me.btnO.Text = "O"
        '
        'btnI
        '
        Me.btnI.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnI.Appearance.Options.UseFont = True
        Me.btnI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnI.Location = New System.Drawing.Point(393, 3)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(46, 91)
        Me.btnI.TabIndex = 8
        Me.btnI.Text = "I"
        '
        'btnU
        '
        Me.btnU.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnU.Appearance.Options.UseFont = True
        Me.btnU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnU.Location = New System.Drawing.Point(341, 3)
        Me.btnU.Name = "btnU"
        Me.btnU.Size = New System.Drawing.Size(46, 91)
        Me.btnU.TabIndex = 7
        Me.btnU.Text = "U"
        '
        'btnY
        '
        Me.btnY.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnY.Appearance.Options.UseFont = True
        Me.btnY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnY.Location = New System.Drawing.Point(289, 3)
        Me.btnY.Name = "btnY"
        Me.btnY.Size = New System.Drawing.Size(46, 91)
        Me.btnY.TabIndex = 6
        Me.btnY.Text = "Y"
        '
        'btnT
        '
        Me.btnT.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnT.Appearance.Options.UseFont = True
        Me.btnT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnT.Location = New System.Drawing.Point(237, 3)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(46, 91)
        Me.btnT.TabIndex = 5
        Me.btnT.Text = "T"
        '
        'btnR
        '
        Me.btnR.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnR.Appearance.Options.UseFont = True
        Me.btnR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnR.Location = New System.Drawing.Point(185, 3)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(46, 91)
        Me.btnR.TabIndex = 4
        Me.btnR.Text = "R"
        '
        'btnE
        '
        Me.btnE.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnE.Appearance.Options.UseFont = True
        Me.btnE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnE.Location = New System.Drawing.Point(133, 3)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(46, 91)
        Me.btnE.TabIndex = 3
        Me.btnE.Text = "E"
        '
        'btnW
        '
        Me.btnW.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnW.Appearance.Options.UseFont = True
        Me.btnW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnW.Location = New System.Drawing.Point(81, 3)
        Me.btnW.Name = "btnW"
        Me.btnW.Size = New System.Drawing.Size(46, 91)
        Me.btnW.TabIndex = 2
        Me.btnW.Text = "W"
        '
        'btnQ
        '
        Me.btnQ.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnQ.Appearance.Options.UseFont = True
        Me.btnQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnQ.Location = New System.Drawing.Point(29, 3)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(46, 91)
        Me.btnQ.TabIndex = 1
        Me.btnQ.Text = "Q"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 12
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.692791!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.3793!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnDelete, 11, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnPlus, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn0, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn9, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn8, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn7, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btn1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(704, 97)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(597, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 91)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "delete"
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnPlus.Appearance.Options.UseFont = True
        Me.btnPlus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPlus.Location = New System.Drawing.Point(543, 3)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(48, 91)
        Me.btnPlus.TabIndex = 11
        Me.btnPlus.Text = "+"
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn0.Location = New System.Drawing.Point(489, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(48, 91)
        Me.btn0.TabIndex = 10
        Me.btn0.Text = "0"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn9.Location = New System.Drawing.Point(435, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(48, 91)
        Me.btn9.TabIndex = 9
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn8.Location = New System.Drawing.Point(381, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(48, 91)
        Me.btn8.TabIndex = 8
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn7.Location = New System.Drawing.Point(327, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(48, 91)
        Me.btn7.TabIndex = 7
        Me.btn7.Text = "7"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn6.Location = New System.Drawing.Point(273, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(48, 91)
        Me.btn6.TabIndex = 6
        Me.btn6.Text = "6"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn5.Location = New System.Drawing.Point(219, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(48, 91)
        Me.btn5.TabIndex = 5
        Me.btn5.Text = "5"
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn4.Location = New System.Drawing.Point(165, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(48, 91)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "4"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn3.Location = New System.Drawing.Point(111, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(48, 91)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = "3"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn2.Location = New System.Drawing.Point(57, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(48, 91)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "2"
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn1.Location = New System.Drawing.Point(3, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(48, 91)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "1"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.btnSpace, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 415)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(704, 99)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'btnSpace
        '
        Me.btnSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSpace.Location = New System.Drawing.Point(179, 3)
        Me.btnSpace.Name = "btnSpace"
        Me.btnSpace.Size = New System.Drawing.Size(346, 93)
        Me.btnSpace.TabIndex = 7
        '
        'ucFensavoStepperKeyboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucFensavoStepperKeyboard"
        Me.Size = New System.Drawing.Size(710, 517)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPlus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnReturn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnÅ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnU As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnY As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnW As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnQ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnComma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnX As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnÄ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnÖ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnJ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnH As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnG As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnD As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShift As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton

End Class
