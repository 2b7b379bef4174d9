<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmScrap
    Inherits DevExpress.XtraEditors.XtraForm

    'XtraForm overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScrap))
        Me.picScrap = New System.Windows.Forms.PictureBox()
        Me.gpbScrap = New System.Windows.Forms.GroupBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnManual_scrap = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate_manual_report = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel_scrap = New DevExpress.XtraEditors.SimpleButton()
        Me.gcScrap = New DevExpress.XtraGrid.GridControl()
        Me.gvScrap = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gpbScrap_search = New System.Windows.Forms.GroupBox()
        Me.tlpSelection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblScrap_search_startdate = New System.Windows.Forms.Label()
        Me.dtpScrap_search_from_date = New System.Windows.Forms.DateTimePicker()
        Me.dtpScrap_search_from_time = New System.Windows.Forms.DateTimePicker()
        Me.lblScrap_search_stopdate = New System.Windows.Forms.Label()
        Me.dtpScrap_search_to_time = New System.Windows.Forms.DateTimePicker()
        Me.dtpScrap_search_to_date = New System.Windows.Forms.DateTimePicker()
        Me.btnScrap_search_show = New DevExpress.XtraEditors.SimpleButton()
        Me.lblScrap_head = New System.Windows.Forms.Label()
        CType(Me.picScrap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbScrap.SuspendLayout()
        CType(Me.gcScrap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvScrap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbScrap_search.SuspendLayout()
        Me.tlpSelection.SuspendLayout()
        Me.SuspendLayout()
        '
        'picScrap
        '
        Me.picScrap.Image = CType(resources.GetObject("picScrap.Image"), System.Drawing.Image)
        Me.picScrap.Location = New System.Drawing.Point(10, 9)
        Me.picScrap.Name = "picScrap"
        Me.picScrap.Size = New System.Drawing.Size(24, 24)
        Me.picScrap.TabIndex = 1
        Me.picScrap.TabStop = False
        '
        'gpbScrap
        '
        Me.gpbScrap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap.Controls.Add(Me.lblMessage)
        Me.gpbScrap.Controls.Add(Me.btnManual_scrap)
        Me.gpbScrap.Controls.Add(Me.btnCreate_manual_report)
        Me.gpbScrap.Controls.Add(Me.btnCancel_scrap)
        Me.gpbScrap.Controls.Add(Me.gcScrap)
        Me.gpbScrap.Controls.Add(Me.gpbScrap_search)
        Me.gpbScrap.Controls.Add(Me.lblScrap_head)
        Me.gpbScrap.Controls.Add(Me.picScrap)
        Me.gpbScrap.Location = New System.Drawing.Point(0, 0)
        Me.gpbScrap.Name = "gpbScrap"
        Me.gpbScrap.Size = New System.Drawing.Size(1016, 734)
        Me.gpbScrap.TabIndex = 92
        Me.gpbScrap.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(286, 706)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(304, 20)
        Me.lblMessage.TabIndex = 105
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnManual_scrap
        '
        Me.btnManual_scrap.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnManual_scrap.Location = New System.Drawing.Point(596, 704)
        Me.btnManual_scrap.Name = "btnManual_scrap"
        Me.btnManual_scrap.Size = New System.Drawing.Size(151, 23)
        Me.btnManual_scrap.TabIndex = 117
        Me.btnManual_scrap.Text = "skapa manuell kassation"
        '
        'btnCreate_manual_report
        '
        Me.btnCreate_manual_report.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate_manual_report.Location = New System.Drawing.Point(753, 705)
        Me.btnCreate_manual_report.Name = "btnCreate_manual_report"
        Me.btnCreate_manual_report.Size = New System.Drawing.Size(151, 23)
        Me.btnCreate_manual_report.TabIndex = 116
        Me.btnCreate_manual_report.Text = "skapa manuell rapportering"
        '
        'btnCancel_scrap
        '
        Me.btnCancel_scrap.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel_scrap.Location = New System.Drawing.Point(910, 704)
        Me.btnCancel_scrap.Name = "btnCancel_scrap"
        Me.btnCancel_scrap.Size = New System.Drawing.Size(94, 24)
        Me.btnCancel_scrap.TabIndex = 115
        Me.btnCancel_scrap.Text = "cancel scrap"
        '
        'gcScrap
        '
        Me.gcScrap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcScrap.Location = New System.Drawing.Point(9, 144)
        Me.gcScrap.MainView = Me.gvScrap
        Me.gcScrap.Name = "gcScrap"
        Me.gcScrap.Size = New System.Drawing.Size(998, 550)
        Me.gcScrap.TabIndex = 107
        Me.gcScrap.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvScrap})
        '
        'gvScrap
        '
        Me.gvScrap.GridControl = Me.gcScrap
        Me.gvScrap.Name = "gvScrap"
        Me.gvScrap.OptionsBehavior.Editable = False
        Me.gvScrap.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvScrap.OptionsView.ShowGroupPanel = False
        '
        'gpbScrap_search
        '
        Me.gpbScrap_search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap_search.BackColor = System.Drawing.Color.Transparent
        Me.gpbScrap_search.Controls.Add(Me.tlpSelection)
        Me.gpbScrap_search.Location = New System.Drawing.Point(6, 39)
        Me.gpbScrap_search.Name = "gpbScrap_search"
        Me.gpbScrap_search.Size = New System.Drawing.Size(1004, 103)
        Me.gpbScrap_search.TabIndex = 106
        Me.gpbScrap_search.TabStop = False
        '
        'tlpSelection
        '
        Me.tlpSelection.ColumnCount = 13
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.tlpSelection.Controls.Add(Me.lblScrap_search_startdate, 0, 0)
        Me.tlpSelection.Controls.Add(Me.dtpScrap_search_from_date, 0, 1)
        Me.tlpSelection.Controls.Add(Me.dtpScrap_search_from_time, 1, 1)
        Me.tlpSelection.Controls.Add(Me.lblScrap_search_stopdate, 3, 0)
        Me.tlpSelection.Controls.Add(Me.dtpScrap_search_to_time, 4, 1)
        Me.tlpSelection.Controls.Add(Me.dtpScrap_search_to_date, 3, 1)
        Me.tlpSelection.Controls.Add(Me.btnScrap_search_show, 11, 2)
        Me.tlpSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSelection.Location = New System.Drawing.Point(3, 17)
        Me.tlpSelection.Name = "tlpSelection"
        Me.tlpSelection.RowCount = 4
        Me.tlpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSelection.Size = New System.Drawing.Size(998, 83)
        Me.tlpSelection.TabIndex = 115
        '
        'lblScrap_search_startdate
        '
        Me.lblScrap_search_startdate.BackColor = System.Drawing.Color.Transparent
        Me.lblScrap_search_startdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_search_startdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_search_startdate.Location = New System.Drawing.Point(3, 0)
        Me.lblScrap_search_startdate.Name = "lblScrap_search_startdate"
        Me.lblScrap_search_startdate.Size = New System.Drawing.Size(94, 25)
        Me.lblScrap_search_startdate.TabIndex = 106
        Me.lblScrap_search_startdate.Text = "Startdate"
        Me.lblScrap_search_startdate.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dtpScrap_search_from_date
        '
        Me.dtpScrap_search_from_date.CustomFormat = ""
        Me.dtpScrap_search_from_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpScrap_search_from_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpScrap_search_from_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpScrap_search_from_date.Location = New System.Drawing.Point(3, 28)
        Me.dtpScrap_search_from_date.Name = "dtpScrap_search_from_date"
        Me.dtpScrap_search_from_date.Size = New System.Drawing.Size(94, 20)
        Me.dtpScrap_search_from_date.TabIndex = 108
        Me.dtpScrap_search_from_date.Value = New Date(2018, 9, 21, 0, 0, 0, 0)
        '
        'dtpScrap_search_from_time
        '
        Me.dtpScrap_search_from_time.CustomFormat = ""
        Me.dtpScrap_search_from_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpScrap_search_from_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpScrap_search_from_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpScrap_search_from_time.Location = New System.Drawing.Point(103, 28)
        Me.dtpScrap_search_from_time.Name = "dtpScrap_search_from_time"
        Me.dtpScrap_search_from_time.ShowUpDown = True
        Me.dtpScrap_search_from_time.Size = New System.Drawing.Size(94, 20)
        Me.dtpScrap_search_from_time.TabIndex = 109
        Me.dtpScrap_search_from_time.Value = New Date(2018, 9, 21, 14, 2, 18, 0)
        '
        'lblScrap_search_stopdate
        '
        Me.lblScrap_search_stopdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScrap_search_stopdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_search_stopdate.Location = New System.Drawing.Point(223, 0)
        Me.lblScrap_search_stopdate.Name = "lblScrap_search_stopdate"
        Me.lblScrap_search_stopdate.Size = New System.Drawing.Size(94, 25)
        Me.lblScrap_search_stopdate.TabIndex = 110
        Me.lblScrap_search_stopdate.Text = "Stopdate"
        Me.lblScrap_search_stopdate.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dtpScrap_search_to_time
        '
        Me.dtpScrap_search_to_time.CustomFormat = ""
        Me.dtpScrap_search_to_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpScrap_search_to_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpScrap_search_to_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpScrap_search_to_time.Location = New System.Drawing.Point(323, 28)
        Me.dtpScrap_search_to_time.Name = "dtpScrap_search_to_time"
        Me.dtpScrap_search_to_time.ShowUpDown = True
        Me.dtpScrap_search_to_time.Size = New System.Drawing.Size(94, 20)
        Me.dtpScrap_search_to_time.TabIndex = 113
        '
        'dtpScrap_search_to_date
        '
        Me.dtpScrap_search_to_date.CustomFormat = ""
        Me.dtpScrap_search_to_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpScrap_search_to_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpScrap_search_to_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpScrap_search_to_date.Location = New System.Drawing.Point(223, 28)
        Me.dtpScrap_search_to_date.Name = "dtpScrap_search_to_date"
        Me.dtpScrap_search_to_date.Size = New System.Drawing.Size(94, 20)
        Me.dtpScrap_search_to_date.TabIndex = 112
        Me.dtpScrap_search_to_date.Value = New Date(2018, 9, 21, 13, 24, 59, 0)
        '
        'btnScrap_search_show
        '
        Me.btnScrap_search_show.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnScrap_search_show.Location = New System.Drawing.Point(863, 53)
        Me.btnScrap_search_show.Name = "btnScrap_search_show"
        Me.btnScrap_search_show.Size = New System.Drawing.Size(94, 24)
        Me.btnScrap_search_show.TabIndex = 114
        Me.btnScrap_search_show.Text = "search"
        '
        'lblScrap_head
        '
        Me.lblScrap_head.AutoSize = True
        Me.lblScrap_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_head.Location = New System.Drawing.Point(40, 12)
        Me.lblScrap_head.Name = "lblScrap_head"
        Me.lblScrap_head.Size = New System.Drawing.Size(76, 20)
        Me.lblScrap_head.TabIndex = 16
        Me.lblScrap_head.Text = "Machine"
        '
        'frmScrap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.gpbScrap)
        Me.IconOptions.Icon = CType(resources.GetObject("frmScrap.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmScrap"
        Me.Text = "Scrap history"
        CType(Me.picScrap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbScrap.ResumeLayout(False)
        Me.gpbScrap.PerformLayout()
        CType(Me.gcScrap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvScrap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbScrap_search.ResumeLayout(False)
        Me.tlpSelection.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picScrap As PictureBox
    Friend WithEvents gpbScrap As GroupBox
    Friend WithEvents lblScrap_head As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents gpbScrap_search As GroupBox
    Friend WithEvents dtpScrap_search_to_time As DateTimePicker
    Friend WithEvents dtpScrap_search_to_date As DateTimePicker
    Friend WithEvents lblScrap_search_stopdate As Label
    Friend WithEvents dtpScrap_search_from_time As DateTimePicker
    Friend WithEvents dtpScrap_search_from_date As DateTimePicker
    Friend WithEvents lblScrap_search_startdate As Label
    Friend WithEvents gcScrap As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvScrap As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tlpSelection As TableLayoutPanel
    Friend WithEvents btnScrap_search_show As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel_scrap As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate_manual_report As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnManual_scrap As DevExpress.XtraEditors.SimpleButton
End Class
