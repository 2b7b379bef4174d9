Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_ex_loginCompleted As fensavo_ex_loginCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_sysadmCompleted As fensavo_ex_sysadmCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_save_paletteCompleted As fensavo_ex_save_paletteCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_save_palette_historyCompleted As fensavo_ex_save_palette_historyCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_save_picking_materialCompleted As fensavo_ex_save_picking_materialCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_update_picking_materialCompleted As fensavo_ex_update_picking_materialCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_palettes_melt_batchCompleted As fensavo_ex_palettes_melt_batchCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_find_paletteCompleted As fensavo_ex_find_paletteCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_Run_Conveyor_INCompleted As fensavo_ex_Run_Conveyor_INCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_get_tempering_statusCompleted As fensavo_ex_get_tempering_statusCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_set_tempering_statusCompleted As fensavo_ex_set_tempering_statusCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_update_tempering_statusCompleted As fensavo_ex_update_tempering_statusCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_Step_Conveyor_OUTCompleted As fensavo_ex_Step_Conveyor_OUTCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_ex_Run_Conveyor_OUTCompleted As fensavo_ex_Run_Conveyor_OUTCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_send_mail_alarmCompleted As fensavo_send_mail_alarmCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_send_consumption_mail_alarmCompleted As fensavo_send_consumption_mail_alarmCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_alarm_recordCompleted As fensavo_create_alarm_recordCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_verify_login_3_0_SCompleted As fensavo_verify_login_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_verify_login_20_0_19Completed As fensavo_verify_login_20_0_19CompletedEventHandler
    
End Class
