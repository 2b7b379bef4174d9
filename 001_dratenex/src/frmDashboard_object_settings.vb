' Settings form for a dashboard object. It holds designer-created editors for the object's
' position and size, its label's position, a splitter position, font, three checkboxes and two
' spare spin edits, plus two timers. It declares the events it raises so a host can react to each
' edit, save or remove action. Direction flags and an untyped viewer reference are shared state
' for the form's handlers. Dispose releases the designer component container before the base form
' tears down its controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDashboard_object_settings
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from a finalizer, when
        ' other managed objects may already be gone; it stays Nothing if the designer created no
        ' container-owned components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in both cases so the base form always releases its own handles and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses and stay bound when
    ''' a field is reassigned.
    ''' </summary>
    Friend WithEvents lblYpos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblXpos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sePosy As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents sePosx As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' Two separate timers exist, one named for the object's arrow buttons and one for the label's,
    ''' so each can run on its own.
    ''' </summary>
    Friend WithEvents timArrow_buttons As Timer
    Friend WithEvents lblSplitter_position As Label
    Friend WithEvents seSplitter_position As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnRemove_object As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCheckbox_1 As Label
    Friend WithEvents ceCheckbox_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCheckbox_3 As Label
    Friend WithEvents ceCheckbox_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCheckbox_2 As Label
    Friend WithEvents ceCheckbox_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSpin_edit_2 As Label
    Friend WithEvents seSpin_edit_2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblSpin_edit_1 As Label
    Friend WithEvents seSpin_edit_1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLabel_pos_y As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLabel_pos_x As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seLabel_pos_y As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seLabel_pos_x As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnLabel_left As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLabel_right As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLabel_down As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLabel_up As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents timLabel_arrow_buttons As Timer
    Friend WithEvents feFont As DevExpress.XtraEditors.FontEdit
    Friend WithEvents lblFont As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFont_size As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seSize As DevExpress.XtraEditors.SpinEdit

#Region "declarations"
    ''' <summary>
    ''' Nothing until the form assigns it.
    ''' </summary>
    Private strType As String
    ''' <summary>
    ''' Each event has its own delegate type; RaiseEvent with no subscribers does nothing, so the
    ''' form works without a host listening.
    ''' </summary>
    Public Event button_up_pressed As button_up_pressedEventHandler
    Public Event button_down_pressed As button_down_pressedEventHandler

    Public Event save_layout_pressed As save_layout_pressedEventHandler
    Public Event save_gauge_layout As save_gauge_layoutEventHandler

    Public Event save_gauge_counter_layout As save_gauge_counter_layoutEventHandler
    Public Event save_own_value_layout As save_own_value_layoutEventHandler
    Public Event update_position_and_size As update_position_and_sizeEventHandler
    ''' <summary>
    ''' Subscribers must use this exact spelling of the event name.
    ''' </summary>
    Public Event update_label_posiotion As update_label_posiotionEventHandler
    Public Event chart_wizard_pressed As chart_wizard_pressedEventHandler
    Public Event column_chosen As column_chosenEventHandler
    Public Event save_excel_layout As save_excel_layoutEventHandler
    Public Event save_moving_text_layout As save_moving_text_layoutEventHandler
    Public Event splitter_value_changed As splitter_value_changedEventHandler
    Public Event button_remove_object_pressed As button_remove_object_pressedEventHandler
    Public Event checkbox_1_changed As checkbox_1_changedEventHandler
    Public Event checkbox_2_changed As checkbox_2_changedEventHandler
    Public Event checkbox_3_changed As checkbox_3_changedEventHandler
    Public Event combobox_1_changed As combobox_1_changedEventHandler
    Public Event spin_edit_1_changed As spin_edit_1_changedEventHandler
    Public Event spin_edit_2_changed As spin_edit_2_changedEventHandler
    Public Event update_font As update_fontEventHandler

    ''' <summary>
    ''' Typed Object, so any member access on it is late-bound and fails only at run time.
    ''' </summary>
    Dim viewer As Object
    ''' <summary>
    ''' The eight direction flags start False; the object and its label keep separate sets.
    ''' </summary>
    Dim bolUp As Boolean
    Dim bolDown As Boolean
    Dim bolLeft As Boolean
    Dim bolRight As Boolean
    Dim bolLabel_up As Boolean
    Dim bolLabel_down As Boolean
    Dim bolLabel_left As Boolean
    Dim bolLabel_right As Boolean
#End Region

End Class
