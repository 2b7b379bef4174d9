Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_siteCompleted As fensavo_get_siteCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_shiftsCompleted As fensavo_get_shiftsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_daytypesCompleted As fensavo_get_daytypesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_templateCompleted As fensavo_get_templateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_calendar_template_scheduleCompleted As fensavo_get_calendar_template_scheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_calendar_scheduleCompleted As fensavo_get_calendar_scheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_created_calendarsCompleted As fensavo_get_created_calendarsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_valid_calendarsCompleted As fensavo_get_valid_calendarsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_new_calendarCompleted As fensavo_new_calendarCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_new_calendar_15_2_69Completed As fensavo_new_calendar_15_2_69CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_days_in_calendar_templateCompleted As fensavo_check_days_in_calendar_templateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_daytype_scheduleCompleted As fensavo_get_daytype_scheduleCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_typesCompleted As fensavo_get_internal_activity_typesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_type_userCompleted As fensavo_get_internal_activity_type_userCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_type_functionCompleted As fensavo_get_internal_activity_type_functionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_groupsCompleted As fensavo_get_internal_activity_groupsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_actionsCompleted As fensavo_get_internal_activity_actionsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_action_listCompleted As fensavo_get_internal_activity_action_listCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_internal_activity_action_list_by_machine_3_0_TCompleted As fensavo_get_internal_activity_action_list_by_machine_3_0_TCompletedEventHandler
    End Class
End Namespace
