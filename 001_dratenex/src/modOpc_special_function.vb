''' <summary>
''' The special_function codes of a process value row (frmAdmin offers them, frmOpc_connector
''' starts the matching module for them and fetches that module's settings by the code).
''' 19 (recipe report), 20 (EuroMap) and 21 (verify empty container) are the codes frmAdmin lists
''' under those names; the others are numbered on from 22 in the order frmOpc_connector tests them,
''' and must match the special_function values stored for the process values.
''' PALLET_FLAG_MODULE is the code the pallet flag module's settings are stored under.
''' </summary>
Public Module modOpc_special_function
    Public Const BOX_DATA_MODULE As Integer = 22
    Public Const PALLET_CHANGE_MODULE As Integer = 23
    Public Const ORDER_PLANNING_MODULE As Integer = 24
    Public Const STOP_ORDER_MODULE As Integer = 25
    Public Const ACTION_LIST_MODULE As Integer = 26
    Public Const BELVOZA_RECIPE_MODULE As Integer = 19
    Public Const BELVOZA_RECIPE_OPC_MODULE As Integer = 27
    Public Const BELVOZA_RECIPE_QUANTITY_MODULE As Integer = 28
    Public Const EUROMAP_MODULE As Integer = 20
    Public Const VERIFY_EMPTY_CONTAINER As Integer = 21
    Public Const BELVOZA_PING_MODULE As Integer = 29
    Public Const BELVOZA_FLASHER_MODULE As Integer = 30
    Public Const FENBENIX_UDP_SCANNER_OVEN As Integer = 31
    Public Const ZALLETRO_STOP_REASON_MODULE As Integer = 32
    Public Const VIDEO_JET_PRINTER_MODULE As Integer = 33
    Public Const START_ORDER_FROM_PART_MODULE As Integer = 34
    Public Const RECIPE_MONITOR As Integer = 35
    Public Const PIN_CODE_MODULE As Integer = 36
    Public Const SEND_ORDER_TO_BIZTALK_MODULE As Integer = 37
    Public Const RFID_LOGIN As Integer = 38
    Public Const FRONT_AUTOMATION As Integer = 39
    Public Const FRONT_AUTOMATION_LIFE_BIT As Integer = 40
    Public Const FRONT_AUTOMATION_SCRAP_BOX As Integer = 41
    Public Const FRONT_AUTOMATION_PRINT_PALLET As Integer = 42
    Public Const SSC_NUMBER_FROM_JEEVES As Integer = 43
    Public Const START_WORK_ORDER_FROM_CARD_NO_MODULE As Integer = 44
    Public Const START_WORK_ORDER_FROM_WORK_ORDER_NO_MODULE As Integer = 45
    Public Const START_WORK_ORDER_FROM_PART_IN_PLANNING_MODULE As Integer = 46
    Public Const CYDERIA_QUANTITY_MODULE As Integer = 47
    Public Const ESPE_RECIPE_SEMI_AUTOMATIC As Integer = 48
    Public Const BELVOZA_PRINT_PALLET_FLAG As Integer = 49
    Public Const FRONT_PACKING_CELL_ORDER_MODULE As Integer = 50
    Public Const FRONT_PACKING_CELL_PALLET_MODULE As Integer = 51
    Public Const SELNEREN_PALLET_PLASTIC_WRAPPER As Integer = 52
    Public Const DRANOVIK_AGV_PRINT_MODULE As Integer = 53
    Public Const DRANOVIK_AGV_ORDER_MODULE As Integer = 54
    Public Const GALRODEX_PALLET_PLASTIC_WRAPPER As Integer = 55
    Public Const FRONT_EVO_LABEL_PRINTER As Integer = 56
    Public Const RALVIVO_CLEAR_PALLET_POSITION As Integer = 57
    Public Const RALVIVO_FRONT_REPORT_PALLET As Integer = 58
    Public Const RALVIVO_FRONT_LOAD_PALLET_DATA As Integer = 59
    Public Const FRONT_REPORT_QUANTITY As Integer = 60
    Public Const PALLET_FLAG_MODULE As Integer = 61
End Module
