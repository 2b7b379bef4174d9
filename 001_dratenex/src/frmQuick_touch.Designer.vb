Partial Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents tabpMachines_and_stop_reasons As TabControl
    Friend WithEvents tabpMachines_1 As TabPage
    Friend WithEvents tabpMachines_2 As TabPage
    Friend WithEvents tabpMachines_3 As TabPage
    Friend WithEvents tabpMachines_4 As TabPage
    Friend WithEvents tabpMachines_5 As TabPage
    Friend WithEvents tlpMachines_101_to_125 As TableLayoutPanel
    Friend WithEvents btnQuick_touch_right As Button
    Friend WithEvents btnQuick_touch_left As Button
    Friend WithEvents pbLast_failed_update As PictureBox
    Friend WithEvents gpbOrder_stop_today As GroupBox
    Friend WithEvents lblInformation_last_refresh As Label
    Friend WithEvents tmrRefresh_machine_info As Timer
    Friend WithEvents tlpMachines_1_to_25 As TableLayoutPanel
    Friend WithEvents btnM_21 As Button
    Friend WithEvents btnM_1 As Button
    Friend WithEvents btnM_2 As Button
    Friend WithEvents btnM_3 As Button
    Friend WithEvents btnM_4 As Button
    Friend WithEvents btnM_5 As Button
    Friend WithEvents btnM_6 As Button
    Friend WithEvents btnM_7 As Button
    Friend WithEvents btnM_8 As Button
    Friend WithEvents btnM_9 As Button
    Friend WithEvents btnM_10 As Button
    Friend WithEvents btnM_11 As Button
    Friend WithEvents btnM_12 As Button
    Friend WithEvents btnM_13 As Button
    Friend WithEvents btnM_14 As Button
    Friend WithEvents btnM_15 As Button
    Friend WithEvents btnM_16 As Button
    Friend WithEvents btnM_17 As Button
    Friend WithEvents btnM_18 As Button
    Friend WithEvents btnM_19 As Button
    Friend WithEvents btnM_20 As Button
    Friend WithEvents btnM_25 As Button
    Friend WithEvents btnM_24 As Button
    Friend WithEvents btnM_23 As Button
    Friend WithEvents btnM_22 As Button
    Friend WithEvents tlpMachines_26_to_50 As TableLayoutPanel
    Friend WithEvents btnM_46 As Button
    Friend WithEvents btnM_26 As Button
    Friend WithEvents btnM_27 As Button
    Friend WithEvents btnM_28 As Button
    Friend WithEvents btnM_29 As Button
    Friend WithEvents btnM_30 As Button
    Friend WithEvents btnM_31 As Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.btnQuick_touch_left = New System.Windows.Forms.Button()
        Me.lblQuick_touch_stopreason_machine_header = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnQuick_touch_right = New System.Windows.Forms.Button()
        Me.pbQuick_touch_refresh = New System.Windows.Forms.PictureBox()
        Me.pbQuick_touch_refresh_in_progress = New System.Windows.Forms.PictureBox()
        Me.btnQuick_touch_settings = New System.Windows.Forms.Button()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.gpbRefresh_status = New System.Windows.Forms.GroupBox()
        Me.lblInformation_last_refresh = New System.Windows.Forms.Label()
        Me.pbLast_good_update = New System.Windows.Forms.PictureBox()
        Me.pbLast_failed_update = New System.Windows.Forms.PictureBox()
        Me.gpbOrder_stop_today = New System.Windows.Forms.GroupBox()
        Me.tabpMachines_and_stop_reasons = New System.Windows.Forms.TabControl()
        Me.tabpMachines_1 = New System.Windows.Forms.TabPage()
        Me.tlpMachines_1_to_25 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnM_1 = New System.Windows.Forms.Button()
        Me.btnM_2 = New System.Windows.Forms.Button()
        Me.btnM_3 = New System.Windows.Forms.Button()
        Me.btnM_4 = New System.Windows.Forms.Button()
        Me.btnM_5 = New System.Windows.Forms.Button()
        Me.btnM_6 = New System.Windows.Forms.Button()
        Me.btnM_7 = New System.Windows.Forms.Button()
        Me.btnM_8 = New System.Windows.Forms.Button()
        Me.btnM_9 = New System.Windows.Forms.Button()
        Me.btnM_10 = New System.Windows.Forms.Button()
        Me.btnM_11 = New System.Windows.Forms.Button()
        Me.btnM_12 = New System.Windows.Forms.Button()
        Me.btnM_13 = New System.Windows.Forms.Button()
        Me.btnM_14 = New System.Windows.Forms.Button()
        Me.btnM_15 = New System.Windows.Forms.Button()
        Me.btnM_16 = New System.Windows.Forms.Button()
        Me.btnM_17 = New System.Windows.Forms.Button()
        Me.btnM_18 = New System.Windows.Forms.Button()
        Me.btnM_19 = New System.Windows.Forms.Button()
        Me.btnM_20 = New System.Windows.Forms.Button()
        Me.btnM_21 = New System.Windows.Forms.Button()
        Me.btnM_22 = New System.Windows.Forms.Button()
        Me.btnM_23 = New System.Windows.Forms.Button()
        Me.btnM_24 = New System.Windows.Forms.Button()
        Me.btnM_25 = New System.Windows.Forms.Button()
        Me.tabpMachines_2 = New System.Windows.Forms.TabPage()
        Me.tlpMachines_26_to_50 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnM_26 = New System.Windows.Forms.Button()
        Me.btnM_27 = New System.Windows.Forms.Button()
        Me.btnM_28 = New System.Windows.Forms.Button()
        Me.btnM_29 = New System.Windows.Forms.Button()
        Me.btnM_30 = New System.Windows.Forms.Button()
        Me.btnM_31 = New System.Windows.Forms.Button()
        Me.btnM_32 = New System.Windows.Forms.Button()
        Me.btnM_33 = New System.Windows.Forms.Button()
        Me.btnM_34 = New System.Windows.Forms.Button()
        Me.btnM_35 = New System.Windows.Forms.Button()
        Me.btnM_36 = New System.Windows.Forms.Button()
        Me.btnM_37 = New System.Windows.Forms.Button()
        Me.btnM_38 = New System.Windows.Forms.Button()
        Me.btnM_39 = New System.Windows.Forms.Button()
        Me.btnM_40 = New System.Windows.Forms.Button()
        Me.btnM_41 = New System.Windows.Forms.Button()
        Me.btnM_42 = New System.Windows.Forms.Button()
        Me.btnM_43 = New System.Windows.Forms.Button()
        Me.btnM_44 = New System.Windows.Forms.Button()
        Me.btnM_45 = New System.Windows.Forms.Button()
        Me.btnM_46 = New System.Windows.Forms.Button()
        Me.btnM_47 = New System.Windows.Forms.Button()
        Me.btnM_48 = New System.Windows.Forms.Button()
        Me.btnM_49 = New System.Windows.Forms.Button()
        Me.btnM_50 = New System.Windows.Forms.Button()
        Me.tabpMachines_3 = New System.Windows.Forms.TabPage()
        Me.tlpMachines_51_to_75 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnM_51 = New System.Windows.Forms.Button()
        Me.btnM_52 = New System.Windows.Forms.Button()
        Me.btnM_53 = New System.Windows.Forms.Button()
        Me.btnM_54 = New System.Windows.Forms.Button()
        Me.btnM_55 = New System.Windows.Forms.Button()
        Me.btnM_56 = New System.Windows.Forms.Button()
        Me.btnM_57 = New System.Windows.Forms.Button()
        Me.btnM_58 = New System.Windows.Forms.Button()
        Me.btnM_59 = New System.Windows.Forms.Button()
        Me.btnM_60 = New System.Windows.Forms.Button()
        Me.btnM_61 = New System.Windows.Forms.Button()
        Me.btnM_62 = New System.Windows.Forms.Button()
        Me.btnM_63 = New System.Windows.Forms.Button()
        Me.btnM_64 = New System.Windows.Forms.Button()
        Me.btnM_65 = New System.Windows.Forms.Button()
        Me.btnM_66 = New System.Windows.Forms.Button()
        Me.btnM_67 = New System.Windows.Forms.Button()
        Me.btnM_68 = New System.Windows.Forms.Button()
        Me.btnM_69 = New System.Windows.Forms.Button()
        Me.btnM_70 = New System.Windows.Forms.Button()
        Me.btnM_71 = New System.Windows.Forms.Button()
        Me.btnM_72 = New System.Windows.Forms.Button()
        Me.btnM_73 = New System.Windows.Forms.Button()
        Me.btnM_74 = New System.Windows.Forms.Button()
        Me.btnM_75 = New System.Windows.Forms.Button()
        Me.tabpMachines_4 = New System.Windows.Forms.TabPage()
        Me.tlpMachines_76_to_100 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnM_76 = New System.Windows.Forms.Button()
        Me.btnM_77 = New System.Windows.Forms.Button()
        Me.btnM_78 = New System.Windows.Forms.Button()
        Me.btnM_79 = New System.Windows.Forms.Button()
        Me.btnM_80 = New System.Windows.Forms.Button()
        Me.btnM_81 = New System.Windows.Forms.Button()
        Me.btnM_82 = New System.Windows.Forms.Button()
        Me.btnM_83 = New System.Windows.Forms.Button()
        Me.btnM_84 = New System.Windows.Forms.Button()
        Me.btnM_85 = New System.Windows.Forms.Button()
        Me.btnM_86 = New System.Windows.Forms.Button()
        Me.btnM_87 = New System.Windows.Forms.Button()
        Me.btnM_88 = New System.Windows.Forms.Button()
        Me.btnM_89 = New System.Windows.Forms.Button()
        Me.btnM_90 = New System.Windows.Forms.Button()
        Me.btnM_91 = New System.Windows.Forms.Button()
        Me.btnM_92 = New System.Windows.Forms.Button()
        Me.btnM_93 = New System.Windows.Forms.Button()
        Me.btnM_94 = New System.Windows.Forms.Button()
        Me.btnM_95 = New System.Windows.Forms.Button()
        Me.btnM_96 = New System.Windows.Forms.Button()
        Me.btnM_97 = New System.Windows.Forms.Button()
        Me.btnM_98 = New System.Windows.Forms.Button()
        Me.btnM_99 = New System.Windows.Forms.Button()
        Me.btnM_100 = New System.Windows.Forms.Button()
        Me.tabpMachines_5 = New System.Windows.Forms.TabPage()
        Me.tlpMachines_101_to_125 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnM_101 = New System.Windows.Forms.Button()
        Me.btnM_102 = New System.Windows.Forms.Button()
        Me.btnM_103 = New System.Windows.Forms.Button()
        Me.btnM_104 = New System.Windows.Forms.Button()
        Me.btnM_105 = New System.Windows.Forms.Button()
        Me.btnM_106 = New System.Windows.Forms.Button()
        Me.btnM_107 = New System.Windows.Forms.Button()
        Me.btnM_108 = New System.Windows.Forms.Button()
        Me.btnM_109 = New System.Windows.Forms.Button()
        Me.btnM_110 = New System.Windows.Forms.Button()
        Me.btnM_111 = New System.Windows.Forms.Button()
        Me.btnM_112 = New System.Windows.Forms.Button()
        Me.btnM_113 = New System.Windows.Forms.Button()
        Me.btnM_114 = New System.Windows.Forms.Button()
        Me.btnM_115 = New System.Windows.Forms.Button()
        Me.btnM_116 = New System.Windows.Forms.Button()
        Me.btnM_117 = New System.Windows.Forms.Button()
        Me.btnM_118 = New System.Windows.Forms.Button()
        Me.btnM_119 = New System.Windows.Forms.Button()
        Me.btnM_120 = New System.Windows.Forms.Button()
        Me.btnM_121 = New System.Windows.Forms.Button()
        Me.btnM_122 = New System.Windows.Forms.Button()
        Me.btnM_123 = New System.Windows.Forms.Button()
        Me.btnM_124 = New System.Windows.Forms.Button()
        Me.btnM_125 = New System.Windows.Forms.Button()
        Me.tabpStop_reason_1 = New System.Windows.Forms.TabPage()
        Me.tlpStopreasons_1_to_25 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnStop_reason_1 = New System.Windows.Forms.Button()
        Me.btnStop_reason_2 = New System.Windows.Forms.Button()
        Me.btnStop_reason_3 = New System.Windows.Forms.Button()
        Me.btnStop_reason_4 = New System.Windows.Forms.Button()
        Me.btnStop_reason_5 = New System.Windows.Forms.Button()
        Me.btnStop_reason_6 = New System.Windows.Forms.Button()
        Me.btnStop_reason_7 = New System.Windows.Forms.Button()
        Me.btnStop_reason_8 = New System.Windows.Forms.Button()
        Me.btnStop_reason_9 = New System.Windows.Forms.Button()
        Me.btnStop_reason_10 = New System.Windows.Forms.Button()
        Me.btnStop_reason_11 = New System.Windows.Forms.Button()
        Me.btnStop_reason_12 = New System.Windows.Forms.Button()
        Me.btnStop_reason_13 = New System.Windows.Forms.Button()
        Me.btnStop_reason_14 = New System.Windows.Forms.Button()
        Me.btnStop_reason_15 = New System.Windows.Forms.Button()
        Me.btnStop_reason_16 = New System.Windows.Forms.Button()
        Me.btnStop_reason_17 = New System.Windows.Forms.Button()
        Me.btnStop_reason_18 = New System.Windows.Forms.Button()
        Me.btnStop_reason_19 = New System.Windows.Forms.Button()
        Me.btnStop_reason_20 = New System.Windows.Forms.Button()
        Me.btnStop_reason_21 = New System.Windows.Forms.Button()
        Me.btnStop_reason_22 = New System.Windows.Forms.Button()
        Me.btnStop_reason_23 = New System.Windows.Forms.Button()
        Me.btnStop_reason_24 = New System.Windows.Forms.Button()
        Me.btnStop_reason_25 = New System.Windows.Forms.Button()
        Me.tabpStop_reason_2 = New System.Windows.Forms.TabPage()
        Me.tlpStopreasons_26_to_50 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnStop_reason_26 = New System.Windows.Forms.Button()
        Me.btnStop_reason_27 = New System.Windows.Forms.Button()
        Me.btnStop_reason_28 = New System.Windows.Forms.Button()
        Me.btnStop_reason_29 = New System.Windows.Forms.Button()
        Me.btnStop_reason_30 = New System.Windows.Forms.Button()
        Me.btnStop_reason_31 = New System.Windows.Forms.Button()
        Me.btnStop_reason_32 = New System.Windows.Forms.Button()
        Me.btnStop_reason_33 = New System.Windows.Forms.Button()
        Me.btnStop_reason_34 = New System.Windows.Forms.Button()
        Me.btnStop_reason_35 = New System.Windows.Forms.Button()
        Me.btnStop_reason_36 = New System.Windows.Forms.Button()
        Me.btnStop_reason_37 = New System.Windows.Forms.Button()
        Me.btnStop_reason_38 = New System.Windows.Forms.Button()
        Me.btnStop_reason_39 = New System.Windows.Forms.Button()
        Me.btnStop_reason_40 = New System.Windows.Forms.Button()
        Me.btnStop_reason_41 = New System.Windows.Forms.Button()
        Me.btnStop_reason_42 = New System.Windows.Forms.Button()
        Me.btnStop_reason_43 = New System.Windows.Forms.Button()
        Me.btnStop_reason_44 = New System.Windows.Forms.Button()
        Me.btnStop_reason_45 = New System.Windows.Forms.Button()
        Me.btnStop_reason_46 = New System.Windows.Forms.Button()
        Me.btnStop_reason_47 = New System.Windows.Forms.Button()
        Me.btnStop_reason_48 = New System.Windows.Forms.Button()
        Me.btnStop_reason_49 = New System.Windows.Forms.Button()
        Me.btnStop_reason_50 = New System.Windows.Forms.Button()
        Me.tabpStop_reason_3 = New System.Windows.Forms.TabPage()
        Me.tlpStopreasons_51_to_75 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnStop_reason_51 = New System.Windows.Forms.Button()
        Me.btnStop_reason_52 = New System.Windows.Forms.Button()
        Me.btnStop_reason_53 = New System.Windows.Forms.Button()
        Me.btnStop_reason_54 = New System.Windows.Forms.Button()
        Me.btnStop_reason_55 = New System.Windows.Forms.Button()
        Me.btnStop_reason_56 = New System.Windows.Forms.Button()
        Me.btnStop_reason_57 = New System.Windows.Forms.Button()
        Me.btnStop_reason_58 = New System.Windows.Forms.Button()
        Me.btnStop_reason_59 = New System.Windows.Forms.Button()
        Me.btnStop_reason_60 = New System.Windows.Forms.Button()
        Me.btnStop_reason_61 = New System.Windows.Forms.Button()
        Me.btnStop_reason_62 = New System.Windows.Forms.Button()
        Me.btnStop_reason_63 = New System.Windows.Forms.Button()
        Me.btnStop_reason_64 = New System.Windows.Forms.Button()
        Me.btnStop_reason_65 = New System.Windows.Forms.Button()
        Me.btnStop_reason_66 = New System.Windows.Forms.Button()
        Me.btnStop_reason_67 = New System.Windows.Forms.Button()
        Me.btnStop_reason_68 = New System.Windows.Forms.Button()
        Me.btnStop_reason_69 = New System.Windows.Forms.Button()
        Me.btnStop_reason_70 = New System.Windows.Forms.Button()
        Me.btnStop_reason_71 = New System.Windows.Forms.Button()
        Me.btnStop_reason_72 = New System.Windows.Forms.Button()
        Me.btnStop_reason_73 = New System.Windows.Forms.Button()
        Me.btnStop_reason_74 = New System.Windows.Forms.Button()
        Me.btnStop_reason_75 = New System.Windows.Forms.Button()
        Me.tabpStop_reason_4 = New System.Windows.Forms.TabPage()
        Me.tlpStopreasons_76_to_100 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnStop_reason_76 = New System.Windows.Forms.Button()
        Me.btnStop_reason_77 = New System.Windows.Forms.Button()
        Me.btnStop_reason_78 = New System.Windows.Forms.Button()
        Me.btnStop_reason_79 = New System.Windows.Forms.Button()
        Me.btnStop_reason_80 = New System.Windows.Forms.Button()
        Me.btnStop_reason_81 = New System.Windows.Forms.Button()
        Me.btnStop_reason_82 = New System.Windows.Forms.Button()
        Me.btnStop_reason_83 = New System.Windows.Forms.Button()
        Me.btnStop_reason_84 = New System.Windows.Forms.Button()
        Me.btnStop_reason_85 = New System.Windows.Forms.Button()
        Me.btnStop_reason_86 = New System.Windows.Forms.Button()
        Me.btnStop_reason_87 = New System.Windows.Forms.Button()
        Me.btnStop_reason_88 = New System.Windows.Forms.Button()
        Me.btnStop_reason_89 = New System.Windows.Forms.Button()
        Me.btnStop_reason_90 = New System.Windows.Forms.Button()
        Me.btnStop_reason_91 = New System.Windows.Forms.Button()
        Me.btnStop_reason_92 = New System.Windows.Forms.Button()
        Me.btnStop_reason_93 = New System.Windows.Forms.Button()
        Me.btnStop_reason_94 = New System.Windows.Forms.Button()
        Me.btnStop_reason_95 = New System.Windows.Forms.Button()
        Me.btnStop_reason_96 = New System.Windows.Forms.Button()
        Me.btnStop_reason_97 = New System.Windows.Forms.Button()
        Me.btnStop_reason_98 = New System.Windows.Forms.Button()
        Me.btnStop_reason_99 = New System.Windows.Forms.Button()
        Me.btnStop_reason_100 = New System.Windows.Forms.Button()
        Me.tabpStop_reason_5 = New System.Windows.Forms.TabPage()
        Me.tlpStopreasons_101_to_125 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnStop_reason_101 = New System.Windows.Forms.Button()
        Me.btnStop_reason_102 = New System.Windows.Forms.Button()
        Me.btnStop_reason_103 = New System.Windows.Forms.Button()
        Me.btnStop_reason_104 = New System.Windows.Forms.Button()
        Me.btnStop_reason_105 = New System.Windows.Forms.Button()
        Me.btnStop_reason_106 = New System.Windows.Forms.Button()
        Me.btnStop_reason_107 = New System.Windows.Forms.Button()
        Me.btnStop_reason_108 = New System.Windows.Forms.Button()
        Me.btnStop_reason_109 = New System.Windows.Forms.Button()
        Me.btnStop_reason_110 = New System.Windows.Forms.Button()
        Me.btnStop_reason_111 = New System.Windows.Forms.Button()
        Me.btnStop_reason_112 = New System.Windows.Forms.Button()
        Me.btnStop_reason_113 = New System.Windows.Forms.Button()
        Me.btnStop_reason_114 = New System.Windows.Forms.Button()
        Me.btnStop_reason_115 = New System.Windows.Forms.Button()
        Me.btnStop_reason_116 = New System.Windows.Forms.Button()
        Me.btnStop_reason_117 = New System.Windows.Forms.Button()
        Me.btnStop_reason_118 = New System.Windows.Forms.Button()
        Me.btnStop_reason_119 = New System.Windows.Forms.Button()
        Me.btnStop_reason_120 = New System.Windows.Forms.Button()
        Me.btnStop_reason_121 = New System.Windows.Forms.Button()
        Me.btnStop_reason_122 = New System.Windows.Forms.Button()
        Me.btnStop_reason_123 = New System.Windows.Forms.Button()
        Me.btnStop_reason_124 = New System.Windows.Forms.Button()
        Me.btnStop_reason_125 = New System.Windows.Forms.Button()
        Me.tmrRefresh_machine_info = New System.Windows.Forms.Timer(Me.components)
        Me.bgwLoad_stopreasons = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.gpbRefresh_status.SuspendLayout()
        Me.gpbOrder_stop_today.SuspendLayout()
        Me.tabpMachines_and_stop_reasons.SuspendLayout()
        Me.tabpMachines_1.SuspendLayout()
        Me.tlpMachines_1_to_25.SuspendLayout()
        Me.tabpMachines_2.SuspendLayout()
        Me.tlpMachines_26_to_50.SuspendLayout()
        Me.tabpMachines_3.SuspendLayout()
        Me.tlpMachines_51_to_75.SuspendLayout()
        Me.tabpMachines_4.SuspendLayout()
        Me.tlpMachines_76_to_100.SuspendLayout()
        Me.tabpMachines_5.SuspendLayout()
        Me.tlpMachines_101_to_125.SuspendLayout()
        Me.tabpStop_reason_1.SuspendLayout()
        Me.tlpStopreasons_1_to_25.SuspendLayout()
        Me.tabpStop_reason_2.SuspendLayout()
        Me.tlpStopreasons_26_to_50.SuspendLayout()
        Me.tabpStop_reason_3.SuspendLayout()
        Me.tlpStopreasons_51_to_75.SuspendLayout()
        Me.tabpStop_reason_4.SuspendLayout()
        Me.tlpStopreasons_76_to_100.SuspendLayout()
        Me.tabpStop_reason_5.SuspendLayout()
        Me.tlpStopreasons_101_to_125.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 9
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.picLogga, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.btnQuick_touch_left, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.lblQuick_touch_stopreason_machine_header, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.btnCancel, 3, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.btnQuick_touch_right, 4, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.pbQuick_touch_refresh, 5, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.pbQuick_touch_refresh_in_progress, 6, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.btnQuick_touch_settings, 7, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.picTop, 8, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(1024, 70)
        Me.TableLayoutPanel31.TabIndex = 0
        '
        'picLogga
        '
        Me.picLogga.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picLogga.Name = "picLogga"
        Me.picLogga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogga.TabStop = False
        '
        'btnQuick_touch_left
        '
        Me.btnQuick_touch_left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnQuick_touch_left.Name = "btnQuick_touch_left"
        Me.btnQuick_touch_left.TabIndex = 1
        Me.btnQuick_touch_left.Text = "<"
        '
        'lblQuick_touch_stopreason_machine_header
        '
        Me.lblQuick_touch_stopreason_machine_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuick_touch_stopreason_machine_header.Name = "lblQuick_touch_stopreason_machine_header"
        Me.lblQuick_touch_stopreason_machine_header.TabIndex = 2
        Me.lblQuick_touch_stopreason_machine_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Visible = False
        '
        'btnQuick_touch_right
        '
        Me.btnQuick_touch_right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnQuick_touch_right.Name = "btnQuick_touch_right"
        Me.btnQuick_touch_right.TabIndex = 4
        Me.btnQuick_touch_right.Text = ">"
        '
        'pbQuick_touch_refresh
        '
        Me.pbQuick_touch_refresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbQuick_touch_refresh.Name = "pbQuick_touch_refresh"
        Me.pbQuick_touch_refresh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbQuick_touch_refresh.TabStop = False
        '
        'pbQuick_touch_refresh_in_progress
        '
        Me.pbQuick_touch_refresh_in_progress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbQuick_touch_refresh_in_progress.Name = "pbQuick_touch_refresh_in_progress"
        Me.pbQuick_touch_refresh_in_progress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbQuick_touch_refresh_in_progress.TabStop = False
        Me.pbQuick_touch_refresh_in_progress.Visible = False
        '
        'btnQuick_touch_settings
        '
        Me.btnQuick_touch_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnQuick_touch_settings.Name = "btnQuick_touch_settings"
        Me.btnQuick_touch_settings.TabIndex = 7
        Me.btnQuick_touch_settings.Text = "..."
        '
        'picTop
        '
        Me.picTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picTop.Name = "picTop"
        Me.picTop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTop.TabStop = False
        '
        'gpbRefresh_status
        '
        Me.gpbRefresh_status.Controls.Add(Me.lblInformation_last_refresh)
        Me.gpbRefresh_status.Controls.Add(Me.pbLast_good_update)
        Me.gpbRefresh_status.Controls.Add(Me.pbLast_failed_update)
        Me.gpbRefresh_status.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gpbRefresh_status.Name = "gpbRefresh_status"
        Me.gpbRefresh_status.Size = New System.Drawing.Size(1024, 50)
        Me.gpbRefresh_status.TabIndex = 2
        Me.gpbRefresh_status.TabStop = False
        '
        'pbLast_good_update
        '
        Me.pbLast_good_update.Location = New System.Drawing.Point(6, 16)
        Me.pbLast_good_update.Name = "pbLast_good_update"
        Me.pbLast_good_update.Size = New System.Drawing.Size(28, 28)
        Me.pbLast_good_update.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLast_good_update.TabStop = False
        '
        'pbLast_failed_update
        '
        Me.pbLast_failed_update.Location = New System.Drawing.Point(6, 16)
        Me.pbLast_failed_update.Name = "pbLast_failed_update"
        Me.pbLast_failed_update.Size = New System.Drawing.Size(28, 28)
        Me.pbLast_failed_update.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLast_failed_update.TabStop = False
        '
        'lblInformation_last_refresh
        '
        Me.lblInformation_last_refresh.AutoSize = True
        Me.lblInformation_last_refresh.Location = New System.Drawing.Point(40, 22)
        Me.lblInformation_last_refresh.Name = "lblInformation_last_refresh"
        '
        'gpbOrder_stop_today
        '
        Me.gpbOrder_stop_today.Controls.Add(Me.tabpMachines_and_stop_reasons)
        Me.gpbOrder_stop_today.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbOrder_stop_today.Name = "gpbOrder_stop_today"
        Me.gpbOrder_stop_today.TabIndex = 1
        Me.gpbOrder_stop_today.TabStop = False
        '
        'tabpMachines_and_stop_reasons
        '
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpMachines_1)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpMachines_2)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpMachines_3)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpMachines_4)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpMachines_5)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpStop_reason_1)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpStop_reason_2)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpStop_reason_3)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpStop_reason_4)
        Me.tabpMachines_and_stop_reasons.Controls.Add(Me.tabpStop_reason_5)
        Me.tabpMachines_and_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpMachines_and_stop_reasons.Name = "tabpMachines_and_stop_reasons"
        Me.tabpMachines_and_stop_reasons.SelectedIndex = 0
        Me.tabpMachines_and_stop_reasons.TabIndex = 0
        '
        'tabpMachines_1
        '
        Me.tabpMachines_1.Controls.Add(Me.tlpMachines_1_to_25)
        Me.tabpMachines_1.Name = "tabpMachines_1"
        Me.tabpMachines_1.Text = ""
        Me.tabpMachines_1.UseVisualStyleBackColor = True
        '
        'tlpMachines_1_to_25
        '
        Me.tlpMachines_1_to_25.ColumnCount = 5
        Me.tlpMachines_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_1, 0, 0)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_2, 1, 0)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_3, 2, 0)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_4, 3, 0)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_5, 4, 0)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_6, 0, 1)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_7, 1, 1)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_8, 2, 1)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_9, 3, 1)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_10, 4, 1)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_11, 0, 2)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_12, 1, 2)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_13, 2, 2)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_14, 3, 2)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_15, 4, 2)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_16, 0, 3)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_17, 1, 3)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_18, 2, 3)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_19, 3, 3)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_20, 4, 3)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_21, 0, 4)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_22, 1, 4)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_23, 2, 4)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_24, 3, 4)
        Me.tlpMachines_1_to_25.Controls.Add(Me.btnM_25, 4, 4)
        Me.tlpMachines_1_to_25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachines_1_to_25.Name = "tlpMachines_1_to_25"
        Me.tlpMachines_1_to_25.RowCount = 5
        Me.tlpMachines_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnM_1
        '
        Me.btnM_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_1.Name = "btnM_1"
        Me.btnM_1.TabIndex = 0
        Me.btnM_1.UseVisualStyleBackColor = True
        Me.btnM_1.Visible = False
        '
        'btnM_2
        '
        Me.btnM_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_2.Name = "btnM_2"
        Me.btnM_2.TabIndex = 1
        Me.btnM_2.UseVisualStyleBackColor = True
        Me.btnM_2.Visible = False
        '
        'btnM_3
        '
        Me.btnM_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_3.Name = "btnM_3"
        Me.btnM_3.TabIndex = 2
        Me.btnM_3.UseVisualStyleBackColor = True
        Me.btnM_3.Visible = False
        '
        'btnM_4
        '
        Me.btnM_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_4.Name = "btnM_4"
        Me.btnM_4.TabIndex = 3
        Me.btnM_4.UseVisualStyleBackColor = True
        Me.btnM_4.Visible = False
        '
        'btnM_5
        '
        Me.btnM_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_5.Name = "btnM_5"
        Me.btnM_5.TabIndex = 4
        Me.btnM_5.UseVisualStyleBackColor = True
        Me.btnM_5.Visible = False
        '
        'btnM_6
        '
        Me.btnM_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_6.Name = "btnM_6"
        Me.btnM_6.TabIndex = 5
        Me.btnM_6.UseVisualStyleBackColor = True
        Me.btnM_6.Visible = False
        '
        'btnM_7
        '
        Me.btnM_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_7.Name = "btnM_7"
        Me.btnM_7.TabIndex = 6
        Me.btnM_7.UseVisualStyleBackColor = True
        Me.btnM_7.Visible = False
        '
        'btnM_8
        '
        Me.btnM_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_8.Name = "btnM_8"
        Me.btnM_8.TabIndex = 7
        Me.btnM_8.UseVisualStyleBackColor = True
        Me.btnM_8.Visible = False
        '
        'btnM_9
        '
        Me.btnM_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_9.Name = "btnM_9"
        Me.btnM_9.TabIndex = 8
        Me.btnM_9.UseVisualStyleBackColor = True
        Me.btnM_9.Visible = False
        '
        'btnM_10
        '
        Me.btnM_10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_10.Name = "btnM_10"
        Me.btnM_10.TabIndex = 9
        Me.btnM_10.UseVisualStyleBackColor = True
        Me.btnM_10.Visible = False
        '
        'btnM_11
        '
        Me.btnM_11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_11.Name = "btnM_11"
        Me.btnM_11.TabIndex = 10
        Me.btnM_11.UseVisualStyleBackColor = True
        Me.btnM_11.Visible = False
        '
        'btnM_12
        '
        Me.btnM_12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_12.Name = "btnM_12"
        Me.btnM_12.TabIndex = 11
        Me.btnM_12.UseVisualStyleBackColor = True
        Me.btnM_12.Visible = False
        '
        'btnM_13
        '
        Me.btnM_13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_13.Name = "btnM_13"
        Me.btnM_13.TabIndex = 12
        Me.btnM_13.UseVisualStyleBackColor = True
        Me.btnM_13.Visible = False
        '
        'btnM_14
        '
        Me.btnM_14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_14.Name = "btnM_14"
        Me.btnM_14.TabIndex = 13
        Me.btnM_14.UseVisualStyleBackColor = True
        Me.btnM_14.Visible = False
        '
        'btnM_15
        '
        Me.btnM_15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_15.Name = "btnM_15"
        Me.btnM_15.TabIndex = 14
        Me.btnM_15.UseVisualStyleBackColor = True
        Me.btnM_15.Visible = False
        '
        'btnM_16
        '
        Me.btnM_16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_16.Name = "btnM_16"
        Me.btnM_16.TabIndex = 15
        Me.btnM_16.UseVisualStyleBackColor = True
        Me.btnM_16.Visible = False
        '
        'btnM_17
        '
        Me.btnM_17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_17.Name = "btnM_17"
        Me.btnM_17.TabIndex = 16
        Me.btnM_17.UseVisualStyleBackColor = True
        Me.btnM_17.Visible = False
        '
        'btnM_18
        '
        Me.btnM_18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_18.Name = "btnM_18"
        Me.btnM_18.TabIndex = 17
        Me.btnM_18.UseVisualStyleBackColor = True
        Me.btnM_18.Visible = False
        '
        'btnM_19
        '
        Me.btnM_19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_19.Name = "btnM_19"
        Me.btnM_19.TabIndex = 18
        Me.btnM_19.UseVisualStyleBackColor = True
        Me.btnM_19.Visible = False
        '
        'btnM_20
        '
        Me.btnM_20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_20.Name = "btnM_20"
        Me.btnM_20.TabIndex = 19
        Me.btnM_20.UseVisualStyleBackColor = True
        Me.btnM_20.Visible = False
        '
        'btnM_21
        '
        Me.btnM_21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_21.Name = "btnM_21"
        Me.btnM_21.TabIndex = 20
        Me.btnM_21.UseVisualStyleBackColor = True
        Me.btnM_21.Visible = False
        '
        'btnM_22
        '
        Me.btnM_22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_22.Name = "btnM_22"
        Me.btnM_22.TabIndex = 21
        Me.btnM_22.UseVisualStyleBackColor = True
        Me.btnM_22.Visible = False
        '
        'btnM_23
        '
        Me.btnM_23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_23.Name = "btnM_23"
        Me.btnM_23.TabIndex = 22
        Me.btnM_23.UseVisualStyleBackColor = True
        Me.btnM_23.Visible = False
        '
        'btnM_24
        '
        Me.btnM_24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_24.Name = "btnM_24"
        Me.btnM_24.TabIndex = 23
        Me.btnM_24.UseVisualStyleBackColor = True
        Me.btnM_24.Visible = False
        '
        'btnM_25
        '
        Me.btnM_25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_25.Name = "btnM_25"
        Me.btnM_25.TabIndex = 24
        Me.btnM_25.UseVisualStyleBackColor = True
        Me.btnM_25.Visible = False
        '
        'tabpMachines_2
        '
        Me.tabpMachines_2.Controls.Add(Me.tlpMachines_26_to_50)
        Me.tabpMachines_2.Name = "tabpMachines_2"
        Me.tabpMachines_2.Text = ""
        Me.tabpMachines_2.UseVisualStyleBackColor = True
        '
        'tlpMachines_26_to_50
        '
        Me.tlpMachines_26_to_50.ColumnCount = 5
        Me.tlpMachines_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_26, 0, 0)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_27, 1, 0)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_28, 2, 0)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_29, 3, 0)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_30, 4, 0)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_31, 0, 1)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_32, 1, 1)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_33, 2, 1)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_34, 3, 1)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_35, 4, 1)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_36, 0, 2)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_37, 1, 2)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_38, 2, 2)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_39, 3, 2)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_40, 4, 2)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_41, 0, 3)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_42, 1, 3)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_43, 2, 3)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_44, 3, 3)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_45, 4, 3)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_46, 0, 4)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_47, 1, 4)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_48, 2, 4)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_49, 3, 4)
        Me.tlpMachines_26_to_50.Controls.Add(Me.btnM_50, 4, 4)
        Me.tlpMachines_26_to_50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachines_26_to_50.Name = "tlpMachines_26_to_50"
        Me.tlpMachines_26_to_50.RowCount = 5
        Me.tlpMachines_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnM_26
        '
        Me.btnM_26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_26.Name = "btnM_26"
        Me.btnM_26.TabIndex = 0
        Me.btnM_26.UseVisualStyleBackColor = True
        Me.btnM_26.Visible = False
        '
        'btnM_27
        '
        Me.btnM_27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_27.Name = "btnM_27"
        Me.btnM_27.TabIndex = 1
        Me.btnM_27.UseVisualStyleBackColor = True
        Me.btnM_27.Visible = False
        '
        'btnM_28
        '
        Me.btnM_28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_28.Name = "btnM_28"
        Me.btnM_28.TabIndex = 2
        Me.btnM_28.UseVisualStyleBackColor = True
        Me.btnM_28.Visible = False
        '
        'btnM_29
        '
        Me.btnM_29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_29.Name = "btnM_29"
        Me.btnM_29.TabIndex = 3
        Me.btnM_29.UseVisualStyleBackColor = True
        Me.btnM_29.Visible = False
        '
        'btnM_30
        '
        Me.btnM_30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_30.Name = "btnM_30"
        Me.btnM_30.TabIndex = 4
        Me.btnM_30.UseVisualStyleBackColor = True
        Me.btnM_30.Visible = False
        '
        'btnM_31
        '
        Me.btnM_31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_31.Name = "btnM_31"
        Me.btnM_31.TabIndex = 5
        Me.btnM_31.UseVisualStyleBackColor = True
        Me.btnM_31.Visible = False
        '
        'btnM_32
        '
        Me.btnM_32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_32.Name = "btnM_32"
        Me.btnM_32.TabIndex = 6
        Me.btnM_32.UseVisualStyleBackColor = True
        Me.btnM_32.Visible = False
        '
        'btnM_33
        '
        Me.btnM_33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_33.Name = "btnM_33"
        Me.btnM_33.TabIndex = 7
        Me.btnM_33.UseVisualStyleBackColor = True
        Me.btnM_33.Visible = False
        '
        'btnM_34
        '
        Me.btnM_34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_34.Name = "btnM_34"
        Me.btnM_34.TabIndex = 8
        Me.btnM_34.UseVisualStyleBackColor = True
        Me.btnM_34.Visible = False
        '
        'btnM_35
        '
        Me.btnM_35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_35.Name = "btnM_35"
        Me.btnM_35.TabIndex = 9
        Me.btnM_35.UseVisualStyleBackColor = True
        Me.btnM_35.Visible = False
        '
        'btnM_36
        '
        Me.btnM_36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_36.Name = "btnM_36"
        Me.btnM_36.TabIndex = 10
        Me.btnM_36.UseVisualStyleBackColor = True
        Me.btnM_36.Visible = False
        '
        'btnM_37
        '
        Me.btnM_37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_37.Name = "btnM_37"
        Me.btnM_37.TabIndex = 11
        Me.btnM_37.UseVisualStyleBackColor = True
        Me.btnM_37.Visible = False
        '
        'btnM_38
        '
        Me.btnM_38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_38.Name = "btnM_38"
        Me.btnM_38.TabIndex = 12
        Me.btnM_38.UseVisualStyleBackColor = True
        Me.btnM_38.Visible = False
        '
        'btnM_39
        '
        Me.btnM_39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_39.Name = "btnM_39"
        Me.btnM_39.TabIndex = 13
        Me.btnM_39.UseVisualStyleBackColor = True
        Me.btnM_39.Visible = False
        '
        'btnM_40
        '
        Me.btnM_40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_40.Name = "btnM_40"
        Me.btnM_40.TabIndex = 14
        Me.btnM_40.UseVisualStyleBackColor = True
        Me.btnM_40.Visible = False
        '
        'btnM_41
        '
        Me.btnM_41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_41.Name = "btnM_41"
        Me.btnM_41.TabIndex = 15
        Me.btnM_41.UseVisualStyleBackColor = True
        Me.btnM_41.Visible = False
        '
        'btnM_42
        '
        Me.btnM_42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_42.Name = "btnM_42"
        Me.btnM_42.TabIndex = 16
        Me.btnM_42.UseVisualStyleBackColor = True
        Me.btnM_42.Visible = False
        '
        'btnM_43
        '
        Me.btnM_43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_43.Name = "btnM_43"
        Me.btnM_43.TabIndex = 17
        Me.btnM_43.UseVisualStyleBackColor = True
        Me.btnM_43.Visible = False
        '
        'btnM_44
        '
        Me.btnM_44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_44.Name = "btnM_44"
        Me.btnM_44.TabIndex = 18
        Me.btnM_44.UseVisualStyleBackColor = True
        Me.btnM_44.Visible = False
        '
        'btnM_45
        '
        Me.btnM_45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_45.Name = "btnM_45"
        Me.btnM_45.TabIndex = 19
        Me.btnM_45.UseVisualStyleBackColor = True
        Me.btnM_45.Visible = False
        '
        'btnM_46
        '
        Me.btnM_46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_46.Name = "btnM_46"
        Me.btnM_46.TabIndex = 20
        Me.btnM_46.UseVisualStyleBackColor = True
        Me.btnM_46.Visible = False
        '
        'btnM_47
        '
        Me.btnM_47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_47.Name = "btnM_47"
        Me.btnM_47.TabIndex = 21
        Me.btnM_47.UseVisualStyleBackColor = True
        Me.btnM_47.Visible = False
        '
        'btnM_48
        '
        Me.btnM_48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_48.Name = "btnM_48"
        Me.btnM_48.TabIndex = 22
        Me.btnM_48.UseVisualStyleBackColor = True
        Me.btnM_48.Visible = False
        '
        'btnM_49
        '
        Me.btnM_49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_49.Name = "btnM_49"
        Me.btnM_49.TabIndex = 23
        Me.btnM_49.UseVisualStyleBackColor = True
        Me.btnM_49.Visible = False
        '
        'btnM_50
        '
        Me.btnM_50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_50.Name = "btnM_50"
        Me.btnM_50.TabIndex = 24
        Me.btnM_50.UseVisualStyleBackColor = True
        Me.btnM_50.Visible = False
        '
        'tabpMachines_3
        '
        Me.tabpMachines_3.Controls.Add(Me.tlpMachines_51_to_75)
        Me.tabpMachines_3.Name = "tabpMachines_3"
        Me.tabpMachines_3.Text = ""
        Me.tabpMachines_3.UseVisualStyleBackColor = True
        '
        'tlpMachines_51_to_75
        '
        Me.tlpMachines_51_to_75.ColumnCount = 5
        Me.tlpMachines_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_51, 0, 0)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_52, 1, 0)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_53, 2, 0)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_54, 3, 0)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_55, 4, 0)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_56, 0, 1)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_57, 1, 1)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_58, 2, 1)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_59, 3, 1)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_60, 4, 1)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_61, 0, 2)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_62, 1, 2)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_63, 2, 2)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_64, 3, 2)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_65, 4, 2)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_66, 0, 3)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_67, 1, 3)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_68, 2, 3)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_69, 3, 3)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_70, 4, 3)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_71, 0, 4)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_72, 1, 4)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_73, 2, 4)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_74, 3, 4)
        Me.tlpMachines_51_to_75.Controls.Add(Me.btnM_75, 4, 4)
        Me.tlpMachines_51_to_75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachines_51_to_75.Name = "tlpMachines_51_to_75"
        Me.tlpMachines_51_to_75.RowCount = 5
        Me.tlpMachines_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnM_51
        '
        Me.btnM_51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_51.Name = "btnM_51"
        Me.btnM_51.TabIndex = 0
        Me.btnM_51.UseVisualStyleBackColor = True
        Me.btnM_51.Visible = False
        '
        'btnM_52
        '
        Me.btnM_52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_52.Name = "btnM_52"
        Me.btnM_52.TabIndex = 1
        Me.btnM_52.UseVisualStyleBackColor = True
        Me.btnM_52.Visible = False
        '
        'btnM_53
        '
        Me.btnM_53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_53.Name = "btnM_53"
        Me.btnM_53.TabIndex = 2
        Me.btnM_53.UseVisualStyleBackColor = True
        Me.btnM_53.Visible = False
        '
        'btnM_54
        '
        Me.btnM_54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_54.Name = "btnM_54"
        Me.btnM_54.TabIndex = 3
        Me.btnM_54.UseVisualStyleBackColor = True
        Me.btnM_54.Visible = False
        '
        'btnM_55
        '
        Me.btnM_55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_55.Name = "btnM_55"
        Me.btnM_55.TabIndex = 4
        Me.btnM_55.UseVisualStyleBackColor = True
        Me.btnM_55.Visible = False
        '
        'btnM_56
        '
        Me.btnM_56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_56.Name = "btnM_56"
        Me.btnM_56.TabIndex = 5
        Me.btnM_56.UseVisualStyleBackColor = True
        Me.btnM_56.Visible = False
        '
        'btnM_57
        '
        Me.btnM_57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_57.Name = "btnM_57"
        Me.btnM_57.TabIndex = 6
        Me.btnM_57.UseVisualStyleBackColor = True
        Me.btnM_57.Visible = False
        '
        'btnM_58
        '
        Me.btnM_58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_58.Name = "btnM_58"
        Me.btnM_58.TabIndex = 7
        Me.btnM_58.UseVisualStyleBackColor = True
        Me.btnM_58.Visible = False
        '
        'btnM_59
        '
        Me.btnM_59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_59.Name = "btnM_59"
        Me.btnM_59.TabIndex = 8
        Me.btnM_59.UseVisualStyleBackColor = True
        Me.btnM_59.Visible = False
        '
        'btnM_60
        '
        Me.btnM_60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_60.Name = "btnM_60"
        Me.btnM_60.TabIndex = 9
        Me.btnM_60.UseVisualStyleBackColor = True
        Me.btnM_60.Visible = False
        '
        'btnM_61
        '
        Me.btnM_61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_61.Name = "btnM_61"
        Me.btnM_61.TabIndex = 10
        Me.btnM_61.UseVisualStyleBackColor = True
        Me.btnM_61.Visible = False
        '
        'btnM_62
        '
        Me.btnM_62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_62.Name = "btnM_62"
        Me.btnM_62.TabIndex = 11
        Me.btnM_62.UseVisualStyleBackColor = True
        Me.btnM_62.Visible = False
        '
        'btnM_63
        '
        Me.btnM_63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_63.Name = "btnM_63"
        Me.btnM_63.TabIndex = 12
        Me.btnM_63.UseVisualStyleBackColor = True
        Me.btnM_63.Visible = False
        '
        'btnM_64
        '
        Me.btnM_64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_64.Name = "btnM_64"
        Me.btnM_64.TabIndex = 13
        Me.btnM_64.UseVisualStyleBackColor = True
        Me.btnM_64.Visible = False
        '
        'btnM_65
        '
        Me.btnM_65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_65.Name = "btnM_65"
        Me.btnM_65.TabIndex = 14
        Me.btnM_65.UseVisualStyleBackColor = True
        Me.btnM_65.Visible = False
        '
        'btnM_66
        '
        Me.btnM_66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_66.Name = "btnM_66"
        Me.btnM_66.TabIndex = 15
        Me.btnM_66.UseVisualStyleBackColor = True
        Me.btnM_66.Visible = False
        '
        'btnM_67
        '
        Me.btnM_67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_67.Name = "btnM_67"
        Me.btnM_67.TabIndex = 16
        Me.btnM_67.UseVisualStyleBackColor = True
        Me.btnM_67.Visible = False
        '
        'btnM_68
        '
        Me.btnM_68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_68.Name = "btnM_68"
        Me.btnM_68.TabIndex = 17
        Me.btnM_68.UseVisualStyleBackColor = True
        Me.btnM_68.Visible = False
        '
        'btnM_69
        '
        Me.btnM_69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_69.Name = "btnM_69"
        Me.btnM_69.TabIndex = 18
        Me.btnM_69.UseVisualStyleBackColor = True
        Me.btnM_69.Visible = False
        '
        'btnM_70
        '
        Me.btnM_70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_70.Name = "btnM_70"
        Me.btnM_70.TabIndex = 19
        Me.btnM_70.UseVisualStyleBackColor = True
        Me.btnM_70.Visible = False
        '
        'btnM_71
        '
        Me.btnM_71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_71.Name = "btnM_71"
        Me.btnM_71.TabIndex = 20
        Me.btnM_71.UseVisualStyleBackColor = True
        Me.btnM_71.Visible = False
        '
        'btnM_72
        '
        Me.btnM_72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_72.Name = "btnM_72"
        Me.btnM_72.TabIndex = 21
        Me.btnM_72.UseVisualStyleBackColor = True
        Me.btnM_72.Visible = False
        '
        'btnM_73
        '
        Me.btnM_73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_73.Name = "btnM_73"
        Me.btnM_73.TabIndex = 22
        Me.btnM_73.UseVisualStyleBackColor = True
        Me.btnM_73.Visible = False
        '
        'btnM_74
        '
        Me.btnM_74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_74.Name = "btnM_74"
        Me.btnM_74.TabIndex = 23
        Me.btnM_74.UseVisualStyleBackColor = True
        Me.btnM_74.Visible = False
        '
        'btnM_75
        '
        Me.btnM_75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_75.Name = "btnM_75"
        Me.btnM_75.TabIndex = 24
        Me.btnM_75.UseVisualStyleBackColor = True
        Me.btnM_75.Visible = False
        '
        'tabpMachines_4
        '
        Me.tabpMachines_4.Controls.Add(Me.tlpMachines_76_to_100)
        Me.tabpMachines_4.Name = "tabpMachines_4"
        Me.tabpMachines_4.Text = ""
        Me.tabpMachines_4.UseVisualStyleBackColor = True
        '
        'tlpMachines_76_to_100
        '
        Me.tlpMachines_76_to_100.ColumnCount = 5
        Me.tlpMachines_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_76, 0, 0)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_77, 1, 0)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_78, 2, 0)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_79, 3, 0)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_80, 4, 0)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_81, 0, 1)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_82, 1, 1)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_83, 2, 1)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_84, 3, 1)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_85, 4, 1)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_86, 0, 2)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_87, 1, 2)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_88, 2, 2)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_89, 3, 2)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_90, 4, 2)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_91, 0, 3)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_92, 1, 3)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_93, 2, 3)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_94, 3, 3)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_95, 4, 3)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_96, 0, 4)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_97, 1, 4)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_98, 2, 4)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_99, 3, 4)
        Me.tlpMachines_76_to_100.Controls.Add(Me.btnM_100, 4, 4)
        Me.tlpMachines_76_to_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachines_76_to_100.Name = "tlpMachines_76_to_100"
        Me.tlpMachines_76_to_100.RowCount = 5
        Me.tlpMachines_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnM_76
        '
        Me.btnM_76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_76.Name = "btnM_76"
        Me.btnM_76.TabIndex = 0
        Me.btnM_76.UseVisualStyleBackColor = True
        Me.btnM_76.Visible = False
        '
        'btnM_77
        '
        Me.btnM_77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_77.Name = "btnM_77"
        Me.btnM_77.TabIndex = 1
        Me.btnM_77.UseVisualStyleBackColor = True
        Me.btnM_77.Visible = False
        '
        'btnM_78
        '
        Me.btnM_78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_78.Name = "btnM_78"
        Me.btnM_78.TabIndex = 2
        Me.btnM_78.UseVisualStyleBackColor = True
        Me.btnM_78.Visible = False
        '
        'btnM_79
        '
        Me.btnM_79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_79.Name = "btnM_79"
        Me.btnM_79.TabIndex = 3
        Me.btnM_79.UseVisualStyleBackColor = True
        Me.btnM_79.Visible = False
        '
        'btnM_80
        '
        Me.btnM_80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_80.Name = "btnM_80"
        Me.btnM_80.TabIndex = 4
        Me.btnM_80.UseVisualStyleBackColor = True
        Me.btnM_80.Visible = False
        '
        'btnM_81
        '
        Me.btnM_81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_81.Name = "btnM_81"
        Me.btnM_81.TabIndex = 5
        Me.btnM_81.UseVisualStyleBackColor = True
        Me.btnM_81.Visible = False
        '
        'btnM_82
        '
        Me.btnM_82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_82.Name = "btnM_82"
        Me.btnM_82.TabIndex = 6
        Me.btnM_82.UseVisualStyleBackColor = True
        Me.btnM_82.Visible = False
        '
        'btnM_83
        '
        Me.btnM_83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_83.Name = "btnM_83"
        Me.btnM_83.TabIndex = 7
        Me.btnM_83.UseVisualStyleBackColor = True
        Me.btnM_83.Visible = False
        '
        'btnM_84
        '
        Me.btnM_84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_84.Name = "btnM_84"
        Me.btnM_84.TabIndex = 8
        Me.btnM_84.UseVisualStyleBackColor = True
        Me.btnM_84.Visible = False
        '
        'btnM_85
        '
        Me.btnM_85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_85.Name = "btnM_85"
        Me.btnM_85.TabIndex = 9
        Me.btnM_85.UseVisualStyleBackColor = True
        Me.btnM_85.Visible = False
        '
        'btnM_86
        '
        Me.btnM_86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_86.Name = "btnM_86"
        Me.btnM_86.TabIndex = 10
        Me.btnM_86.UseVisualStyleBackColor = True
        Me.btnM_86.Visible = False
        '
        'btnM_87
        '
        Me.btnM_87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_87.Name = "btnM_87"
        Me.btnM_87.TabIndex = 11
        Me.btnM_87.UseVisualStyleBackColor = True
        Me.btnM_87.Visible = False
        '
        'btnM_88
        '
        Me.btnM_88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_88.Name = "btnM_88"
        Me.btnM_88.TabIndex = 12
        Me.btnM_88.UseVisualStyleBackColor = True
        Me.btnM_88.Visible = False
        '
        'btnM_89
        '
        Me.btnM_89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_89.Name = "btnM_89"
        Me.btnM_89.TabIndex = 13
        Me.btnM_89.UseVisualStyleBackColor = True
        Me.btnM_89.Visible = False
        '
        'btnM_90
        '
        Me.btnM_90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_90.Name = "btnM_90"
        Me.btnM_90.TabIndex = 14
        Me.btnM_90.UseVisualStyleBackColor = True
        Me.btnM_90.Visible = False
        '
        'btnM_91
        '
        Me.btnM_91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_91.Name = "btnM_91"
        Me.btnM_91.TabIndex = 15
        Me.btnM_91.UseVisualStyleBackColor = True
        Me.btnM_91.Visible = False
        '
        'btnM_92
        '
        Me.btnM_92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_92.Name = "btnM_92"
        Me.btnM_92.TabIndex = 16
        Me.btnM_92.UseVisualStyleBackColor = True
        Me.btnM_92.Visible = False
        '
        'btnM_93
        '
        Me.btnM_93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_93.Name = "btnM_93"
        Me.btnM_93.TabIndex = 17
        Me.btnM_93.UseVisualStyleBackColor = True
        Me.btnM_93.Visible = False
        '
        'btnM_94
        '
        Me.btnM_94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_94.Name = "btnM_94"
        Me.btnM_94.TabIndex = 18
        Me.btnM_94.UseVisualStyleBackColor = True
        Me.btnM_94.Visible = False
        '
        'btnM_95
        '
        Me.btnM_95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_95.Name = "btnM_95"
        Me.btnM_95.TabIndex = 19
        Me.btnM_95.UseVisualStyleBackColor = True
        Me.btnM_95.Visible = False
        '
        'btnM_96
        '
        Me.btnM_96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_96.Name = "btnM_96"
        Me.btnM_96.TabIndex = 20
        Me.btnM_96.UseVisualStyleBackColor = True
        Me.btnM_96.Visible = False
        '
        'btnM_97
        '
        Me.btnM_97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_97.Name = "btnM_97"
        Me.btnM_97.TabIndex = 21
        Me.btnM_97.UseVisualStyleBackColor = True
        Me.btnM_97.Visible = False
        '
        'btnM_98
        '
        Me.btnM_98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_98.Name = "btnM_98"
        Me.btnM_98.TabIndex = 22
        Me.btnM_98.UseVisualStyleBackColor = True
        Me.btnM_98.Visible = False
        '
        'btnM_99
        '
        Me.btnM_99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_99.Name = "btnM_99"
        Me.btnM_99.TabIndex = 23
        Me.btnM_99.UseVisualStyleBackColor = True
        Me.btnM_99.Visible = False
        '
        'btnM_100
        '
        Me.btnM_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_100.Name = "btnM_100"
        Me.btnM_100.TabIndex = 24
        Me.btnM_100.UseVisualStyleBackColor = True
        Me.btnM_100.Visible = False
        '
        'tabpMachines_5
        '
        Me.tabpMachines_5.Controls.Add(Me.tlpMachines_101_to_125)
        Me.tabpMachines_5.Name = "tabpMachines_5"
        Me.tabpMachines_5.Text = ""
        Me.tabpMachines_5.UseVisualStyleBackColor = True
        '
        'tlpMachines_101_to_125
        '
        Me.tlpMachines_101_to_125.ColumnCount = 5
        Me.tlpMachines_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_101, 0, 0)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_102, 1, 0)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_103, 2, 0)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_104, 3, 0)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_105, 4, 0)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_106, 0, 1)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_107, 1, 1)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_108, 2, 1)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_109, 3, 1)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_110, 4, 1)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_111, 0, 2)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_112, 1, 2)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_113, 2, 2)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_114, 3, 2)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_115, 4, 2)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_116, 0, 3)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_117, 1, 3)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_118, 2, 3)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_119, 3, 3)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_120, 4, 3)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_121, 0, 4)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_122, 1, 4)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_123, 2, 4)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_124, 3, 4)
        Me.tlpMachines_101_to_125.Controls.Add(Me.btnM_125, 4, 4)
        Me.tlpMachines_101_to_125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachines_101_to_125.Name = "tlpMachines_101_to_125"
        Me.tlpMachines_101_to_125.RowCount = 5
        Me.tlpMachines_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMachines_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnM_101
        '
        Me.btnM_101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_101.Name = "btnM_101"
        Me.btnM_101.TabIndex = 0
        Me.btnM_101.UseVisualStyleBackColor = True
        Me.btnM_101.Visible = False
        '
        'btnM_102
        '
        Me.btnM_102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_102.Name = "btnM_102"
        Me.btnM_102.TabIndex = 1
        Me.btnM_102.UseVisualStyleBackColor = True
        Me.btnM_102.Visible = False
        '
        'btnM_103
        '
        Me.btnM_103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_103.Name = "btnM_103"
        Me.btnM_103.TabIndex = 2
        Me.btnM_103.UseVisualStyleBackColor = True
        Me.btnM_103.Visible = False
        '
        'btnM_104
        '
        Me.btnM_104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_104.Name = "btnM_104"
        Me.btnM_104.TabIndex = 3
        Me.btnM_104.UseVisualStyleBackColor = True
        Me.btnM_104.Visible = False
        '
        'btnM_105
        '
        Me.btnM_105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_105.Name = "btnM_105"
        Me.btnM_105.TabIndex = 4
        Me.btnM_105.UseVisualStyleBackColor = True
        Me.btnM_105.Visible = False
        '
        'btnM_106
        '
        Me.btnM_106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_106.Name = "btnM_106"
        Me.btnM_106.TabIndex = 5
        Me.btnM_106.UseVisualStyleBackColor = True
        Me.btnM_106.Visible = False
        '
        'btnM_107
        '
        Me.btnM_107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_107.Name = "btnM_107"
        Me.btnM_107.TabIndex = 6
        Me.btnM_107.UseVisualStyleBackColor = True
        Me.btnM_107.Visible = False
        '
        'btnM_108
        '
        Me.btnM_108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_108.Name = "btnM_108"
        Me.btnM_108.TabIndex = 7
        Me.btnM_108.UseVisualStyleBackColor = True
        Me.btnM_108.Visible = False
        '
        'btnM_109
        '
        Me.btnM_109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_109.Name = "btnM_109"
        Me.btnM_109.TabIndex = 8
        Me.btnM_109.UseVisualStyleBackColor = True
        Me.btnM_109.Visible = False
        '
        'btnM_110
        '
        Me.btnM_110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_110.Name = "btnM_110"
        Me.btnM_110.TabIndex = 9
        Me.btnM_110.UseVisualStyleBackColor = True
        Me.btnM_110.Visible = False
        '
        'btnM_111
        '
        Me.btnM_111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_111.Name = "btnM_111"
        Me.btnM_111.TabIndex = 10
        Me.btnM_111.UseVisualStyleBackColor = True
        Me.btnM_111.Visible = False
        '
        'btnM_112
        '
        Me.btnM_112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_112.Name = "btnM_112"
        Me.btnM_112.TabIndex = 11
        Me.btnM_112.UseVisualStyleBackColor = True
        Me.btnM_112.Visible = False
        '
        'btnM_113
        '
        Me.btnM_113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_113.Name = "btnM_113"
        Me.btnM_113.TabIndex = 12
        Me.btnM_113.UseVisualStyleBackColor = True
        Me.btnM_113.Visible = False
        '
        'btnM_114
        '
        Me.btnM_114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_114.Name = "btnM_114"
        Me.btnM_114.TabIndex = 13
        Me.btnM_114.UseVisualStyleBackColor = True
        Me.btnM_114.Visible = False
        '
        'btnM_115
        '
        Me.btnM_115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_115.Name = "btnM_115"
        Me.btnM_115.TabIndex = 14
        Me.btnM_115.UseVisualStyleBackColor = True
        Me.btnM_115.Visible = False
        '
        'btnM_116
        '
        Me.btnM_116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_116.Name = "btnM_116"
        Me.btnM_116.TabIndex = 15
        Me.btnM_116.UseVisualStyleBackColor = True
        Me.btnM_116.Visible = False
        '
        'btnM_117
        '
        Me.btnM_117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_117.Name = "btnM_117"
        Me.btnM_117.TabIndex = 16
        Me.btnM_117.UseVisualStyleBackColor = True
        Me.btnM_117.Visible = False
        '
        'btnM_118
        '
        Me.btnM_118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_118.Name = "btnM_118"
        Me.btnM_118.TabIndex = 17
        Me.btnM_118.UseVisualStyleBackColor = True
        Me.btnM_118.Visible = False
        '
        'btnM_119
        '
        Me.btnM_119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_119.Name = "btnM_119"
        Me.btnM_119.TabIndex = 18
        Me.btnM_119.UseVisualStyleBackColor = True
        Me.btnM_119.Visible = False
        '
        'btnM_120
        '
        Me.btnM_120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_120.Name = "btnM_120"
        Me.btnM_120.TabIndex = 19
        Me.btnM_120.UseVisualStyleBackColor = True
        Me.btnM_120.Visible = False
        '
        'btnM_121
        '
        Me.btnM_121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_121.Name = "btnM_121"
        Me.btnM_121.TabIndex = 20
        Me.btnM_121.UseVisualStyleBackColor = True
        Me.btnM_121.Visible = False
        '
        'btnM_122
        '
        Me.btnM_122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_122.Name = "btnM_122"
        Me.btnM_122.TabIndex = 21
        Me.btnM_122.UseVisualStyleBackColor = True
        Me.btnM_122.Visible = False
        '
        'btnM_123
        '
        Me.btnM_123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_123.Name = "btnM_123"
        Me.btnM_123.TabIndex = 22
        Me.btnM_123.UseVisualStyleBackColor = True
        Me.btnM_123.Visible = False
        '
        'btnM_124
        '
        Me.btnM_124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_124.Name = "btnM_124"
        Me.btnM_124.TabIndex = 23
        Me.btnM_124.UseVisualStyleBackColor = True
        Me.btnM_124.Visible = False
        '
        'btnM_125
        '
        Me.btnM_125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnM_125.Name = "btnM_125"
        Me.btnM_125.TabIndex = 24
        Me.btnM_125.UseVisualStyleBackColor = True
        Me.btnM_125.Visible = False
        '
        'tabpStop_reason_1
        '
        Me.tabpStop_reason_1.Controls.Add(Me.tlpStopreasons_1_to_25)
        Me.tabpStop_reason_1.Name = "tabpStop_reason_1"
        Me.tabpStop_reason_1.Text = ""
        Me.tabpStop_reason_1.UseVisualStyleBackColor = True
        '
        'tlpStopreasons_1_to_25
        '
        Me.tlpStopreasons_1_to_25.ColumnCount = 5
        Me.tlpStopreasons_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_1, 0, 0)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_2, 1, 0)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_3, 2, 0)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_4, 3, 0)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_5, 4, 0)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_6, 0, 1)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_7, 1, 1)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_8, 2, 1)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_9, 3, 1)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_10, 4, 1)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_11, 0, 2)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_12, 1, 2)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_13, 2, 2)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_14, 3, 2)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_15, 4, 2)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_16, 0, 3)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_17, 1, 3)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_18, 2, 3)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_19, 3, 3)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_20, 4, 3)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_21, 0, 4)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_22, 1, 4)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_23, 2, 4)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_24, 3, 4)
        Me.tlpStopreasons_1_to_25.Controls.Add(Me.btnStop_reason_25, 4, 4)
        Me.tlpStopreasons_1_to_25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStopreasons_1_to_25.Name = "tlpStopreasons_1_to_25"
        Me.tlpStopreasons_1_to_25.RowCount = 5
        Me.tlpStopreasons_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_1_to_25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnStop_reason_1
        '
        Me.btnStop_reason_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_1.Name = "btnStop_reason_1"
        Me.btnStop_reason_1.TabIndex = 0
        Me.btnStop_reason_1.UseVisualStyleBackColor = True
        Me.btnStop_reason_1.Visible = False
        '
        'btnStop_reason_2
        '
        Me.btnStop_reason_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_2.Name = "btnStop_reason_2"
        Me.btnStop_reason_2.TabIndex = 1
        Me.btnStop_reason_2.UseVisualStyleBackColor = True
        Me.btnStop_reason_2.Visible = False
        '
        'btnStop_reason_3
        '
        Me.btnStop_reason_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_3.Name = "btnStop_reason_3"
        Me.btnStop_reason_3.TabIndex = 2
        Me.btnStop_reason_3.UseVisualStyleBackColor = True
        Me.btnStop_reason_3.Visible = False
        '
        'btnStop_reason_4
        '
        Me.btnStop_reason_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_4.Name = "btnStop_reason_4"
        Me.btnStop_reason_4.TabIndex = 3
        Me.btnStop_reason_4.UseVisualStyleBackColor = True
        Me.btnStop_reason_4.Visible = False
        '
        'btnStop_reason_5
        '
        Me.btnStop_reason_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_5.Name = "btnStop_reason_5"
        Me.btnStop_reason_5.TabIndex = 4
        Me.btnStop_reason_5.UseVisualStyleBackColor = True
        Me.btnStop_reason_5.Visible = False
        '
        'btnStop_reason_6
        '
        Me.btnStop_reason_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_6.Name = "btnStop_reason_6"
        Me.btnStop_reason_6.TabIndex = 5
        Me.btnStop_reason_6.UseVisualStyleBackColor = True
        Me.btnStop_reason_6.Visible = False
        '
        'btnStop_reason_7
        '
        Me.btnStop_reason_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_7.Name = "btnStop_reason_7"
        Me.btnStop_reason_7.TabIndex = 6
        Me.btnStop_reason_7.UseVisualStyleBackColor = True
        Me.btnStop_reason_7.Visible = False
        '
        'btnStop_reason_8
        '
        Me.btnStop_reason_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_8.Name = "btnStop_reason_8"
        Me.btnStop_reason_8.TabIndex = 7
        Me.btnStop_reason_8.UseVisualStyleBackColor = True
        Me.btnStop_reason_8.Visible = False
        '
        'btnStop_reason_9
        '
        Me.btnStop_reason_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_9.Name = "btnStop_reason_9"
        Me.btnStop_reason_9.TabIndex = 8
        Me.btnStop_reason_9.UseVisualStyleBackColor = True
        Me.btnStop_reason_9.Visible = False
        '
        'btnStop_reason_10
        '
        Me.btnStop_reason_10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_10.Name = "btnStop_reason_10"
        Me.btnStop_reason_10.TabIndex = 9
        Me.btnStop_reason_10.UseVisualStyleBackColor = True
        Me.btnStop_reason_10.Visible = False
        '
        'btnStop_reason_11
        '
        Me.btnStop_reason_11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_11.Name = "btnStop_reason_11"
        Me.btnStop_reason_11.TabIndex = 10
        Me.btnStop_reason_11.UseVisualStyleBackColor = True
        Me.btnStop_reason_11.Visible = False
        '
        'btnStop_reason_12
        '
        Me.btnStop_reason_12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_12.Name = "btnStop_reason_12"
        Me.btnStop_reason_12.TabIndex = 11
        Me.btnStop_reason_12.UseVisualStyleBackColor = True
        Me.btnStop_reason_12.Visible = False
        '
        'btnStop_reason_13
        '
        Me.btnStop_reason_13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_13.Name = "btnStop_reason_13"
        Me.btnStop_reason_13.TabIndex = 12
        Me.btnStop_reason_13.UseVisualStyleBackColor = True
        Me.btnStop_reason_13.Visible = False
        '
        'btnStop_reason_14
        '
        Me.btnStop_reason_14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_14.Name = "btnStop_reason_14"
        Me.btnStop_reason_14.TabIndex = 13
        Me.btnStop_reason_14.UseVisualStyleBackColor = True
        Me.btnStop_reason_14.Visible = False
        '
        'btnStop_reason_15
        '
        Me.btnStop_reason_15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_15.Name = "btnStop_reason_15"
        Me.btnStop_reason_15.TabIndex = 14
        Me.btnStop_reason_15.UseVisualStyleBackColor = True
        Me.btnStop_reason_15.Visible = False
        '
        'btnStop_reason_16
        '
        Me.btnStop_reason_16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_16.Name = "btnStop_reason_16"
        Me.btnStop_reason_16.TabIndex = 15
        Me.btnStop_reason_16.UseVisualStyleBackColor = True
        Me.btnStop_reason_16.Visible = False
        '
        'btnStop_reason_17
        '
        Me.btnStop_reason_17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_17.Name = "btnStop_reason_17"
        Me.btnStop_reason_17.TabIndex = 16
        Me.btnStop_reason_17.UseVisualStyleBackColor = True
        Me.btnStop_reason_17.Visible = False
        '
        'btnStop_reason_18
        '
        Me.btnStop_reason_18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_18.Name = "btnStop_reason_18"
        Me.btnStop_reason_18.TabIndex = 17
        Me.btnStop_reason_18.UseVisualStyleBackColor = True
        Me.btnStop_reason_18.Visible = False
        '
        'btnStop_reason_19
        '
        Me.btnStop_reason_19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_19.Name = "btnStop_reason_19"
        Me.btnStop_reason_19.TabIndex = 18
        Me.btnStop_reason_19.UseVisualStyleBackColor = True
        Me.btnStop_reason_19.Visible = False
        '
        'btnStop_reason_20
        '
        Me.btnStop_reason_20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_20.Name = "btnStop_reason_20"
        Me.btnStop_reason_20.TabIndex = 19
        Me.btnStop_reason_20.UseVisualStyleBackColor = True
        Me.btnStop_reason_20.Visible = False
        '
        'btnStop_reason_21
        '
        Me.btnStop_reason_21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_21.Name = "btnStop_reason_21"
        Me.btnStop_reason_21.TabIndex = 20
        Me.btnStop_reason_21.UseVisualStyleBackColor = True
        Me.btnStop_reason_21.Visible = False
        '
        'btnStop_reason_22
        '
        Me.btnStop_reason_22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_22.Name = "btnStop_reason_22"
        Me.btnStop_reason_22.TabIndex = 21
        Me.btnStop_reason_22.UseVisualStyleBackColor = True
        Me.btnStop_reason_22.Visible = False
        '
        'btnStop_reason_23
        '
        Me.btnStop_reason_23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_23.Name = "btnStop_reason_23"
        Me.btnStop_reason_23.TabIndex = 22
        Me.btnStop_reason_23.UseVisualStyleBackColor = True
        Me.btnStop_reason_23.Visible = False
        '
        'btnStop_reason_24
        '
        Me.btnStop_reason_24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_24.Name = "btnStop_reason_24"
        Me.btnStop_reason_24.TabIndex = 23
        Me.btnStop_reason_24.UseVisualStyleBackColor = True
        Me.btnStop_reason_24.Visible = False
        '
        'btnStop_reason_25
        '
        Me.btnStop_reason_25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_25.Name = "btnStop_reason_25"
        Me.btnStop_reason_25.TabIndex = 24
        Me.btnStop_reason_25.UseVisualStyleBackColor = True
        Me.btnStop_reason_25.Visible = False
        '
        'tabpStop_reason_2
        '
        Me.tabpStop_reason_2.Controls.Add(Me.tlpStopreasons_26_to_50)
        Me.tabpStop_reason_2.Name = "tabpStop_reason_2"
        Me.tabpStop_reason_2.Text = ""
        Me.tabpStop_reason_2.UseVisualStyleBackColor = True
        '
        'tlpStopreasons_26_to_50
        '
        Me.tlpStopreasons_26_to_50.ColumnCount = 5
        Me.tlpStopreasons_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_26, 0, 0)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_27, 1, 0)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_28, 2, 0)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_29, 3, 0)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_30, 4, 0)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_31, 0, 1)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_32, 1, 1)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_33, 2, 1)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_34, 3, 1)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_35, 4, 1)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_36, 0, 2)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_37, 1, 2)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_38, 2, 2)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_39, 3, 2)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_40, 4, 2)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_41, 0, 3)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_42, 1, 3)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_43, 2, 3)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_44, 3, 3)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_45, 4, 3)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_46, 0, 4)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_47, 1, 4)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_48, 2, 4)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_49, 3, 4)
        Me.tlpStopreasons_26_to_50.Controls.Add(Me.btnStop_reason_50, 4, 4)
        Me.tlpStopreasons_26_to_50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStopreasons_26_to_50.Name = "tlpStopreasons_26_to_50"
        Me.tlpStopreasons_26_to_50.RowCount = 5
        Me.tlpStopreasons_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_26_to_50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnStop_reason_26
        '
        Me.btnStop_reason_26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_26.Name = "btnStop_reason_26"
        Me.btnStop_reason_26.TabIndex = 0
        Me.btnStop_reason_26.UseVisualStyleBackColor = True
        Me.btnStop_reason_26.Visible = False
        '
        'btnStop_reason_27
        '
        Me.btnStop_reason_27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_27.Name = "btnStop_reason_27"
        Me.btnStop_reason_27.TabIndex = 1
        Me.btnStop_reason_27.UseVisualStyleBackColor = True
        Me.btnStop_reason_27.Visible = False
        '
        'btnStop_reason_28
        '
        Me.btnStop_reason_28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_28.Name = "btnStop_reason_28"
        Me.btnStop_reason_28.TabIndex = 2
        Me.btnStop_reason_28.UseVisualStyleBackColor = True
        Me.btnStop_reason_28.Visible = False
        '
        'btnStop_reason_29
        '
        Me.btnStop_reason_29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_29.Name = "btnStop_reason_29"
        Me.btnStop_reason_29.TabIndex = 3
        Me.btnStop_reason_29.UseVisualStyleBackColor = True
        Me.btnStop_reason_29.Visible = False
        '
        'btnStop_reason_30
        '
        Me.btnStop_reason_30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_30.Name = "btnStop_reason_30"
        Me.btnStop_reason_30.TabIndex = 4
        Me.btnStop_reason_30.UseVisualStyleBackColor = True
        Me.btnStop_reason_30.Visible = False
        '
        'btnStop_reason_31
        '
        Me.btnStop_reason_31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_31.Name = "btnStop_reason_31"
        Me.btnStop_reason_31.TabIndex = 5
        Me.btnStop_reason_31.UseVisualStyleBackColor = True
        Me.btnStop_reason_31.Visible = False
        '
        'btnStop_reason_32
        '
        Me.btnStop_reason_32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_32.Name = "btnStop_reason_32"
        Me.btnStop_reason_32.TabIndex = 6
        Me.btnStop_reason_32.UseVisualStyleBackColor = True
        Me.btnStop_reason_32.Visible = False
        '
        'btnStop_reason_33
        '
        Me.btnStop_reason_33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_33.Name = "btnStop_reason_33"
        Me.btnStop_reason_33.TabIndex = 7
        Me.btnStop_reason_33.UseVisualStyleBackColor = True
        Me.btnStop_reason_33.Visible = False
        '
        'btnStop_reason_34
        '
        Me.btnStop_reason_34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_34.Name = "btnStop_reason_34"
        Me.btnStop_reason_34.TabIndex = 8
        Me.btnStop_reason_34.UseVisualStyleBackColor = True
        Me.btnStop_reason_34.Visible = False
        '
        'btnStop_reason_35
        '
        Me.btnStop_reason_35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_35.Name = "btnStop_reason_35"
        Me.btnStop_reason_35.TabIndex = 9
        Me.btnStop_reason_35.UseVisualStyleBackColor = True
        Me.btnStop_reason_35.Visible = False
        '
        'btnStop_reason_36
        '
        Me.btnStop_reason_36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_36.Name = "btnStop_reason_36"
        Me.btnStop_reason_36.TabIndex = 10
        Me.btnStop_reason_36.UseVisualStyleBackColor = True
        Me.btnStop_reason_36.Visible = False
        '
        'btnStop_reason_37
        '
        Me.btnStop_reason_37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_37.Name = "btnStop_reason_37"
        Me.btnStop_reason_37.TabIndex = 11
        Me.btnStop_reason_37.UseVisualStyleBackColor = True
        Me.btnStop_reason_37.Visible = False
        '
        'btnStop_reason_38
        '
        Me.btnStop_reason_38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_38.Name = "btnStop_reason_38"
        Me.btnStop_reason_38.TabIndex = 12
        Me.btnStop_reason_38.UseVisualStyleBackColor = True
        Me.btnStop_reason_38.Visible = False
        '
        'btnStop_reason_39
        '
        Me.btnStop_reason_39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_39.Name = "btnStop_reason_39"
        Me.btnStop_reason_39.TabIndex = 13
        Me.btnStop_reason_39.UseVisualStyleBackColor = True
        Me.btnStop_reason_39.Visible = False
        '
        'btnStop_reason_40
        '
        Me.btnStop_reason_40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_40.Name = "btnStop_reason_40"
        Me.btnStop_reason_40.TabIndex = 14
        Me.btnStop_reason_40.UseVisualStyleBackColor = True
        Me.btnStop_reason_40.Visible = False
        '
        'btnStop_reason_41
        '
        Me.btnStop_reason_41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_41.Name = "btnStop_reason_41"
        Me.btnStop_reason_41.TabIndex = 15
        Me.btnStop_reason_41.UseVisualStyleBackColor = True
        Me.btnStop_reason_41.Visible = False
        '
        'btnStop_reason_42
        '
        Me.btnStop_reason_42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_42.Name = "btnStop_reason_42"
        Me.btnStop_reason_42.TabIndex = 16
        Me.btnStop_reason_42.UseVisualStyleBackColor = True
        Me.btnStop_reason_42.Visible = False
        '
        'btnStop_reason_43
        '
        Me.btnStop_reason_43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_43.Name = "btnStop_reason_43"
        Me.btnStop_reason_43.TabIndex = 17
        Me.btnStop_reason_43.UseVisualStyleBackColor = True
        Me.btnStop_reason_43.Visible = False
        '
        'btnStop_reason_44
        '
        Me.btnStop_reason_44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_44.Name = "btnStop_reason_44"
        Me.btnStop_reason_44.TabIndex = 18
        Me.btnStop_reason_44.UseVisualStyleBackColor = True
        Me.btnStop_reason_44.Visible = False
        '
        'btnStop_reason_45
        '
        Me.btnStop_reason_45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_45.Name = "btnStop_reason_45"
        Me.btnStop_reason_45.TabIndex = 19
        Me.btnStop_reason_45.UseVisualStyleBackColor = True
        Me.btnStop_reason_45.Visible = False
        '
        'btnStop_reason_46
        '
        Me.btnStop_reason_46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_46.Name = "btnStop_reason_46"
        Me.btnStop_reason_46.TabIndex = 20
        Me.btnStop_reason_46.UseVisualStyleBackColor = True
        Me.btnStop_reason_46.Visible = False
        '
        'btnStop_reason_47
        '
        Me.btnStop_reason_47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_47.Name = "btnStop_reason_47"
        Me.btnStop_reason_47.TabIndex = 21
        Me.btnStop_reason_47.UseVisualStyleBackColor = True
        Me.btnStop_reason_47.Visible = False
        '
        'btnStop_reason_48
        '
        Me.btnStop_reason_48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_48.Name = "btnStop_reason_48"
        Me.btnStop_reason_48.TabIndex = 22
        Me.btnStop_reason_48.UseVisualStyleBackColor = True
        Me.btnStop_reason_48.Visible = False
        '
        'btnStop_reason_49
        '
        Me.btnStop_reason_49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_49.Name = "btnStop_reason_49"
        Me.btnStop_reason_49.TabIndex = 23
        Me.btnStop_reason_49.UseVisualStyleBackColor = True
        Me.btnStop_reason_49.Visible = False
        '
        'btnStop_reason_50
        '
        Me.btnStop_reason_50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_50.Name = "btnStop_reason_50"
        Me.btnStop_reason_50.TabIndex = 24
        Me.btnStop_reason_50.UseVisualStyleBackColor = True
        Me.btnStop_reason_50.Visible = False
        '
        'tabpStop_reason_3
        '
        Me.tabpStop_reason_3.Controls.Add(Me.tlpStopreasons_51_to_75)
        Me.tabpStop_reason_3.Name = "tabpStop_reason_3"
        Me.tabpStop_reason_3.Text = ""
        Me.tabpStop_reason_3.UseVisualStyleBackColor = True
        '
        'tlpStopreasons_51_to_75
        '
        Me.tlpStopreasons_51_to_75.ColumnCount = 5
        Me.tlpStopreasons_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_51, 0, 0)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_52, 1, 0)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_53, 2, 0)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_54, 3, 0)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_55, 4, 0)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_56, 0, 1)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_57, 1, 1)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_58, 2, 1)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_59, 3, 1)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_60, 4, 1)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_61, 0, 2)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_62, 1, 2)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_63, 2, 2)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_64, 3, 2)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_65, 4, 2)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_66, 0, 3)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_67, 1, 3)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_68, 2, 3)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_69, 3, 3)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_70, 4, 3)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_71, 0, 4)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_72, 1, 4)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_73, 2, 4)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_74, 3, 4)
        Me.tlpStopreasons_51_to_75.Controls.Add(Me.btnStop_reason_75, 4, 4)
        Me.tlpStopreasons_51_to_75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStopreasons_51_to_75.Name = "tlpStopreasons_51_to_75"
        Me.tlpStopreasons_51_to_75.RowCount = 5
        Me.tlpStopreasons_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_51_to_75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnStop_reason_51
        '
        Me.btnStop_reason_51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_51.Name = "btnStop_reason_51"
        Me.btnStop_reason_51.TabIndex = 0
        Me.btnStop_reason_51.UseVisualStyleBackColor = True
        Me.btnStop_reason_51.Visible = False
        '
        'btnStop_reason_52
        '
        Me.btnStop_reason_52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_52.Name = "btnStop_reason_52"
        Me.btnStop_reason_52.TabIndex = 1
        Me.btnStop_reason_52.UseVisualStyleBackColor = True
        Me.btnStop_reason_52.Visible = False
        '
        'btnStop_reason_53
        '
        Me.btnStop_reason_53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_53.Name = "btnStop_reason_53"
        Me.btnStop_reason_53.TabIndex = 2
        Me.btnStop_reason_53.UseVisualStyleBackColor = True
        Me.btnStop_reason_53.Visible = False
        '
        'btnStop_reason_54
        '
        Me.btnStop_reason_54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_54.Name = "btnStop_reason_54"
        Me.btnStop_reason_54.TabIndex = 3
        Me.btnStop_reason_54.UseVisualStyleBackColor = True
        Me.btnStop_reason_54.Visible = False
        '
        'btnStop_reason_55
        '
        Me.btnStop_reason_55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_55.Name = "btnStop_reason_55"
        Me.btnStop_reason_55.TabIndex = 4
        Me.btnStop_reason_55.UseVisualStyleBackColor = True
        Me.btnStop_reason_55.Visible = False
        '
        'btnStop_reason_56
        '
        Me.btnStop_reason_56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_56.Name = "btnStop_reason_56"
        Me.btnStop_reason_56.TabIndex = 5
        Me.btnStop_reason_56.UseVisualStyleBackColor = True
        Me.btnStop_reason_56.Visible = False
        '
        'btnStop_reason_57
        '
        Me.btnStop_reason_57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_57.Name = "btnStop_reason_57"
        Me.btnStop_reason_57.TabIndex = 6
        Me.btnStop_reason_57.UseVisualStyleBackColor = True
        Me.btnStop_reason_57.Visible = False
        '
        'btnStop_reason_58
        '
        Me.btnStop_reason_58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_58.Name = "btnStop_reason_58"
        Me.btnStop_reason_58.TabIndex = 7
        Me.btnStop_reason_58.UseVisualStyleBackColor = True
        Me.btnStop_reason_58.Visible = False
        '
        'btnStop_reason_59
        '
        Me.btnStop_reason_59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_59.Name = "btnStop_reason_59"
        Me.btnStop_reason_59.TabIndex = 8
        Me.btnStop_reason_59.UseVisualStyleBackColor = True
        Me.btnStop_reason_59.Visible = False
        '
        'btnStop_reason_60
        '
        Me.btnStop_reason_60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_60.Name = "btnStop_reason_60"
        Me.btnStop_reason_60.TabIndex = 9
        Me.btnStop_reason_60.UseVisualStyleBackColor = True
        Me.btnStop_reason_60.Visible = False
        '
        'btnStop_reason_61
        '
        Me.btnStop_reason_61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_61.Name = "btnStop_reason_61"
        Me.btnStop_reason_61.TabIndex = 10
        Me.btnStop_reason_61.UseVisualStyleBackColor = True
        Me.btnStop_reason_61.Visible = False
        '
        'btnStop_reason_62
        '
        Me.btnStop_reason_62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_62.Name = "btnStop_reason_62"
        Me.btnStop_reason_62.TabIndex = 11
        Me.btnStop_reason_62.UseVisualStyleBackColor = True
        Me.btnStop_reason_62.Visible = False
        '
        'btnStop_reason_63
        '
        Me.btnStop_reason_63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_63.Name = "btnStop_reason_63"
        Me.btnStop_reason_63.TabIndex = 12
        Me.btnStop_reason_63.UseVisualStyleBackColor = True
        Me.btnStop_reason_63.Visible = False
        '
        'btnStop_reason_64
        '
        Me.btnStop_reason_64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_64.Name = "btnStop_reason_64"
        Me.btnStop_reason_64.TabIndex = 13
        Me.btnStop_reason_64.UseVisualStyleBackColor = True
        Me.btnStop_reason_64.Visible = False
        '
        'btnStop_reason_65
        '
        Me.btnStop_reason_65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_65.Name = "btnStop_reason_65"
        Me.btnStop_reason_65.TabIndex = 14
        Me.btnStop_reason_65.UseVisualStyleBackColor = True
        Me.btnStop_reason_65.Visible = False
        '
        'btnStop_reason_66
        '
        Me.btnStop_reason_66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_66.Name = "btnStop_reason_66"
        Me.btnStop_reason_66.TabIndex = 15
        Me.btnStop_reason_66.UseVisualStyleBackColor = True
        Me.btnStop_reason_66.Visible = False
        '
        'btnStop_reason_67
        '
        Me.btnStop_reason_67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_67.Name = "btnStop_reason_67"
        Me.btnStop_reason_67.TabIndex = 16
        Me.btnStop_reason_67.UseVisualStyleBackColor = True
        Me.btnStop_reason_67.Visible = False
        '
        'btnStop_reason_68
        '
        Me.btnStop_reason_68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_68.Name = "btnStop_reason_68"
        Me.btnStop_reason_68.TabIndex = 17
        Me.btnStop_reason_68.UseVisualStyleBackColor = True
        Me.btnStop_reason_68.Visible = False
        '
        'btnStop_reason_69
        '
        Me.btnStop_reason_69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_69.Name = "btnStop_reason_69"
        Me.btnStop_reason_69.TabIndex = 18
        Me.btnStop_reason_69.UseVisualStyleBackColor = True
        Me.btnStop_reason_69.Visible = False
        '
        'btnStop_reason_70
        '
        Me.btnStop_reason_70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_70.Name = "btnStop_reason_70"
        Me.btnStop_reason_70.TabIndex = 19
        Me.btnStop_reason_70.UseVisualStyleBackColor = True
        Me.btnStop_reason_70.Visible = False
        '
        'btnStop_reason_71
        '
        Me.btnStop_reason_71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_71.Name = "btnStop_reason_71"
        Me.btnStop_reason_71.TabIndex = 20
        Me.btnStop_reason_71.UseVisualStyleBackColor = True
        Me.btnStop_reason_71.Visible = False
        '
        'btnStop_reason_72
        '
        Me.btnStop_reason_72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_72.Name = "btnStop_reason_72"
        Me.btnStop_reason_72.TabIndex = 21
        Me.btnStop_reason_72.UseVisualStyleBackColor = True
        Me.btnStop_reason_72.Visible = False
        '
        'btnStop_reason_73
        '
        Me.btnStop_reason_73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_73.Name = "btnStop_reason_73"
        Me.btnStop_reason_73.TabIndex = 22
        Me.btnStop_reason_73.UseVisualStyleBackColor = True
        Me.btnStop_reason_73.Visible = False
        '
        'btnStop_reason_74
        '
        Me.btnStop_reason_74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_74.Name = "btnStop_reason_74"
        Me.btnStop_reason_74.TabIndex = 23
        Me.btnStop_reason_74.UseVisualStyleBackColor = True
        Me.btnStop_reason_74.Visible = False
        '
        'btnStop_reason_75
        '
        Me.btnStop_reason_75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_75.Name = "btnStop_reason_75"
        Me.btnStop_reason_75.TabIndex = 24
        Me.btnStop_reason_75.UseVisualStyleBackColor = True
        Me.btnStop_reason_75.Visible = False
        '
        'tabpStop_reason_4
        '
        Me.tabpStop_reason_4.Controls.Add(Me.tlpStopreasons_76_to_100)
        Me.tabpStop_reason_4.Name = "tabpStop_reason_4"
        Me.tabpStop_reason_4.Text = ""
        Me.tabpStop_reason_4.UseVisualStyleBackColor = True
        '
        'tlpStopreasons_76_to_100
        '
        Me.tlpStopreasons_76_to_100.ColumnCount = 5
        Me.tlpStopreasons_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_76, 0, 0)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_77, 1, 0)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_78, 2, 0)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_79, 3, 0)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_80, 4, 0)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_81, 0, 1)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_82, 1, 1)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_83, 2, 1)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_84, 3, 1)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_85, 4, 1)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_86, 0, 2)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_87, 1, 2)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_88, 2, 2)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_89, 3, 2)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_90, 4, 2)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_91, 0, 3)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_92, 1, 3)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_93, 2, 3)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_94, 3, 3)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_95, 4, 3)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_96, 0, 4)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_97, 1, 4)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_98, 2, 4)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_99, 3, 4)
        Me.tlpStopreasons_76_to_100.Controls.Add(Me.btnStop_reason_100, 4, 4)
        Me.tlpStopreasons_76_to_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStopreasons_76_to_100.Name = "tlpStopreasons_76_to_100"
        Me.tlpStopreasons_76_to_100.RowCount = 5
        Me.tlpStopreasons_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_76_to_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnStop_reason_76
        '
        Me.btnStop_reason_76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_76.Name = "btnStop_reason_76"
        Me.btnStop_reason_76.TabIndex = 0
        Me.btnStop_reason_76.UseVisualStyleBackColor = True
        Me.btnStop_reason_76.Visible = False
        '
        'btnStop_reason_77
        '
        Me.btnStop_reason_77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_77.Name = "btnStop_reason_77"
        Me.btnStop_reason_77.TabIndex = 1
        Me.btnStop_reason_77.UseVisualStyleBackColor = True
        Me.btnStop_reason_77.Visible = False
        '
        'btnStop_reason_78
        '
        Me.btnStop_reason_78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_78.Name = "btnStop_reason_78"
        Me.btnStop_reason_78.TabIndex = 2
        Me.btnStop_reason_78.UseVisualStyleBackColor = True
        Me.btnStop_reason_78.Visible = False
        '
        'btnStop_reason_79
        '
        Me.btnStop_reason_79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_79.Name = "btnStop_reason_79"
        Me.btnStop_reason_79.TabIndex = 3
        Me.btnStop_reason_79.UseVisualStyleBackColor = True
        Me.btnStop_reason_79.Visible = False
        '
        'btnStop_reason_80
        '
        Me.btnStop_reason_80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_80.Name = "btnStop_reason_80"
        Me.btnStop_reason_80.TabIndex = 4
        Me.btnStop_reason_80.UseVisualStyleBackColor = True
        Me.btnStop_reason_80.Visible = False
        '
        'btnStop_reason_81
        '
        Me.btnStop_reason_81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_81.Name = "btnStop_reason_81"
        Me.btnStop_reason_81.TabIndex = 5
        Me.btnStop_reason_81.UseVisualStyleBackColor = True
        Me.btnStop_reason_81.Visible = False
        '
        'btnStop_reason_82
        '
        Me.btnStop_reason_82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_82.Name = "btnStop_reason_82"
        Me.btnStop_reason_82.TabIndex = 6
        Me.btnStop_reason_82.UseVisualStyleBackColor = True
        Me.btnStop_reason_82.Visible = False
        '
        'btnStop_reason_83
        '
        Me.btnStop_reason_83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_83.Name = "btnStop_reason_83"
        Me.btnStop_reason_83.TabIndex = 7
        Me.btnStop_reason_83.UseVisualStyleBackColor = True
        Me.btnStop_reason_83.Visible = False
        '
        'btnStop_reason_84
        '
        Me.btnStop_reason_84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_84.Name = "btnStop_reason_84"
        Me.btnStop_reason_84.TabIndex = 8
        Me.btnStop_reason_84.UseVisualStyleBackColor = True
        Me.btnStop_reason_84.Visible = False
        '
        'btnStop_reason_85
        '
        Me.btnStop_reason_85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_85.Name = "btnStop_reason_85"
        Me.btnStop_reason_85.TabIndex = 9
        Me.btnStop_reason_85.UseVisualStyleBackColor = True
        Me.btnStop_reason_85.Visible = False
        '
        'btnStop_reason_86
        '
        Me.btnStop_reason_86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_86.Name = "btnStop_reason_86"
        Me.btnStop_reason_86.TabIndex = 10
        Me.btnStop_reason_86.UseVisualStyleBackColor = True
        Me.btnStop_reason_86.Visible = False
        '
        'btnStop_reason_87
        '
        Me.btnStop_reason_87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_87.Name = "btnStop_reason_87"
        Me.btnStop_reason_87.TabIndex = 11
        Me.btnStop_reason_87.UseVisualStyleBackColor = True
        Me.btnStop_reason_87.Visible = False
        '
        'btnStop_reason_88
        '
        Me.btnStop_reason_88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_88.Name = "btnStop_reason_88"
        Me.btnStop_reason_88.TabIndex = 12
        Me.btnStop_reason_88.UseVisualStyleBackColor = True
        Me.btnStop_reason_88.Visible = False
        '
        'btnStop_reason_89
        '
        Me.btnStop_reason_89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_89.Name = "btnStop_reason_89"
        Me.btnStop_reason_89.TabIndex = 13
        Me.btnStop_reason_89.UseVisualStyleBackColor = True
        Me.btnStop_reason_89.Visible = False
        '
        'btnStop_reason_90
        '
        Me.btnStop_reason_90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_90.Name = "btnStop_reason_90"
        Me.btnStop_reason_90.TabIndex = 14
        Me.btnStop_reason_90.UseVisualStyleBackColor = True
        Me.btnStop_reason_90.Visible = False
        '
        'btnStop_reason_91
        '
        Me.btnStop_reason_91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_91.Name = "btnStop_reason_91"
        Me.btnStop_reason_91.TabIndex = 15
        Me.btnStop_reason_91.UseVisualStyleBackColor = True
        Me.btnStop_reason_91.Visible = False
        '
        'btnStop_reason_92
        '
        Me.btnStop_reason_92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_92.Name = "btnStop_reason_92"
        Me.btnStop_reason_92.TabIndex = 16
        Me.btnStop_reason_92.UseVisualStyleBackColor = True
        Me.btnStop_reason_92.Visible = False
        '
        'btnStop_reason_93
        '
        Me.btnStop_reason_93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_93.Name = "btnStop_reason_93"
        Me.btnStop_reason_93.TabIndex = 17
        Me.btnStop_reason_93.UseVisualStyleBackColor = True
        Me.btnStop_reason_93.Visible = False
        '
        'btnStop_reason_94
        '
        Me.btnStop_reason_94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_94.Name = "btnStop_reason_94"
        Me.btnStop_reason_94.TabIndex = 18
        Me.btnStop_reason_94.UseVisualStyleBackColor = True
        Me.btnStop_reason_94.Visible = False
        '
        'btnStop_reason_95
        '
        Me.btnStop_reason_95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_95.Name = "btnStop_reason_95"
        Me.btnStop_reason_95.TabIndex = 19
        Me.btnStop_reason_95.UseVisualStyleBackColor = True
        Me.btnStop_reason_95.Visible = False
        '
        'btnStop_reason_96
        '
        Me.btnStop_reason_96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_96.Name = "btnStop_reason_96"
        Me.btnStop_reason_96.TabIndex = 20
        Me.btnStop_reason_96.UseVisualStyleBackColor = True
        Me.btnStop_reason_96.Visible = False
        '
        'btnStop_reason_97
        '
        Me.btnStop_reason_97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_97.Name = "btnStop_reason_97"
        Me.btnStop_reason_97.TabIndex = 21
        Me.btnStop_reason_97.UseVisualStyleBackColor = True
        Me.btnStop_reason_97.Visible = False
        '
        'btnStop_reason_98
        '
        Me.btnStop_reason_98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_98.Name = "btnStop_reason_98"
        Me.btnStop_reason_98.TabIndex = 22
        Me.btnStop_reason_98.UseVisualStyleBackColor = True
        Me.btnStop_reason_98.Visible = False
        '
        'btnStop_reason_99
        '
        Me.btnStop_reason_99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_99.Name = "btnStop_reason_99"
        Me.btnStop_reason_99.TabIndex = 23
        Me.btnStop_reason_99.UseVisualStyleBackColor = True
        Me.btnStop_reason_99.Visible = False
        '
        'btnStop_reason_100
        '
        Me.btnStop_reason_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_100.Name = "btnStop_reason_100"
        Me.btnStop_reason_100.TabIndex = 24
        Me.btnStop_reason_100.UseVisualStyleBackColor = True
        Me.btnStop_reason_100.Visible = False
        '
        'tabpStop_reason_5
        '
        Me.tabpStop_reason_5.Controls.Add(Me.tlpStopreasons_101_to_125)
        Me.tabpStop_reason_5.Name = "tabpStop_reason_5"
        Me.tabpStop_reason_5.Text = ""
        Me.tabpStop_reason_5.UseVisualStyleBackColor = True
        '
        'tlpStopreasons_101_to_125
        '
        Me.tlpStopreasons_101_to_125.ColumnCount = 5
        Me.tlpStopreasons_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_101, 0, 0)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_102, 1, 0)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_103, 2, 0)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_104, 3, 0)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_105, 4, 0)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_106, 0, 1)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_107, 1, 1)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_108, 2, 1)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_109, 3, 1)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_110, 4, 1)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_111, 0, 2)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_112, 1, 2)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_113, 2, 2)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_114, 3, 2)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_115, 4, 2)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_116, 0, 3)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_117, 1, 3)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_118, 2, 3)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_119, 3, 3)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_120, 4, 3)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_121, 0, 4)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_122, 1, 4)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_123, 2, 4)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_124, 3, 4)
        Me.tlpStopreasons_101_to_125.Controls.Add(Me.btnStop_reason_125, 4, 4)
        Me.tlpStopreasons_101_to_125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStopreasons_101_to_125.Name = "tlpStopreasons_101_to_125"
        Me.tlpStopreasons_101_to_125.RowCount = 5
        Me.tlpStopreasons_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpStopreasons_101_to_125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        '
        'btnStop_reason_101
        '
        Me.btnStop_reason_101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_101.Name = "btnStop_reason_101"
        Me.btnStop_reason_101.TabIndex = 0
        Me.btnStop_reason_101.UseVisualStyleBackColor = True
        Me.btnStop_reason_101.Visible = False
        '
        'btnStop_reason_102
        '
        Me.btnStop_reason_102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_102.Name = "btnStop_reason_102"
        Me.btnStop_reason_102.TabIndex = 1
        Me.btnStop_reason_102.UseVisualStyleBackColor = True
        Me.btnStop_reason_102.Visible = False
        '
        'btnStop_reason_103
        '
        Me.btnStop_reason_103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_103.Name = "btnStop_reason_103"
        Me.btnStop_reason_103.TabIndex = 2
        Me.btnStop_reason_103.UseVisualStyleBackColor = True
        Me.btnStop_reason_103.Visible = False
        '
        'btnStop_reason_104
        '
        Me.btnStop_reason_104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_104.Name = "btnStop_reason_104"
        Me.btnStop_reason_104.TabIndex = 3
        Me.btnStop_reason_104.UseVisualStyleBackColor = True
        Me.btnStop_reason_104.Visible = False
        '
        'btnStop_reason_105
        '
        Me.btnStop_reason_105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_105.Name = "btnStop_reason_105"
        Me.btnStop_reason_105.TabIndex = 4
        Me.btnStop_reason_105.UseVisualStyleBackColor = True
        Me.btnStop_reason_105.Visible = False
        '
        'btnStop_reason_106
        '
        Me.btnStop_reason_106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_106.Name = "btnStop_reason_106"
        Me.btnStop_reason_106.TabIndex = 5
        Me.btnStop_reason_106.UseVisualStyleBackColor = True
        Me.btnStop_reason_106.Visible = False
        '
        'btnStop_reason_107
        '
        Me.btnStop_reason_107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_107.Name = "btnStop_reason_107"
        Me.btnStop_reason_107.TabIndex = 6
        Me.btnStop_reason_107.UseVisualStyleBackColor = True
        Me.btnStop_reason_107.Visible = False
        '
        'btnStop_reason_108
        '
        Me.btnStop_reason_108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_108.Name = "btnStop_reason_108"
        Me.btnStop_reason_108.TabIndex = 7
        Me.btnStop_reason_108.UseVisualStyleBackColor = True
        Me.btnStop_reason_108.Visible = False
        '
        'btnStop_reason_109
        '
        Me.btnStop_reason_109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_109.Name = "btnStop_reason_109"
        Me.btnStop_reason_109.TabIndex = 8
        Me.btnStop_reason_109.UseVisualStyleBackColor = True
        Me.btnStop_reason_109.Visible = False
        '
        'btnStop_reason_110
        '
        Me.btnStop_reason_110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_110.Name = "btnStop_reason_110"
        Me.btnStop_reason_110.TabIndex = 9
        Me.btnStop_reason_110.UseVisualStyleBackColor = True
        Me.btnStop_reason_110.Visible = False
        '
        'btnStop_reason_111
        '
        Me.btnStop_reason_111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_111.Name = "btnStop_reason_111"
        Me.btnStop_reason_111.TabIndex = 10
        Me.btnStop_reason_111.UseVisualStyleBackColor = True
        Me.btnStop_reason_111.Visible = False
        '
        'btnStop_reason_112
        '
        Me.btnStop_reason_112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_112.Name = "btnStop_reason_112"
        Me.btnStop_reason_112.TabIndex = 11
        Me.btnStop_reason_112.UseVisualStyleBackColor = True
        Me.btnStop_reason_112.Visible = False
        '
        'btnStop_reason_113
        '
        Me.btnStop_reason_113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_113.Name = "btnStop_reason_113"
        Me.btnStop_reason_113.TabIndex = 12
        Me.btnStop_reason_113.UseVisualStyleBackColor = True
        Me.btnStop_reason_113.Visible = False
        '
        'btnStop_reason_114
        '
        Me.btnStop_reason_114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_114.Name = "btnStop_reason_114"
        Me.btnStop_reason_114.TabIndex = 13
        Me.btnStop_reason_114.UseVisualStyleBackColor = True
        Me.btnStop_reason_114.Visible = False
        '
        'btnStop_reason_115
        '
        Me.btnStop_reason_115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_115.Name = "btnStop_reason_115"
        Me.btnStop_reason_115.TabIndex = 14
        Me.btnStop_reason_115.UseVisualStyleBackColor = True
        Me.btnStop_reason_115.Visible = False
        '
        'btnStop_reason_116
        '
        Me.btnStop_reason_116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_116.Name = "btnStop_reason_116"
        Me.btnStop_reason_116.TabIndex = 15
        Me.btnStop_reason_116.UseVisualStyleBackColor = True
        Me.btnStop_reason_116.Visible = False
        '
        'btnStop_reason_117
        '
        Me.btnStop_reason_117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_117.Name = "btnStop_reason_117"
        Me.btnStop_reason_117.TabIndex = 16
        Me.btnStop_reason_117.UseVisualStyleBackColor = True
        Me.btnStop_reason_117.Visible = False
        '
        'btnStop_reason_118
        '
        Me.btnStop_reason_118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_118.Name = "btnStop_reason_118"
        Me.btnStop_reason_118.TabIndex = 17
        Me.btnStop_reason_118.UseVisualStyleBackColor = True
        Me.btnStop_reason_118.Visible = False
        '
        'btnStop_reason_119
        '
        Me.btnStop_reason_119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_119.Name = "btnStop_reason_119"
        Me.btnStop_reason_119.TabIndex = 18
        Me.btnStop_reason_119.UseVisualStyleBackColor = True
        Me.btnStop_reason_119.Visible = False
        '
        'btnStop_reason_120
        '
        Me.btnStop_reason_120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_120.Name = "btnStop_reason_120"
        Me.btnStop_reason_120.TabIndex = 19
        Me.btnStop_reason_120.UseVisualStyleBackColor = True
        Me.btnStop_reason_120.Visible = False
        '
        'btnStop_reason_121
        '
        Me.btnStop_reason_121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_121.Name = "btnStop_reason_121"
        Me.btnStop_reason_121.TabIndex = 20
        Me.btnStop_reason_121.UseVisualStyleBackColor = True
        Me.btnStop_reason_121.Visible = False
        '
        'btnStop_reason_122
        '
        Me.btnStop_reason_122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_122.Name = "btnStop_reason_122"
        Me.btnStop_reason_122.TabIndex = 21
        Me.btnStop_reason_122.UseVisualStyleBackColor = True
        Me.btnStop_reason_122.Visible = False
        '
        'btnStop_reason_123
        '
        Me.btnStop_reason_123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_123.Name = "btnStop_reason_123"
        Me.btnStop_reason_123.TabIndex = 22
        Me.btnStop_reason_123.UseVisualStyleBackColor = True
        Me.btnStop_reason_123.Visible = False
        '
        'btnStop_reason_124
        '
        Me.btnStop_reason_124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_124.Name = "btnStop_reason_124"
        Me.btnStop_reason_124.TabIndex = 23
        Me.btnStop_reason_124.UseVisualStyleBackColor = True
        Me.btnStop_reason_124.Visible = False
        '
        'btnStop_reason_125
        '
        Me.btnStop_reason_125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStop_reason_125.Name = "btnStop_reason_125"
        Me.btnStop_reason_125.TabIndex = 24
        Me.btnStop_reason_125.UseVisualStyleBackColor = True
        Me.btnStop_reason_125.Visible = False
        '
        'tmrRefresh_machine_info
        '
        Me.tmrRefresh_machine_info.Enabled = True
        Me.tmrRefresh_machine_info.Interval = 60000
        '
        'bgwLoad_stopreasons
        '
        '
        'frmQuick_touch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.gpbOrder_stop_today)
        Me.Controls.Add(Me.gpbRefresh_status)
        Me.Controls.Add(Me.TableLayoutPanel31)
        Me.Name = "frmQuick_touch"
        Me.Text = "Quick touch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tlpStopreasons_101_to_125.ResumeLayout(False)
        Me.tabpStop_reason_5.ResumeLayout(False)
        Me.tlpStopreasons_76_to_100.ResumeLayout(False)
        Me.tabpStop_reason_4.ResumeLayout(False)
        Me.tlpStopreasons_51_to_75.ResumeLayout(False)
        Me.tabpStop_reason_3.ResumeLayout(False)
        Me.tlpStopreasons_26_to_50.ResumeLayout(False)
        Me.tabpStop_reason_2.ResumeLayout(False)
        Me.tlpStopreasons_1_to_25.ResumeLayout(False)
        Me.tabpStop_reason_1.ResumeLayout(False)
        Me.tlpMachines_101_to_125.ResumeLayout(False)
        Me.tabpMachines_5.ResumeLayout(False)
        Me.tlpMachines_76_to_100.ResumeLayout(False)
        Me.tabpMachines_4.ResumeLayout(False)
        Me.tlpMachines_51_to_75.ResumeLayout(False)
        Me.tabpMachines_3.ResumeLayout(False)
        Me.tlpMachines_26_to_50.ResumeLayout(False)
        Me.tabpMachines_2.ResumeLayout(False)
        Me.tlpMachines_1_to_25.ResumeLayout(False)
        Me.tabpMachines_1.ResumeLayout(False)
        Me.tabpMachines_and_stop_reasons.ResumeLayout(False)
        Me.gpbOrder_stop_today.ResumeLayout(False)
        Me.gpbRefresh_status.ResumeLayout(False)
        Me.gpbRefresh_status.PerformLayout()
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
