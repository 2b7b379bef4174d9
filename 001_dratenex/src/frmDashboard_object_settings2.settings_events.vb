' Declares the public events this form exposes; in Visual Basic only code inside this class can
' raise them with RaiseEvent, while other objects subscribe through AddHandler or WithEvents with
' Handles.
Imports DevExpress

Partial Public Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each event takes its handler signature from the named delegate type, so every RaiseEvent
    ''' call and every handler must match that delegate's parameters.
    ''' </summary>
    Public Event tick_count_changed As tick_count_changedEventHandler
    Public Event own_value_values As own_value_valuesEventHandler
    Public Event ovText_alignment_changed As ovText_alignment_changedEventHandler
    Public Event ovHide_text_changed As ovHide_text_changedEventHandler
    Public Event color_when_no_production_changed As color_when_no_production_changedEventHandler
    Public Event gradient_updated As gradient_updatedEventHandler
    Public Event evtMultiobject As evtMultiobjectEventHandler
    Public Event show_graph_fields As show_graph_fieldsEventHandler
    Public Event hide_graph_fields As hide_graph_fieldsEventHandler
    Public Event show_design_guide As show_design_guideEventHandler
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so any of these events may be raised
    ''' before subscribers exist.
    ''' </summary>
    Public Event remove_object As remove_objectEventHandler
    Public Event save_layout As save_layoutEventHandler
    Public Event moving_text_updated As moving_text_updatedEventHandler
    Public Event update_excel_grid As update_excel_gridEventHandler
    Public Event machine_and_stop_color As machine_and_stop_colorEventHandler
    Public Event update_machine_status_image As update_machine_status_imageEventHandler
    Public Event ifsValues_changed As ifsValues_changedEventHandler
    Public Event split_text_orientation_updated As split_text_orientation_updatedEventHandler
    Public Event split_text_warn_if_no_stop_reason As split_text_warn_if_no_stop_reasonEventHandler
    Public Event split_text_machine_priority As split_text_machine_priorityEventHandler
End Class
