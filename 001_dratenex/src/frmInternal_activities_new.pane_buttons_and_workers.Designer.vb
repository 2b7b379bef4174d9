Partial Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnPane_right As Button
    Friend WithEvents btnPane_up As Button
    Friend WithEvents btnPane_down As Button
    Friend WithEvents btnSave_pdf_settings As Button
    Friend WithEvents scSplitContainer As SplitContainer
    Friend WithEvents tlpPane_buttons As TableLayoutPanel
    Friend WithEvents btnShow_hide_pdf As Button
    Friend WithEvents btnPane_splitter_left As Button
    Friend WithEvents btnPane_splitter_right As Button
    Friend WithEvents tlpUser_panel As TableLayoutPanel
    Friend WithEvents bgwLoad_verify_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_standard_entered_value As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_files As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwSave_rows As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrSave_rows As System.Windows.Forms.Timer
    Friend WithEvents bgwLoad_data_from_sql_from_dropdown As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_sql_default_value As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwReload_entered_values As System.ComponentModel.BackgroundWorker
    Public Event Activitylist_reload_needed As Activitylist_reload_neededEventHandler
    Friend WithEvents keypad As New ucInternal_activities_keypad
    Friend WithEvents yes_no_pad As New ucInternal_activities_yes_no_pad
    Friend WithEvents file_scanner As New ucInternal_activities_file_scan_input
End Class
