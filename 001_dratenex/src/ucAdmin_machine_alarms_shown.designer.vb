<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_machine_alarms_shown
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_machine_alarms_shown))
        Me.gcLeft = New DevExpress.XtraGrid.GridControl()
        Me.gvLeft = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcRight = New DevExpress.XtraGrid.GridControl()
        Me.gvRight = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRight_selected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLeft_selected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRight_all = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLeft_all = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.cmbUser = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblUser = New DevExpress.XtraEditors.LabelControl()
        Me.bgwLoad_machines = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_user_settings = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_users = New System.ComponentModel.BackgroundWorker()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcLeft
        '
        Me.gcLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcLeft.Location = New System.Drawing.Point(3, 76)
        Me.gcLeft.MainView = Me.gvLeft
        Me.gcLeft.Name = "gcLeft"
        Me.gcLeft.Size = New System.Drawing.Size(460, 523)
        Me.gcLeft.TabIndex = 0
        Me.gcLeft.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLeft})
        '
        'gvLeft
        '
        Me.gvLeft.GridControl = Me.gcLeft
        Me.gvLeft.Name = "gvLeft"
        Me.gvLeft.OptionsBehavior.Editable = False
        Me.gvLeft.OptionsSelection.MultiSelect = True
        Me.gvLeft.OptionsView.ShowGroupPanel = False
        '
        'gcRight
        '
        Me.gcRight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcRight.Location = New System.Drawing.Point(530, 76)
        Me.gcRight.MainView = Me.gvRight
        Me.gcRight.Name = "gcRight"
        Me.gcRight.Size = New System.Drawing.Size(460, 523)
        Me.gcRight.TabIndex = 1
        Me.gcRight.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRight})
        '
        'gvRight
        '
        Me.gvRight.GridControl = Me.gcRight
        Me.gvRight.Name = "gvRight"
        Me.gvRight.OptionsBehavior.Editable = False
        Me.gvRight.OptionsSelection.MultiSelect = True
        Me.gvRight.OptionsView.ShowGroupPanel = False
        '
        'btnRight_selected
        '
        Me.btnRight_selected.Location = New System.Drawing.Point(472, 206)
        Me.btnRight_selected.Name = "btnRight_selected"
        Me.btnRight_selected.Size = New System.Drawing.Size(50, 57)
        Me.btnRight_selected.TabIndex = 2
        Me.btnRight_selected.Text = ">"
        '
        'btnLeft_selected
        '
        Me.btnLeft_selected.Location = New System.Drawing.Point(472, 269)
        Me.btnLeft_selected.Name = "btnLeft_selected"
        Me.btnLeft_selected.Size = New System.Drawing.Size(50, 57)
        Me.btnLeft_selected.TabIndex = 3
        Me.btnLeft_selected.Text = "<"
        '
        'btnRight_all
        '
        Me.btnRight_all.Location = New System.Drawing.Point(472, 368)
        Me.btnRight_all.Name = "btnRight_all"
        Me.btnRight_all.Size = New System.Drawing.Size(50, 57)
        Me.btnRight_all.TabIndex = 4
        Me.btnRight_all.Text = ">>"
        '
        'btnLeft_all
        '
        Me.btnLeft_all.Location = New System.Drawing.Point(472, 431)
        Me.btnLeft_all.Name = "btnLeft_all"
        Me.btnLeft_all.Size = New System.Drawing.Size(50, 57)
        Me.btnLeft_all.TabIndex = 5
        Me.btnLeft_all.Text = "<<"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(987, 41)
        Me.gpbHeader.TabIndex = 160
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'cmbUser
        '
        Me.cmbUser.Location = New System.Drawing.Point(123, 50)
        Me.cmbUser.Name = "cmbUser"
        Me.cmbUser.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUser.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbUser.Size = New System.Drawing.Size(340, 20)
        Me.cmbUser.TabIndex = 161
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(8, 53)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(22, 13)
        Me.lblUser.TabIndex = 162
        Me.lblUser.Text = "User"
        '
        'bgwLoad_user_settings
        '
        '
        'bgwLoad_users
        '
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(915, 605)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 163
        Me.btnUpdate.Text = "Update"
        '
        'ucAdmin_machine_alarms_shown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.cmbUser)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnLeft_all)
        Me.Controls.Add(Me.btnRight_all)
        Me.Controls.Add(Me.btnLeft_selected)
        Me.Controls.Add(Me.btnRight_selected)
        Me.Controls.Add(Me.gcRight)
        Me.Controls.Add(Me.gcLeft)
        Me.Name = "ucAdmin_machine_alarms_shown"
        Me.Size = New System.Drawing.Size(993, 631)
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcLeft As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLeft As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcRight As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvRight As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRight_selected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeft_selected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRight_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeft_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents cmbUser As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_machines As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_user_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_users As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
End Class
