<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF217_manual_machine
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnManul_machine_stop_time = New System.Windows.Forms.Button()
        Me.btnManul_machine_run_time = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnManul_machine_stop_time, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnManul_machine_run_time, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(22, 13)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(777, 123)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnManul_machine_stop_time
        '
        Me.btnManul_machine_stop_time.BackColor = System.Drawing.Color.Firebrick
        Me.btnManul_machine_stop_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnManul_machine_stop_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManul_machine_stop_time.Location = New System.Drawing.Point(3, 3)
        Me.btnManul_machine_stop_time.Name = "btnManul_machine_stop_time"
        Me.btnManul_machine_stop_time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnManul_machine_stop_time.Size = New System.Drawing.Size(265, 117)
        Me.btnManul_machine_stop_time.TabIndex = 64
        Me.btnManul_machine_stop_time.Text = "Stopptid"
        Me.btnManul_machine_stop_time.UseVisualStyleBackColor = False
        '
        'btnManul_machine_run_time
        '
        Me.btnManul_machine_run_time.BackColor = System.Drawing.Color.Green
        Me.btnManul_machine_run_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnManul_machine_run_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManul_machine_run_time.Location = New System.Drawing.Point(505, 3)
        Me.btnManul_machine_run_time.Name = "btnManul_machine_run_time"
        Me.btnManul_machine_run_time.Size = New System.Drawing.Size(269, 117)
        Me.btnManul_machine_run_time.TabIndex = 192
        Me.btnManul_machine_run_time.Text = "Körtid"
        Me.btnManul_machine_run_time.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(351, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 50)
        Me.PictureBox1.TabIndex = 193
        Me.PictureBox1.TabStop = False
        '
        'ucSF217_manual_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucSF217_manual_machine"
        Me.Size = New System.Drawing.Size(812, 150)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnManul_machine_stop_time As Button
    Friend WithEvents btnManul_machine_run_time As Button
    Friend WithEvents PictureBox1 As PictureBox
End Class
