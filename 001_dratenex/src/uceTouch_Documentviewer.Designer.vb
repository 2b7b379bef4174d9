<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uceTouch_Documentviewer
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
        Me.gcDocuments = New DevExpress.XtraGrid.GridControl()
        Me.gvDocuments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.dxPDF_viewer = New DevExpress.XtraPdfViewer.PdfViewer()
        CType(Me.gcDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcDocuments
        '
        Me.gcDocuments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDocuments.Location = New System.Drawing.Point(0, 0)
        Me.gcDocuments.MainView = Me.gvDocuments
        Me.gcDocuments.Name = "gcDocuments"
        Me.gcDocuments.Size = New System.Drawing.Size(789, 431)
        Me.gcDocuments.TabIndex = 0
        Me.gcDocuments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDocuments})
        '
        'gvDocuments
        '
        Me.gvDocuments.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvDocuments.Appearance.OddRow.Options.UseBackColor = True
        Me.gvDocuments.GridControl = Me.gcDocuments
        Me.gvDocuments.Name = "gvDocuments"
        Me.gvDocuments.OptionsBehavior.ReadOnly = True
        Me.gvDocuments.OptionsLayout.StoreAllOptions = True
        Me.gvDocuments.OptionsLayout.StoreAppearance = True
        Me.gvDocuments.OptionsLayout.StoreFormatRules = True
        Me.gvDocuments.OptionsView.EnableAppearanceOddRow = True
        Me.gvDocuments.OptionsView.ShowGroupPanel = False
        '
        'dxPDF_viewer
        '
        Me.dxPDF_viewer.Location = New System.Drawing.Point(34, 391)
        Me.dxPDF_viewer.Name = "dxPDF_viewer"
        Me.dxPDF_viewer.Size = New System.Drawing.Size(46, 37)
        Me.dxPDF_viewer.TabIndex = 1
        Me.dxPDF_viewer.Visible = False
        '
        'uceTouch_Documentviewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dxPDF_viewer)
        Me.Controls.Add(Me.gcDocuments)
        Me.Name = "uceTouch_Documentviewer"
        Me.Size = New System.Drawing.Size(789, 431)
        CType(Me.gcDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcDocuments As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDocuments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dxPDF_viewer As DevExpress.XtraPdfViewer.PdfViewer

End Class
