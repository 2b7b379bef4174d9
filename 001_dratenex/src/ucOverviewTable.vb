' Designer-generated half of a user control that shows a single read-only DevExpress grid filling
' the whole control, in 20-point Tahoma, with a footer and group footers always shown and the
' group panel hidden. InitializeComponent wires the grid view in as the control's main view and
' attaches a tooltip controller. The layout options make saved layouts include every column
' option, appearance and format rule. The fields below hold the per-instance state: settings, view
' names, display strings, colors and a layout handler whose events the class can handle.
Imports dratenex.CustomShapeUtil
Imports dratenex.My.Resources
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class still releases the control even if clearing
        ' the fields or disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                ' The image fields are only set to Nothing here, not disposed, and only when
                ' disposing is requested and components was created.
                imgWrench = Nothing
                imgWarning = Nothing
                imgAlarm = Nothing
                imgError = Nothing
                imgDelete = Nothing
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
        Me.components = New System.ComponentModel.Container()
        Me.gvGrid_view = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcGrid_control = New DevExpress.XtraGrid.GridControl()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGrid_control, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvGrid_view
        '
        Me.gvGrid_view.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.gvGrid_view.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvGrid_view.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvGrid_view.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.gvGrid_view.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.gvGrid_view.Appearance.Row.Options.UseFont = True
        Me.gvGrid_view.GridControl = Me.gcGrid_control
        Me.gvGrid_view.Name = "gvGrid_view"
        Me.gvGrid_view.OptionsBehavior.AutoExpandAllGroups = True
        Me.gvGrid_view.OptionsBehavior.Editable = False
        Me.gvGrid_view.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvGrid_view.OptionsLayout.Columns.StoreAppearance = True
        Me.gvGrid_view.OptionsLayout.StoreAllOptions = True
        Me.gvGrid_view.OptionsLayout.StoreAppearance = True
        Me.gvGrid_view.OptionsLayout.StoreFormatRules = True
        Me.gvGrid_view.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.gvGrid_view.OptionsView.ColumnAutoWidth = False
        Me.gvGrid_view.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.gvGrid_view.OptionsView.ShowFooter = True
        Me.gvGrid_view.OptionsView.ShowGroupPanel = False
        '
        'gcGrid_control
        '
        Me.gcGrid_control.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcGrid_control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid_control.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.gcGrid_control.Location = New System.Drawing.Point(0, 0)
        Me.gcGrid_control.MainView = Me.gvGrid_view
        Me.gcGrid_control.Name = "gcGrid_control"
        Me.gcGrid_control.Size = New System.Drawing.Size(800, 600)
        Me.gcGrid_control.TabIndex = 5
        Me.gcGrid_control.ToolTipController = Me.ToolTipController1
        Me.gcGrid_control.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid_view})
        '
        'ucOverviewTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcGrid_control)
        Me.Name = "ucOverviewTable"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGrid_control, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses in the rest of the class bind to grid and tooltip events.
    ''' </summary>
    Friend WithEvents gvGrid_view As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcGrid_control As DevExpress.XtraGrid.GridControl
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController

    Private _VisibleColumnCount_override As Boolean

    Private dsSettings As DataSet
    Private strView As String

    Private intType As Integer
    Private intOverview_info As Integer
    Private strFunction_name As String

    Private strSelected_view As String

    ''' <summary>
    ''' With no As clause this field is typed Object, boxing the value 1. Being Public and Shared,
    ''' it is one value shared by every instance.
    ''' </summary>
    Public Shared OVERVIEW_STANDARD = 1

    ''' <summary>
    ''' The single As clause applies to all nine names, so each one is a String.
    ''' </summary>
    Private strStop_time, strRun_time, strCycle, strCycle_order, strRun_time_order, strQuality, strEE, strC2, strP_today As String


    Public Event evtLH_PopupMenuShowing As evtLH_PopupMenuShowingEventHandler
    Public Event evtLH_PopupMenuClosing As evtLH_PopupMenuClosingEventHandler

    Public Event StartColumnSettingsEdit As StartColumnSettingsEditEventHandler

    Public Event SF145_employee_sign_clicked As SF145_employee_sign_clickedEventHandler

    ''' <summary>
    ''' Color is a structure, so each of these starts as Color.Empty until it is assigned.
    ''' </summary>
    Private row_color_even As Color
    Private row_color_odd As Color
    Private grid_text_color As Color
    Private grid_header_text_color As Color
    Private grid_header_background_color As Color
    Private grid_background_color As Color
    Private grid_marked_row_color As Color

    Private strFunctionspecific_settings_file As String

    Private strLast_column_selected As String


    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Plain pass-through to the backing field, which defaults to False. Setting it raises no event
    ''' and does not redraw the grid by itself.
    ''' </summary>
    Public Property VisibleColumnCount_override As Boolean
        Get
            Return _VisibleColumnCount_override
        End Get
        Set(value As Boolean)
            _VisibleColumnCount_override = value
        End Set
    End Property
End Class
