<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucPopupContainerEdit
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pcePopupContainerEdit = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.popupgc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        CType(Me.pcePopupContainerEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupgc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pcePopupContainerEdit
        '
        Me.pcePopupContainerEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pcePopupContainerEdit.Location = New System.Drawing.Point(0, 0)
        Me.pcePopupContainerEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.pcePopupContainerEdit.Name = "pcePopupContainerEdit"
        Me.pcePopupContainerEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.pcePopupContainerEdit.Size = New System.Drawing.Size(308, 20)
        Me.pcePopupContainerEdit.TabIndex = 0
        '
        'popupgc
        '
        Me.popupgc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.popupgc.Location = New System.Drawing.Point(0, 0)
        Me.popupgc.MainView = Me.GridView1
        Me.popupgc.Name = "popupgc"
        Me.popupgc.Size = New System.Drawing.Size(423, 289)
        Me.popupgc.TabIndex = 1
        Me.popupgc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.popupgc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.popupgc)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(48, 27)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(423, 289)
        Me.PopupContainerControl1.TabIndex = 2
        '
        'ucPopupContainerEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PopupContainerControl1)
        Me.Controls.Add(Me.pcePopupContainerEdit)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucPopupContainerEdit"
        Me.Size = New System.Drawing.Size(308, 156)
        CType(Me.pcePopupContainerEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupgc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pcePopupContainerEdit As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents popupgc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl

End Class
