Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.fensavo_se

    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' These events are public, so subscribers bind to them by name through Handles clauses or
        ''' AddHandler. Renaming one breaks those bindings at compile time, and each handler must
        ''' match its paired delegate type.
        ''' </summary>
        Public Event fensavo_get_machine_machine_propertiesCompleted As fensavo_get_machine_machine_propertiesCompletedEventHandler

        ''' <summary>
        ''' The numeric suffix is part of the event name and must stay exactly as written for any
        ''' subscriber that refers to it.
        ''' </summary>
        Public Event fensavo_create_machine_machine_property_16_1_107Completed As fensavo_create_machine_machine_property_16_1_107CompletedEventHandler

        Public Event fensavo_create_setting_input_groupsCompleted As fensavo_create_setting_input_groupsCompletedEventHandler

        Public Event fensavo_update_setting_input_groupsCompleted As fensavo_update_setting_input_groupsCompletedEventHandler

        Public Event fensavo_delete_setting_input_groupCompleted As fensavo_delete_setting_input_groupCompletedEventHandler

        Public Event fensavo_get_production_settings_not_in_input_groupCompleted As fensavo_get_production_settings_not_in_input_groupCompletedEventHandler

        Public Event fensavo_get_production_settings_in_input_groupCompleted As fensavo_get_production_settings_in_input_groupCompletedEventHandler

        Public Event fensavo_select_production_setting_input_groupCompleted As fensavo_select_production_setting_input_groupCompletedEventHandler

        Public Event fensavo_deselect_production_setting_input_groupCompleted As fensavo_deselect_production_setting_input_groupCompletedEventHandler

        Public Event fensavo_get_available_machine_couplingCompleted As fensavo_get_available_machine_couplingCompletedEventHandler

        Public Event fensavo_get_selected_machine_couplingCompleted As fensavo_get_selected_machine_couplingCompletedEventHandler

        Public Event fensavo_add_machine_couplingCompleted As fensavo_add_machine_couplingCompletedEventHandler

        Public Event fensavo_delete_machine_couplingCompleted As fensavo_delete_machine_couplingCompletedEventHandler

        Public Event fensavo_delete_toolCompleted As fensavo_delete_toolCompletedEventHandler

        Public Event fensavo_get_available_locked_tool_propertiesCompleted As fensavo_get_available_locked_tool_propertiesCompletedEventHandler

        Public Event fensavo_get_selected_locked_tool_propertiesCompleted As fensavo_get_selected_locked_tool_propertiesCompletedEventHandler

        Public Event fensavo_get_available_locked_property_toolsCompleted As fensavo_get_available_locked_property_toolsCompletedEventHandler

        Public Event fensavo_get_selected_locked_property_toolsCompleted As fensavo_get_selected_locked_property_toolsCompletedEventHandler

        ''' <summary>
        ''' The proxy instance holds references to attached handlers, so a long-lived proxy keeps
        ''' its subscribers alive until RemoveHandler detaches them.
        ''' </summary>
        Public Event fensavo_create_locked_tool_setting_tool_propertyCompleted As fensavo_create_locked_tool_setting_tool_propertyCompletedEventHandler

    End Class

End Namespace
