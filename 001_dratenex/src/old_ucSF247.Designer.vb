<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class old_ucSF247
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gcData_grid = New DevExpress.XtraGrid.GridControl()
        Me.gvData = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.grpMain = New DevExpress.XtraEditors.GroupControl()
        Me.tlpUpper = New System.Windows.Forms.TableLayoutPanel()
        Me.teQuantity = New DevExpress.XtraEditors.TextEdit()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl()
        Me.lblFlag_ID_prev_op = New DevExpress.XtraEditors.LabelControl()
        Me.teEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.tePallet_flag_ID = New DevExpress.XtraEditors.TextEdit()
        Me.teApproved_signature = New DevExpress.XtraEditors.TextEdit()
        Me.lblSignature = New DevExpress.XtraEditors.LabelControl()
        Me.lblApproved_date = New DevExpress.XtraEditors.LabelControl()
        Me.teApproved_date = New DevExpress.XtraEditors.TimeEdit()
        Me.btnPrint_OP_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint_standard = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcData_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMain.SuspendLayout()
        Me.tlpUpper.SuspendLayout()
        CType(Me.teQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePallet_flag_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teApproved_signature.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teApproved_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcData_grid
        '
        Me.tlpMain.SetColumnSpan(Me.gcData_grid, 2)
        Me.gcData_grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcData_grid.Location = New System.Drawing.Point(3, 198)
        Me.gcData_grid.MainView = Me.gvData
        Me.gcData_grid.Name = "gcData_grid"
        Me.gcData_grid.Size = New System.Drawing.Size(867, 190)
        Me.gcData_grid.TabIndex = 0
        Me.gcData_grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvData})
        '
        'gvData
        '
        Me.gvData.GridControl = Me.gcData_grid
        Me.gvData.Name = "gvData"
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 2
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.Controls.Add(Me.gcData_grid, 0, 5)
        Me.tlpMain.Controls.Add(Me.grpMain, 0, 1)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 6
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.Size = New System.Drawing.Size(873, 391)
        Me.tlpMain.TabIndex = 1
        '
        'grpMain
        '
        Me.tlpMain.SetColumnSpan(Me.grpMain, 2)
        Me.grpMain.Controls.Add(Me.tlpUpper)
        Me.grpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpMain.Location = New System.Drawing.Point(3, 3)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(867, 189)
        Me.grpMain.TabIndex = 1
        '
        'tlpUpper
        '
        Me.tlpUpper.ColumnCount = 5
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpUpper.Controls.Add(Me.teQuantity, 1, 3)
        Me.tlpUpper.Controls.Add(Me.lblQuantity, 0, 3)
        Me.tlpUpper.Controls.Add(Me.lblEmployee, 0, 2)
        Me.tlpUpper.Controls.Add(Me.lblFlag_ID_prev_op, 0, 1)
        Me.tlpUpper.Controls.Add(Me.teEmployee, 1, 2)
        Me.tlpUpper.Controls.Add(Me.tePallet_flag_ID, 1, 1)
        Me.tlpUpper.Controls.Add(Me.teApproved_signature, 4, 2)
        Me.tlpUpper.Controls.Add(Me.lblSignature, 3, 2)
        Me.tlpUpper.Controls.Add(Me.lblApproved_date, 3, 1)
        Me.tlpUpper.Controls.Add(Me.teApproved_date, 4, 1)
        Me.tlpUpper.Controls.Add(Me.btnPrint_OP_flag, 4, 4)
        Me.tlpUpper.Controls.Add(Me.btnPrint_standard, 1, 4)
        Me.tlpUpper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpUpper.Location = New System.Drawing.Point(2, 20)
        Me.tlpUpper.Name = "tlpUpper"
        Me.tlpUpper.RowCount = 5
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpUpper.Size = New System.Drawing.Size(863, 167)
        Me.tlpUpper.TabIndex = 4
        '
        'teQuantity
        '
        Me.teQuantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teQuantity.Location = New System.Drawing.Point(163, 102)
        Me.teQuantity.Name = "teQuantity"
        Me.teQuantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teQuantity.Properties.Appearance.Options.UseFont = True
        Me.teQuantity.Properties.AutoHeight = False
        Me.teQuantity.Size = New System.Drawing.Size(255, 27)
        Me.teQuantity.TabIndex = 2
        '
        'lblQuantity
        '
        Me.lblQuantity.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblQuantity.Appearance.Options.UseFont = True
        Me.lblQuantity.Appearance.Options.UseTextOptions = True
        Me.lblQuantity.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblQuantity.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblQuantity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuantity.Location = New System.Drawing.Point(3, 102)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(154, 27)
        Me.lblQuantity.TabIndex = 5
        Me.lblQuantity.Text = "Antal"
        '
        'lblEmployee
        '
        Me.lblEmployee.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblEmployee.Appearance.Options.UseFont = True
        Me.lblEmployee.Appearance.Options.UseTextOptions = True
        Me.lblEmployee.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEmployee.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEmployee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmployee.Location = New System.Drawing.Point(3, 69)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(154, 27)
        Me.lblEmployee.TabIndex = 4
        Me.lblEmployee.Text = "Sign. gjutning"
        '
        'lblFlag_ID_prev_op
        '
        Me.lblFlag_ID_prev_op.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblFlag_ID_prev_op.Appearance.Options.UseFont = True
        Me.lblFlag_ID_prev_op.Appearance.Options.UseTextOptions = True
        Me.lblFlag_ID_prev_op.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFlag_ID_prev_op.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFlag_ID_prev_op.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFlag_ID_prev_op.Location = New System.Drawing.Point(3, 36)
        Me.lblFlag_ID_prev_op.Name = "lblFlag_ID_prev_op"
        Me.lblFlag_ID_prev_op.Size = New System.Drawing.Size(154, 27)
        Me.lblFlag_ID_prev_op.TabIndex = 3
        Me.lblFlag_ID_prev_op.Text = "PallID"
        '
        'teEmployee
        '
        Me.teEmployee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teEmployee.Location = New System.Drawing.Point(163, 69)
        Me.teEmployee.Name = "teEmployee"
        Me.teEmployee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teEmployee.Properties.Appearance.Options.UseFont = True
        Me.teEmployee.Properties.AutoHeight = False
        Me.teEmployee.Size = New System.Drawing.Size(255, 27)
        Me.teEmployee.TabIndex = 1
        '
        'tePallet_flag_ID
        '
        Me.tePallet_flag_ID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tePallet_flag_ID.EditValue = ""
        Me.tePallet_flag_ID.Location = New System.Drawing.Point(163, 36)
        Me.tePallet_flag_ID.Name = "tePallet_flag_ID"
        Me.tePallet_flag_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.tePallet_flag_ID.Properties.Appearance.Options.UseFont = True
        Me.tePallet_flag_ID.Properties.Appearance.Options.UseTextOptions = True
        Me.tePallet_flag_ID.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tePallet_flag_ID.Properties.AutoHeight = False
        Me.tePallet_flag_ID.Size = New System.Drawing.Size(255, 27)
        Me.tePallet_flag_ID.TabIndex = 0
        '
        'teApproved_signature
        '
        Me.teApproved_signature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teApproved_signature.Location = New System.Drawing.Point(604, 69)
        Me.teApproved_signature.Name = "teApproved_signature"
        Me.teApproved_signature.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teApproved_signature.Properties.Appearance.Options.UseFont = True
        Me.teApproved_signature.Properties.AutoHeight = False
        Me.teApproved_signature.Size = New System.Drawing.Size(256, 27)
        Me.teApproved_signature.TabIndex = 9
        '
        'lblSignature
        '
        Me.lblSignature.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblSignature.Appearance.Options.UseFont = True
        Me.lblSignature.Appearance.Options.UseTextOptions = True
        Me.lblSignature.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSignature.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSignature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSignature.Location = New System.Drawing.Point(444, 69)
        Me.lblSignature.Name = "lblSignature"
        Me.lblSignature.Size = New System.Drawing.Size(154, 27)
        Me.lblSignature.TabIndex = 7
        Me.lblSignature.Text = "Sign. op"
        '
        'lblApproved_date
        '
        Me.lblApproved_date.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblApproved_date.Appearance.Options.UseFont = True
        Me.lblApproved_date.Appearance.Options.UseTextOptions = True
        Me.lblApproved_date.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblApproved_date.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblApproved_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApproved_date.Location = New System.Drawing.Point(444, 36)
        Me.lblApproved_date.Name = "lblApproved_date"
        Me.lblApproved_date.Size = New System.Drawing.Size(154, 27)
        Me.lblApproved_date.TabIndex = 6
        Me.lblApproved_date.Text = "Gjutning klar"
        '
        'teApproved_date
        '
        Me.teApproved_date.EditValue = Nothing
        Me.teApproved_date.Location = New System.Drawing.Point(604, 36)
        Me.teApproved_date.Name = "teApproved_date"
        Me.teApproved_date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teApproved_date.Properties.Appearance.Options.UseFont = True
        Me.teApproved_date.Properties.AutoHeight = False
        Me.teApproved_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teApproved_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teApproved_date.Properties.EditFormat.FormatString = "yyyy-MM-DD hh:mi"
        Me.teApproved_date.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.teApproved_date.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.teApproved_date.Properties.Mask.EditMask = "yyyy/MM/dd HH:mm"
        Me.teApproved_date.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.teApproved_date.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.teApproved_date.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.teApproved_date.Size = New System.Drawing.Size(256, 27)
        Me.teApproved_date.TabIndex = 8
        '
        'btnPrint_OP_flag
        '
        Me.btnPrint_OP_flag.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.btnPrint_OP_flag.Appearance.Options.UseFont = True
        Me.btnPrint_OP_flag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint_OP_flag.Location = New System.Drawing.Point(604, 135)
        Me.btnPrint_OP_flag.Name = "btnPrint_OP_flag"
        Me.btnPrint_OP_flag.Size = New System.Drawing.Size(256, 29)
        Me.btnPrint_OP_flag.TabIndex = 10
        Me.btnPrint_OP_flag.Text = "Skriv ut OP flagga"
        '
        'btnPrint_standard
        '
        Me.btnPrint_standard.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.btnPrint_standard.Appearance.Options.UseFont = True
        Me.btnPrint_standard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint_standard.Location = New System.Drawing.Point(163, 135)
        Me.btnPrint_standard.Name = "btnPrint_standard"
        Me.btnPrint_standard.Size = New System.Drawing.Size(255, 29)
        Me.btnPrint_standard.TabIndex = 11
        Me.btnPrint_standard.Text = "Skriv ut"
        '
        'ucSF247
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "ucSF247"
        Me.Size = New System.Drawing.Size(873, 391)
        CType(Me.gcData_grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMain.ResumeLayout(False)
        Me.tlpUpper.ResumeLayout(False)
        Me.tlpUpper.PerformLayout()
        CType(Me.teQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePallet_flag_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teApproved_signature.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teApproved_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcData_grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents grpMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tlpUpper As TableLayoutPanel
    Friend WithEvents lblFlag_ID_prev_op As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tePallet_flag_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmployee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblApproved_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSignature As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents teApproved_signature As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teApproved_date As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btnPrint_OP_flag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint_standard As DevExpress.XtraEditors.SimpleButton
End Class
