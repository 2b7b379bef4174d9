<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activities_start_new
    Inherits System.Windows.Forms.Form

    'Formen overrider Dispose for att rengöra komponentlistan.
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

    'Krävs av Windows Form-designern
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Form Designer
    'Den kan ändras med Windows Form Designer.  
    'Ändra inte den med kodredigeraren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activities_start_new))
        Me.gcActivities = New DevExpress.XtraGrid.GridControl()
        Me.gvActivities = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCreate_and_take = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        CType(Me.gcActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcActivities
        '
        Me.gcActivities.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcActivities.Location = New System.Drawing.Point(12, 12)
        Me.gcActivities.MainView = Me.gvActivities
        Me.gcActivities.Name = "gcActivities"
        Me.gcActivities.Size = New System.Drawing.Size(984, 532)
        Me.gcActivities.TabIndex = 0
        Me.gcActivities.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvActivities})
        '
        'gvActivities
        '
        Me.gvActivities.GridControl = Me.gcActivities
        Me.gvActivities.Name = "gvActivities"
        Me.gvActivities.OptionsBehavior.Editable = False
        Me.gvActivities.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvActivities.OptionsView.ShowGroupPanel = False
        '
        'btnCreate
        '
        Me.btnCreate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.btnCreate.Location = New System.Drawing.Point(787, 3)
        Me.btnCreate.Name = "btnCreate"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnCreate, 2)
        Me.btnCreate.Size = New System.Drawing.Size(194, 94)
        Me.btnCreate.TabIndex = 1
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.btnCancel.Location = New System.Drawing.Point(3, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnCancel, 2)
        Me.btnCancel.Size = New System.Drawing.Size(190, 94)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnDown, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCreate, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCreate_and_take, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUp, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 550)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(984, 100)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'btnCreate_and_take
        '
        Me.btnCreate_and_take.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCreate_and_take.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.btnCreate_and_take.Location = New System.Drawing.Point(591, 3)
        Me.btnCreate_and_take.Name = "btnCreate_and_take"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnCreate_and_take, 2)
        Me.btnCreate_and_take.Size = New System.Drawing.Size(190, 94)
        Me.btnCreate_and_take.TabIndex = 3
        Me.btnCreate_and_take.Text = "Create and take"
        Me.btnCreate_and_take.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(395, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(190, 44)
        Me.btnUp.TabIndex = 4
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(395, 53)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(190, 44)
        Me.btnDown.TabIndex = 4
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'frmInternal_activities_start_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 662)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.gcActivities)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activities_start_new"
        Me.Text = "Internal Activities"
        CType(Me.gcActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvActivities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcActivities As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvActivities As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnCreate_and_take As Windows.Forms.Button
    Friend WithEvents btnUp As Windows.Forms.Button
End Class
