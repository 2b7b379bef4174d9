<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_pdf_handler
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
        Me.gbxMain = New System.Windows.Forms.GroupBox()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gcFiles = New DevExpress.XtraGrid.GridControl()
        Me.gvFiles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnReload_data = New System.Windows.Forms.Button()
        Me.btnOpen_document = New System.Windows.Forms.Button()
        Me.btnUpdate_document = New System.Windows.Forms.Button()
        Me.btnUpdate_all = New System.Windows.Forms.Button()
        Me.bgwGet_files = New System.ComponentModel.BackgroundWorker()
        Me.btnAdjust_file_path = New System.Windows.Forms.Button()
        Me.gbxMain.SuspendLayout()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxMain
        '
        Me.gbxMain.Controls.Add(Me.tblpMain)
        Me.gbxMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxMain.Location = New System.Drawing.Point(0, 0)
        Me.gbxMain.Name = "gbxMain"
        Me.gbxMain.Size = New System.Drawing.Size(705, 475)
        Me.gbxMain.TabIndex = 0
        Me.gbxMain.TabStop = False
        Me.gbxMain.Text = "PDF-filer"
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 7
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tblpMain.Controls.Add(Me.gcFiles, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnReload_data, 5, 1)
        Me.tblpMain.Controls.Add(Me.btnOpen_document, 2, 1)
        Me.tblpMain.Controls.Add(Me.btnUpdate_document, 3, 1)
        Me.tblpMain.Controls.Add(Me.btnUpdate_all, 4, 1)
        Me.tblpMain.Controls.Add(Me.btnAdjust_file_path, 6, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(3, 16)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(699, 456)
        Me.tblpMain.TabIndex = 0
        '
        'gcFiles
        '
        Me.tblpMain.SetColumnSpan(Me.gcFiles, 7)
        Me.gcFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFiles.Enabled = False
        Me.gcFiles.Location = New System.Drawing.Point(3, 3)
        Me.gcFiles.MainView = Me.gvFiles
        Me.gcFiles.Name = "gcFiles"
        Me.gcFiles.Size = New System.Drawing.Size(693, 420)
        Me.gcFiles.TabIndex = 0
        Me.gcFiles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFiles})
        '
        'gvFiles
        '
        Me.gvFiles.GridControl = Me.gcFiles
        Me.gvFiles.Name = "gvFiles"
        Me.gvFiles.OptionsBehavior.Editable = False
        Me.gvFiles.OptionsLayout.StoreAllOptions = True
        Me.gvFiles.OptionsLayout.StoreAppearance = True
        Me.gvFiles.OptionsLayout.StoreFormatRules = True
        Me.gvFiles.OptionsView.ShowGroupPanel = False
        '
        'btnReload_data
        '
        Me.btnReload_data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReload_data.Location = New System.Drawing.Point(482, 429)
        Me.btnReload_data.Name = "btnReload_data"
        Me.btnReload_data.Size = New System.Drawing.Size(94, 24)
        Me.btnReload_data.TabIndex = 1
        Me.btnReload_data.Text = "Ladda om"
        Me.btnReload_data.UseVisualStyleBackColor = True
        '
        'btnOpen_document
        '
        Me.btnOpen_document.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpen_document.Location = New System.Drawing.Point(182, 429)
        Me.btnOpen_document.Name = "btnOpen_document"
        Me.btnOpen_document.Size = New System.Drawing.Size(94, 24)
        Me.btnOpen_document.TabIndex = 3
        Me.btnOpen_document.Text = "Öppna"
        Me.btnOpen_document.UseVisualStyleBackColor = True
        '
        'btnUpdate_document
        '
        Me.btnUpdate_document.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate_document.Location = New System.Drawing.Point(282, 429)
        Me.btnUpdate_document.Name = "btnUpdate_document"
        Me.btnUpdate_document.Size = New System.Drawing.Size(94, 24)
        Me.btnUpdate_document.TabIndex = 4
        Me.btnUpdate_document.Text = "Uppdatera"
        Me.btnUpdate_document.UseVisualStyleBackColor = True
        '
        'btnUpdate_all
        '
        Me.btnUpdate_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate_all.Location = New System.Drawing.Point(382, 429)
        Me.btnUpdate_all.Name = "btnUpdate_all"
        Me.btnUpdate_all.Size = New System.Drawing.Size(94, 24)
        Me.btnUpdate_all.TabIndex = 5
        Me.btnUpdate_all.Text = "Uppdatera alla"
        Me.btnUpdate_all.UseVisualStyleBackColor = True
        '
        'bgwGet_files
        '
        '
        'btnAdjust_file_path
        '
        Me.btnAdjust_file_path.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdjust_file_path.Location = New System.Drawing.Point(582, 429)
        Me.btnAdjust_file_path.Name = "btnAdjust_file_path"
        Me.btnAdjust_file_path.Size = New System.Drawing.Size(114, 24)
        Me.btnAdjust_file_path.TabIndex = 6
        Me.btnAdjust_file_path.Text = "Korrigera sökväg"
        Me.btnAdjust_file_path.UseVisualStyleBackColor = True
        '
        'ucInternal_activities_pdf_handler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbxMain)
        Me.Name = "ucInternal_activities_pdf_handler"
        Me.Size = New System.Drawing.Size(705, 475)
        Me.gbxMain.ResumeLayout(False)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.gcFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbxMain As System.Windows.Forms.GroupBox
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents gcFiles As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFiles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwGet_files As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnReload_data As Button
    Friend WithEvents btnOpen_document As Button
    Friend WithEvents btnUpdate_document As Button
    Friend WithEvents btnUpdate_all As Button
    Friend WithEvents btnAdjust_file_path As Button
End Class
