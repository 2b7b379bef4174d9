<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCsv_manager_analyzer
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCsv_manager_analyzer))
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.gbxFolders = New System.Windows.Forms.GroupBox()
        Me.tblpFolders = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSource_folder_label = New System.Windows.Forms.Label()
        Me.lblProcess_folder_label = New System.Windows.Forms.Label()
        Me.lblProcessed_folder_label = New System.Windows.Forms.Label()
        Me.lblSource_folder = New System.Windows.Forms.Label()
        Me.lblProcessing_folder = New System.Windows.Forms.Label()
        Me.lblProcessed_folder = New System.Windows.Forms.Label()
        Me.lblSource_folder_files_label = New System.Windows.Forms.Label()
        Me.lblProcessing_folder_files_label = New System.Windows.Forms.Label()
        Me.lblProcessed_folder_files_label = New System.Windows.Forms.Label()
        Me.lblSource_folder_files = New System.Windows.Forms.Label()
        Me.lblProcessing_folder_files = New System.Windows.Forms.Label()
        Me.lblProcessed_folder_files = New System.Windows.Forms.Label()
        Me.gbxStatus = New System.Windows.Forms.GroupBox()
        Me.tblpStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSubscriptions_label = New System.Windows.Forms.Label()
        Me.lblSubscriptions = New System.Windows.Forms.Label()
        Me.lblStatus_label = New System.Windows.Forms.Label()
        Me.lblLatest_run_label = New System.Windows.Forms.Label()
        Me.lblLatest_run = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.gbxFolders.SuspendLayout()
        Me.tblpFolders.SuspendLayout()
        Me.gbxStatus.SuspendLayout()
        Me.tblpStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Interval = 1000
        '
        'gbxFolders
        '
        Me.gbxFolders.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxFolders.Controls.Add(Me.tblpFolders)
        Me.gbxFolders.Location = New System.Drawing.Point(12, 115)
        Me.gbxFolders.Name = "gbxFolders"
        Me.gbxFolders.Size = New System.Drawing.Size(611, 102)
        Me.gbxFolders.TabIndex = 0
        Me.gbxFolders.TabStop = False
        Me.gbxFolders.Text = "Folders"
        '
        'tblpFolders
        '
        Me.tblpFolders.ColumnCount = 4
        Me.tblpFolders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpFolders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpFolders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpFolders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpFolders.Controls.Add(Me.lblSource_folder_label, 0, 0)
        Me.tblpFolders.Controls.Add(Me.lblProcess_folder_label, 0, 1)
        Me.tblpFolders.Controls.Add(Me.lblProcessed_folder_label, 0, 2)
        Me.tblpFolders.Controls.Add(Me.lblSource_folder, 1, 0)
        Me.tblpFolders.Controls.Add(Me.lblProcessing_folder, 1, 1)
        Me.tblpFolders.Controls.Add(Me.lblProcessed_folder, 1, 2)
        Me.tblpFolders.Controls.Add(Me.lblSource_folder_files_label, 2, 0)
        Me.tblpFolders.Controls.Add(Me.lblProcessing_folder_files_label, 2, 1)
        Me.tblpFolders.Controls.Add(Me.lblProcessed_folder_files_label, 2, 2)
        Me.tblpFolders.Controls.Add(Me.lblSource_folder_files, 3, 0)
        Me.tblpFolders.Controls.Add(Me.lblProcessing_folder_files, 3, 1)
        Me.tblpFolders.Controls.Add(Me.lblProcessed_folder_files, 3, 2)
        Me.tblpFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpFolders.Location = New System.Drawing.Point(3, 16)
        Me.tblpFolders.Name = "tblpFolders"
        Me.tblpFolders.RowCount = 3
        Me.tblpFolders.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpFolders.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpFolders.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpFolders.Size = New System.Drawing.Size(605, 83)
        Me.tblpFolders.TabIndex = 0
        '
        'lblSource_folder_label
        '
        Me.lblSource_folder_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSource_folder_label.Location = New System.Drawing.Point(3, 0)
        Me.lblSource_folder_label.Name = "lblSource_folder_label"
        Me.lblSource_folder_label.Size = New System.Drawing.Size(94, 27)
        Me.lblSource_folder_label.TabIndex = 0
        Me.lblSource_folder_label.Text = "Source folder:"
        Me.lblSource_folder_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcess_folder_label
        '
        Me.lblProcess_folder_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess_folder_label.Location = New System.Drawing.Point(3, 27)
        Me.lblProcess_folder_label.Name = "lblProcess_folder_label"
        Me.lblProcess_folder_label.Size = New System.Drawing.Size(94, 27)
        Me.lblProcess_folder_label.TabIndex = 1
        Me.lblProcess_folder_label.Text = "Processing folder:"
        Me.lblProcess_folder_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcessed_folder_label
        '
        Me.lblProcessed_folder_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessed_folder_label.Location = New System.Drawing.Point(3, 54)
        Me.lblProcessed_folder_label.Name = "lblProcessed_folder_label"
        Me.lblProcessed_folder_label.Size = New System.Drawing.Size(94, 29)
        Me.lblProcessed_folder_label.TabIndex = 2
        Me.lblProcessed_folder_label.Text = "Processed folder:"
        Me.lblProcessed_folder_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSource_folder
        '
        Me.lblSource_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSource_folder.Location = New System.Drawing.Point(103, 0)
        Me.lblSource_folder.Name = "lblSource_folder"
        Me.lblSource_folder.Size = New System.Drawing.Size(399, 27)
        Me.lblSource_folder.TabIndex = 3
        Me.lblSource_folder.Text = "-"
        Me.lblSource_folder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcessing_folder
        '
        Me.lblProcessing_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessing_folder.Location = New System.Drawing.Point(103, 27)
        Me.lblProcessing_folder.Name = "lblProcessing_folder"
        Me.lblProcessing_folder.Size = New System.Drawing.Size(399, 27)
        Me.lblProcessing_folder.TabIndex = 4
        Me.lblProcessing_folder.Text = "-"
        Me.lblProcessing_folder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcessed_folder
        '
        Me.lblProcessed_folder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessed_folder.Location = New System.Drawing.Point(103, 54)
        Me.lblProcessed_folder.Name = "lblProcessed_folder"
        Me.lblProcessed_folder.Size = New System.Drawing.Size(399, 29)
        Me.lblProcessed_folder.TabIndex = 5
        Me.lblProcessed_folder.Text = "-"
        Me.lblProcessed_folder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSource_folder_files_label
        '
        Me.lblSource_folder_files_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSource_folder_files_label.Location = New System.Drawing.Point(508, 0)
        Me.lblSource_folder_files_label.Name = "lblSource_folder_files_label"
        Me.lblSource_folder_files_label.Size = New System.Drawing.Size(44, 27)
        Me.lblSource_folder_files_label.TabIndex = 6
        Me.lblSource_folder_files_label.Text = "Files:"
        Me.lblSource_folder_files_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcessing_folder_files_label
        '
        Me.lblProcessing_folder_files_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessing_folder_files_label.Location = New System.Drawing.Point(508, 27)
        Me.lblProcessing_folder_files_label.Name = "lblProcessing_folder_files_label"
        Me.lblProcessing_folder_files_label.Size = New System.Drawing.Size(44, 27)
        Me.lblProcessing_folder_files_label.TabIndex = 7
        Me.lblProcessing_folder_files_label.Text = "Files:"
        Me.lblProcessing_folder_files_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcessed_folder_files_label
        '
        Me.lblProcessed_folder_files_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessed_folder_files_label.Location = New System.Drawing.Point(508, 54)
        Me.lblProcessed_folder_files_label.Name = "lblProcessed_folder_files_label"
        Me.lblProcessed_folder_files_label.Size = New System.Drawing.Size(44, 29)
        Me.lblProcessed_folder_files_label.TabIndex = 8
        Me.lblProcessed_folder_files_label.Text = "Files"
        Me.lblProcessed_folder_files_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSource_folder_files
        '
        Me.lblSource_folder_files.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSource_folder_files.Location = New System.Drawing.Point(558, 0)
        Me.lblSource_folder_files.Name = "lblSource_folder_files"
        Me.lblSource_folder_files.Size = New System.Drawing.Size(44, 27)
        Me.lblSource_folder_files.TabIndex = 9
        Me.lblSource_folder_files.Text = "1000"
        Me.lblSource_folder_files.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcessing_folder_files
        '
        Me.lblProcessing_folder_files.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessing_folder_files.Location = New System.Drawing.Point(558, 27)
        Me.lblProcessing_folder_files.Name = "lblProcessing_folder_files"
        Me.lblProcessing_folder_files.Size = New System.Drawing.Size(44, 27)
        Me.lblProcessing_folder_files.TabIndex = 10
        Me.lblProcessing_folder_files.Text = "-"
        Me.lblProcessing_folder_files.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcessed_folder_files
        '
        Me.lblProcessed_folder_files.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessed_folder_files.Location = New System.Drawing.Point(558, 54)
        Me.lblProcessed_folder_files.Name = "lblProcessed_folder_files"
        Me.lblProcessed_folder_files.Size = New System.Drawing.Size(44, 29)
        Me.lblProcessed_folder_files.TabIndex = 11
        Me.lblProcessed_folder_files.Text = "-"
        Me.lblProcessed_folder_files.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbxStatus
        '
        Me.gbxStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxStatus.Controls.Add(Me.tblpStatus)
        Me.gbxStatus.Location = New System.Drawing.Point(12, 12)
        Me.gbxStatus.Name = "gbxStatus"
        Me.gbxStatus.Size = New System.Drawing.Size(611, 97)
        Me.gbxStatus.TabIndex = 1
        Me.gbxStatus.TabStop = False
        Me.gbxStatus.Text = "Status"
        '
        'tblpStatus
        '
        Me.tblpStatus.ColumnCount = 2
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions_label, 0, 2)
        Me.tblpStatus.Controls.Add(Me.lblSubscriptions, 1, 2)
        Me.tblpStatus.Controls.Add(Me.lblStatus_label, 0, 0)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run_label, 0, 1)
        Me.tblpStatus.Controls.Add(Me.lblLatest_run, 1, 1)
        Me.tblpStatus.Controls.Add(Me.lblStatus, 1, 0)
        Me.tblpStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpStatus.Location = New System.Drawing.Point(3, 16)
        Me.tblpStatus.Name = "tblpStatus"
        Me.tblpStatus.RowCount = 3
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpStatus.Size = New System.Drawing.Size(605, 78)
        Me.tblpStatus.TabIndex = 0
        '
        'lblSubscriptions_label
        '
        Me.lblSubscriptions_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions_label.Location = New System.Drawing.Point(3, 50)
        Me.lblSubscriptions_label.Name = "lblSubscriptions_label"
        Me.lblSubscriptions_label.Size = New System.Drawing.Size(94, 28)
        Me.lblSubscriptions_label.TabIndex = 0
        Me.lblSubscriptions_label.Text = "Subscriptions:"
        Me.lblSubscriptions_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubscriptions
        '
        Me.lblSubscriptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubscriptions.Location = New System.Drawing.Point(103, 50)
        Me.lblSubscriptions.Name = "lblSubscriptions"
        Me.lblSubscriptions.Size = New System.Drawing.Size(499, 28)
        Me.lblSubscriptions.TabIndex = 1
        Me.lblSubscriptions.Text = "-"
        Me.lblSubscriptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus_label
        '
        Me.lblStatus_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus_label.Location = New System.Drawing.Point(3, 0)
        Me.lblStatus_label.Name = "lblStatus_label"
        Me.lblStatus_label.Size = New System.Drawing.Size(94, 25)
        Me.lblStatus_label.TabIndex = 2
        Me.lblStatus_label.Text = "Status:"
        Me.lblStatus_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run_label
        '
        Me.lblLatest_run_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run_label.Location = New System.Drawing.Point(3, 25)
        Me.lblLatest_run_label.Name = "lblLatest_run_label"
        Me.lblLatest_run_label.Size = New System.Drawing.Size(94, 25)
        Me.lblLatest_run_label.TabIndex = 3
        Me.lblLatest_run_label.Text = "Latest run:"
        Me.lblLatest_run_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_run
        '
        Me.lblLatest_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_run.Location = New System.Drawing.Point(103, 25)
        Me.lblLatest_run.Name = "lblLatest_run"
        Me.lblLatest_run.Size = New System.Drawing.Size(499, 25)
        Me.lblLatest_run.TabIndex = 4
        Me.lblLatest_run.Text = "-"
        Me.lblLatest_run.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblStatus.BackColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(103, 2)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(20, 20)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCsv_manager_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 225)
        Me.Controls.Add(Me.gbxStatus)
        Me.Controls.Add(Me.gbxFolders)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCsv_manager_analyzer"
        Me.Text = "CSVManager"
        Me.gbxFolders.ResumeLayout(False)
        Me.tblpFolders.ResumeLayout(False)
        Me.gbxStatus.ResumeLayout(False)
        Me.tblpStatus.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tmrRefresh As System.Windows.Forms.Timer
    Friend WithEvents gbxFolders As GroupBox
    Friend WithEvents tblpFolders As TableLayoutPanel
    Friend WithEvents lblSource_folder_label As Label
    Friend WithEvents lblProcess_folder_label As Label
    Friend WithEvents lblProcessed_folder_label As Label
    Friend WithEvents lblSource_folder As Label
    Friend WithEvents lblProcessing_folder As Label
    Friend WithEvents lblProcessed_folder As Label
    Friend WithEvents lblSource_folder_files_label As Label
    Friend WithEvents lblProcessing_folder_files_label As Label
    Friend WithEvents lblProcessed_folder_files_label As Label
    Friend WithEvents lblSource_folder_files As Label
    Friend WithEvents lblProcessing_folder_files As Label
    Friend WithEvents lblProcessed_folder_files As Label
    Friend WithEvents gbxStatus As GroupBox
    Friend WithEvents tblpStatus As TableLayoutPanel
    Friend WithEvents lblSubscriptions_label As Label
    Friend WithEvents lblSubscriptions As Label
    Friend WithEvents lblStatus_label As Label
    Friend WithEvents lblLatest_run_label As Label
    Friend WithEvents lblLatest_run As Label
    Friend WithEvents lblStatus As Label
End Class
