<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPdf_controller
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPdf_controller))
        Me.tbpPdf_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnZoom_in = New System.Windows.Forms.Button()
        Me.btnZoom_out = New System.Windows.Forms.Button()
        Me.lblCurrent_zoom = New System.Windows.Forms.Label()
        Me.btnPane_left = New System.Windows.Forms.Button()
        Me.btnPane_right = New System.Windows.Forms.Button()
        Me.btnPane_up = New System.Windows.Forms.Button()
        Me.btnPane_down = New System.Windows.Forms.Button()
        Me.btnSave_pdf_settings = New System.Windows.Forms.Button()
        Me.gbxPanel = New System.Windows.Forms.GroupBox()
        Me.tblpPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnPanel_right = New System.Windows.Forms.Button()
        Me.btnPanel_left = New System.Windows.Forms.Button()
        Me.gbxPDF = New System.Windows.Forms.GroupBox()
        Me.tbpPdf_panel.SuspendLayout()
        Me.gbxPanel.SuspendLayout()
        Me.tblpPanel.SuspendLayout()
        Me.gbxPDF.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbpPdf_panel
        '
        Me.tbpPdf_panel.ColumnCount = 8
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tbpPdf_panel.Controls.Add(Me.btnZoom_in, 0, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnZoom_out, 2, 0)
        Me.tbpPdf_panel.Controls.Add(Me.lblCurrent_zoom, 1, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_left, 3, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_right, 4, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_up, 5, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnPane_down, 6, 0)
        Me.tbpPdf_panel.Controls.Add(Me.btnSave_pdf_settings, 7, 0)
        Me.tbpPdf_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpPdf_panel.Location = New System.Drawing.Point(3, 16)
        Me.tbpPdf_panel.Name = "tbpPdf_panel"
        Me.tbpPdf_panel.RowCount = 1
        Me.tbpPdf_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbpPdf_panel.Size = New System.Drawing.Size(873, 81)
        Me.tbpPdf_panel.TabIndex = 10
        '
        'btnZoom_in
        '
        Me.btnZoom_in.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZoom_in.Image = CType(resources.GetObject("btnZoom_in.Image"), System.Drawing.Image)
        Me.btnZoom_in.Location = New System.Drawing.Point(3, 3)
        Me.btnZoom_in.Name = "btnZoom_in"
        Me.btnZoom_in.Size = New System.Drawing.Size(103, 75)
        Me.btnZoom_in.TabIndex = 5
        Me.btnZoom_in.UseVisualStyleBackColor = True
        '
        'btnZoom_out
        '
        Me.btnZoom_out.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZoom_out.Image = CType(resources.GetObject("btnZoom_out.Image"), System.Drawing.Image)
        Me.btnZoom_out.Location = New System.Drawing.Point(221, 3)
        Me.btnZoom_out.Name = "btnZoom_out"
        Me.btnZoom_out.Size = New System.Drawing.Size(103, 75)
        Me.btnZoom_out.TabIndex = 6
        Me.btnZoom_out.UseVisualStyleBackColor = True
        '
        'lblCurrent_zoom
        '
        Me.lblCurrent_zoom.AutoSize = True
        Me.lblCurrent_zoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCurrent_zoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent_zoom.Location = New System.Drawing.Point(112, 0)
        Me.lblCurrent_zoom.Name = "lblCurrent_zoom"
        Me.lblCurrent_zoom.Size = New System.Drawing.Size(103, 81)
        Me.lblCurrent_zoom.TabIndex = 7
        Me.lblCurrent_zoom.Text = "1,5"
        Me.lblCurrent_zoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPane_left
        '
        Me.btnPane_left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_left.Image = CType(resources.GetObject("btnPane_left.Image"), System.Drawing.Image)
        Me.btnPane_left.Location = New System.Drawing.Point(330, 3)
        Me.btnPane_left.Name = "btnPane_left"
        Me.btnPane_left.Size = New System.Drawing.Size(103, 75)
        Me.btnPane_left.TabIndex = 8
        Me.btnPane_left.UseVisualStyleBackColor = True
        '
        'btnPane_right
        '
        Me.btnPane_right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_right.Image = CType(resources.GetObject("btnPane_right.Image"), System.Drawing.Image)
        Me.btnPane_right.Location = New System.Drawing.Point(439, 3)
        Me.btnPane_right.Name = "btnPane_right"
        Me.btnPane_right.Size = New System.Drawing.Size(103, 75)
        Me.btnPane_right.TabIndex = 9
        Me.btnPane_right.UseVisualStyleBackColor = True
        '
        'btnPane_up
        '
        Me.btnPane_up.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_up.Image = CType(resources.GetObject("btnPane_up.Image"), System.Drawing.Image)
        Me.btnPane_up.Location = New System.Drawing.Point(548, 3)
        Me.btnPane_up.Name = "btnPane_up"
        Me.btnPane_up.Size = New System.Drawing.Size(103, 75)
        Me.btnPane_up.TabIndex = 10
        Me.btnPane_up.UseVisualStyleBackColor = True
        '
        'btnPane_down
        '
        Me.btnPane_down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPane_down.Image = CType(resources.GetObject("btnPane_down.Image"), System.Drawing.Image)
        Me.btnPane_down.Location = New System.Drawing.Point(657, 3)
        Me.btnPane_down.Name = "btnPane_down"
        Me.btnPane_down.Size = New System.Drawing.Size(103, 75)
        Me.btnPane_down.TabIndex = 11
        Me.btnPane_down.UseVisualStyleBackColor = True
        '
        'btnSave_pdf_settings
        '
        Me.btnSave_pdf_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_pdf_settings.Image = My.Resources.Resources.floppy_disk_blue
        Me.btnSave_pdf_settings.Location = New System.Drawing.Point(766, 3)
        Me.btnSave_pdf_settings.Name = "btnSave_pdf_settings"
        Me.btnSave_pdf_settings.Size = New System.Drawing.Size(104, 75)
        Me.btnSave_pdf_settings.TabIndex = 12
        Me.btnSave_pdf_settings.UseVisualStyleBackColor = True
        '
        'gbxPanel
        '
        Me.gbxPanel.Controls.Add(Me.tblpPanel)
        Me.gbxPanel.Location = New System.Drawing.Point(12, 12)
        Me.gbxPanel.Name = "gbxPanel"
        Me.gbxPanel.Size = New System.Drawing.Size(879, 100)
        Me.gbxPanel.TabIndex = 11
        Me.gbxPanel.TabStop = False
        Me.gbxPanel.Text = "Panel"
        '
        'tblpPanel
        '
        Me.tblpPanel.ColumnCount = 2
        Me.tblpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpPanel.Controls.Add(Me.btnPanel_right, 0, 0)
        Me.tblpPanel.Controls.Add(Me.btnPanel_left, 0, 0)
        Me.tblpPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpPanel.Location = New System.Drawing.Point(3, 16)
        Me.tblpPanel.Name = "tblpPanel"
        Me.tblpPanel.RowCount = 1
        Me.tblpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpPanel.Size = New System.Drawing.Size(873, 81)
        Me.tblpPanel.TabIndex = 0
        '
        'btnPanel_right
        '
        Me.btnPanel_right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPanel_right.Image = CType(resources.GetObject("btnPanel_right.Image"), System.Drawing.Image)
        Me.btnPanel_right.Location = New System.Drawing.Point(439, 3)
        Me.btnPanel_right.Name = "btnPanel_right"
        Me.btnPanel_right.Size = New System.Drawing.Size(431, 75)
        Me.btnPanel_right.TabIndex = 10
        Me.btnPanel_right.UseVisualStyleBackColor = True
        '
        'btnPanel_left
        '
        Me.btnPanel_left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPanel_left.Image = CType(resources.GetObject("btnPanel_left.Image"), System.Drawing.Image)
        Me.btnPanel_left.Location = New System.Drawing.Point(3, 3)
        Me.btnPanel_left.Name = "btnPanel_left"
        Me.btnPanel_left.Size = New System.Drawing.Size(430, 75)
        Me.btnPanel_left.TabIndex = 9
        Me.btnPanel_left.UseVisualStyleBackColor = True
        '
        'gbxPDF
        '
        Me.gbxPDF.Controls.Add(Me.tbpPdf_panel)
        Me.gbxPDF.Location = New System.Drawing.Point(12, 118)
        Me.gbxPDF.Name = "gbxPDF"
        Me.gbxPDF.Size = New System.Drawing.Size(879, 100)
        Me.gbxPDF.TabIndex = 12
        Me.gbxPDF.TabStop = False
        Me.gbxPDF.Text = "PDF"
        '
        'frmPdf_controller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 228)
        Me.Controls.Add(Me.gbxPDF)
        Me.Controls.Add(Me.gbxPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(919, 267)
        Me.MinimumSize = New System.Drawing.Size(919, 267)
        Me.Name = "frmPdf_controller"
        Me.Text = "PDF Controller"
        Me.tbpPdf_panel.ResumeLayout(False)
        Me.tbpPdf_panel.PerformLayout()
        Me.gbxPanel.ResumeLayout(False)
        Me.tblpPanel.ResumeLayout(False)
        Me.gbxPDF.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbpPdf_panel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnZoom_in As Button
    Friend WithEvents btnZoom_out As Button
    Friend WithEvents lblCurrent_zoom As Label
    Friend WithEvents btnPane_left As Button
    Friend WithEvents btnPane_right As Button
    Friend WithEvents btnPane_up As Button
    Friend WithEvents btnPane_down As Button
    Friend WithEvents btnSave_pdf_settings As Button
    Friend WithEvents gbxPanel As GroupBox
    Friend WithEvents tblpPanel As TableLayoutPanel
    Friend WithEvents btnPanel_right As Button
    Friend WithEvents btnPanel_left As Button
    Friend WithEvents gbxPDF As GroupBox
End Class
