''' <summary>
''' Holds the logged-in operator's profile, rights and screen choices for the session. Apart from
''' the four overview flags and Lang_code, every property stores the value exactly as given, so
''' empty, Nothing or out-of-range values pass through unchanged.
''' </summary>
Public Class User

    ''' <summary>
    ''' Read only by the Username property in this class; unlike strCompany_id, which Sub New also
    ''' hands to the data manager, it plays no part in construction.
    ''' </summary>
    Private strUsername As String
    Private strCompany_id As String
    Private strPass_word As String
    Private strLast_name As String
    Private strFirst_name As String
    Private strSignature As String

    ''' <summary>
    ''' Kept apart from intUser_level and from the Boolean flags below. The class never derives one
    ''' from another, so setting Usertype leaves User_level and every flag as they were.
    ''' </summary>
    Private strUsertype As String
    Private strDefault_department As String
    ''' <summary>
    ''' Holds the raw code exactly as passed to Lang_code, not the culture name the setter derives
    ''' from it, so "SWE" is read back as "SWE" rather than "sv-SE".
    ''' </summary>
    Private strLang_code As String
    ''' <summary>
    ''' No range is enforced on the level; any Integer, including zero and negative values, is kept.
    ''' </summary>
    Private intUser_level As Integer
    ''' <summary>
    ''' Neither this field nor strSystem_language is read by the Lang_code setter, so changing them
    ''' has no effect on the thread culture.
    ''' </summary>
    Private strTrans_language As String
    Private strEmail As String
    Private strSystem_message As String
    Private strDirect_phone As String
    Private strMobile As String
    Private strZone As String
    Private strCategory As String
    Private bolMy_machines_direct As Boolean
    Private strSite As String
    Private strSite_description As String
    Private strSystem_language As String
    Private strEmployee As String
    ''' <summary>
    ''' Boolean fields without an initializer, such as this one, start False in Visual Basic, which
    ''' is the same value the explicit initializers further down spell out.
    ''' </summary>
    Private bolLogg_book As Boolean
    Private bolShow_cavity_reduction As Boolean
    ''' <summary>
    ''' Unlike the neighbouring Show_ fields this one is a String, so code that reads
    ''' Show_machine_priority has to compare text instead of testing True or False.
    ''' </summary>
    Private strShow_machine_priority As String
    Private bolShow_quality As Boolean
    Private bolShow_ee As Boolean
    Private bolShow_warning As Boolean
    Private bolShow_category As Boolean
    ''' <summary>
    ''' Independent of the four view flags below: turning a view on or off never changes this
    ''' number, and setting this number never changes a flag.
    ''' </summary>
    Private intShow_overview_type As Integer
    Private intShow_cavities As Integer
    Private strOverview As String
    ''' <summary>
    ''' The chosen department, zone and category values are not cleared when their view flag is
    ''' switched off, so an earlier choice survives a change of view and is still there when that
    ''' view is switched back on.
    ''' </summary>
    Private strChosen_department As String
    ''' <summary>
    ''' This flag and bolCustom_overview_show, bolZone_show and bolCategory_show form one group.
    ''' Their property setters keep at most one of them True, so assign them through the properties
    ''' rather than the fields.
    ''' </summary>
    Private bolDepartment_show As Boolean
    ''' <summary>
    ''' Like the other three flags in the group it starts False, so until Sub New runs its setters
    ''' no view is selected.
    ''' </summary>
    Private bolCustom_overview_show As Boolean
    Private strChosen_zone As String
    Private bolZone_show As Boolean
    Private strChosen_category As String
    Private bolCategory_show As Boolean
    ''' <summary>
    ''' The id and strChosen_machine_description are separate fields with no link between them, so
    ''' setting a new id leaves the old description in place until it is also set.
    ''' </summary>
    Private strChosen_machine_id As String
    Private strChosen_machine_description As String
    ''' <summary>
    ''' Date, week and hour choices are kept as text rather than Date or Integer, so nothing is
    ''' parsed or validated when they are set, and a value such as "week 99" is stored as is.
    ''' </summary>
    Private strChosen_trans_date As String
    Private strChosen_trans_week As String
    Private strChosen_trans_hour As String
    Private strChosen_part_no As String
    Private strChosen_card_no As String
    Private strActivities_department As String
    Private strActivities_category As String
    Private strActivities_zone As String
    Private strActivities_description As String
    Private bolStart_order_client As Boolean
    Private bolConsumption_tool As Boolean
    Private bolPager As Boolean
    Private bolShow_warning_order_ready As Boolean
    ''' <summary>
    ''' An Integer with no bound applied, so zero and negative values are stored like any other.
    ''' </summary>
    Private intOrder_remaining_time As Integer
    Private bolKPI_functionality As Boolean
    Private strKPI_group As String
    ''' <summary>
    ''' Holds Date.MinValue until a date is assigned, so a test for "no date yet" has to compare
    ''' against that value.
    ''' </summary>
    Private dteKPI_latest_date As Date
    Private bolInternal_activities As Boolean
    Private bolDocument_viewer As Boolean
    ''' <summary>
    ''' The document type and the two folder fields are stored separately, and this class never
    ''' joins the base folder and the folder into one path.
    ''' </summary>
    Private strDocument_type As String
    Private strDocument_base_folder As String
    Private strDocument_folder As String
    Private bolShow_warning_uncoded_stops As Boolean
    Private strInternal_activities_type As String
    Private bolFensavo_ex As Boolean
    ''' <summary>
    ''' The three description fields are not looked up from the chosen department, zone or category;
    ''' each has to be assigned by the caller alongside its code.
    ''' </summary>
    Private strChosen_department_description As String
    Private strChosen_zone_description As String
    Private strChosen_category_description As String
    Private strChosen_work_order As String
    Private strIntervall As String
    Private bolBatch As Boolean
    ''' <summary>
    ''' bolMother, strMother_id and strMother_key are independent: setting Mother to False leaves
    ''' the id and key as they were.
    ''' </summary>
    Private bolMother As Boolean
    Private strMother_id As String
    Private strMother_key As String
    ''' <summary>
    ''' strPriority, strPriority_img and strPriority_description are separate from the
    ''' Chosen_priority pair below; none of these fields updates another.
    ''' </summary>
    Private strPriority As String
    Private strPriority_img As String
    Private strPriority_description As String
    Private strChosen_priority As String
    Private strChosen_priority_description As String
    Private bolArticle_query As Boolean
    Private strChosen_erp_connection_type As String
    Private strChosen_erp_resource As String
    Private bolChosen_machine_manual As Boolean
    ''' <summary>
    ''' Free text stored as given, alongside strOverview and strOverview_xml_filename; none of these
    ''' three is derived from another.
    ''' </summary>
    Private strOverview_info As String
    ''' <summary>
    ''' Starts False, so the alarm stays hidden in the client until a setting turns it on.
    ''' </summary>
    Private bolShow_alarm_in_client As Boolean = False
    Private bolProcess_logging As Boolean
    ''' <summary>
    ''' Only the file name is held here; this class opens and reads no file with it.
    ''' </summary>
    Private strOverview_xml_filename As String
    Private strChosen_report As String
    Private bolDebug_mode As Boolean
    ''' <summary>
    ''' Both limits are kept as text and are not parsed or checked here.
    ''' </summary>
    Private strGreen_limit As String
    Private strYellow_limit As String
    Private bolSmart_guide As Boolean
    Private bolMachine_property_settings As Boolean
    ''' <summary>
    ''' strGraph_type and strGraph_department_type are independent strings; setting one does not
    ''' change the other.
    ''' </summary>
    Private strGraph_type As String
    Private strGraph_department_type As String
    ''' <summary>
    ''' Starts at 0 until assigned; no lower or upper bound is applied.
    ''' </summary>
    Private sngCharacter_size As Single
    ''' <summary>
    ''' Kept as an Integer count with no check, so a negative quantity is stored as given.
    ''' </summary>
    Private intAttention_license_qty As Integer
    Private strSkin As String
    Private strChosen_part_type_id As String
    Private bolShow_warning_internal_activity As Boolean
    ''' <summary>
    ''' Starts False, like the alarm flag, so the tool menu stays hidden until enabled.
    ''' </summary>
    Private bolShow_tool_menu_in_client As Boolean = False
    ''' <summary>
    ''' Created in the constructor, so a new User always has a data manager unless the dataManager
    ''' property later replaces it with Nothing.
    ''' </summary>
    Private dmDataManager As clsDataManager
    ''' <summary>
    ''' A plain Integer, so a session id of 0 that was assigned cannot be told apart from one that
    ''' was never assigned.
    ''' </summary>
    Private intSessionID As Integer
    ''' <summary>
    ''' Independent of strChosen_erp_connection_type and strChosen_erp_resource; none of the three
    ''' is set from another.
    ''' </summary>
    Private strErp_system As String

    Public Property Erp_system As String
        Get
            Return strErp_system
        End Get
        Set(value As String)
            strErp_system = value
        End Set
    End Property


    ''' <summary>
    ''' Stays 0 until assigned.
    ''' </summary>
    Public Property SessionID As Integer
        Get
            Return intSessionID
        End Get
        Set(value As Integer)
            intSessionID = value
        End Set
    End Property


    ''' <summary>
    ''' Unlike show_alarm_in_client, this property is typed Boolean, so it returns a Boolean without
    ''' boxing and, under Option Strict On, its setter accepts only Boolean values.
    ''' </summary>
    Public Property Show_tool_menu_in_client As Boolean
        Get
            Return bolShow_tool_menu_in_client
        End Get
        Set(value As Boolean)
            bolShow_tool_menu_in_client = value
        End Set
    End Property


    ''' <summary>
    ''' The setter only swaps the reference, and no call is made on the manager it replaces; code
    ''' that already holds the old instance keeps its own reference to it.
    ''' </summary>
    Public Property dataManager As clsDataManager
        Get
            Return dmDataManager
        End Get
        Set(value As clsDataManager)
            dmDataManager = value
        End Set
    End Property

    Public Property Show_warning_internal_activity As Boolean
        Get
            Return bolShow_warning_internal_activity
        End Get
        Set(value As Boolean)
            bolShow_warning_internal_activity = value
        End Set
    End Property


    ''' <summary>
    ''' Separate from Chosen_part_no; setting one does not change the other.
    ''' </summary>
    Public Property Chosen_part_type_id As String
        Get
            Return strChosen_part_type_id
        End Get
        Set(value As String)
            strChosen_part_type_id = value
        End Set
    End Property


    Public Property Machine_property_settings As Boolean
        Get
            Return bolMachine_property_settings
        End Get
        Set(value As Boolean)
            bolMachine_property_settings = value
        End Set
    End Property


    ''' <summary>
    ''' The lowercase name still matches callers that write Skin, because Visual Basic resolves
    ''' member names without regard to case.
    ''' </summary>
    Public Property skin As String
        Get
            Return strSkin
        End Get
        Set(value As String)
            strSkin = value
        End Set
    End Property

    ''' <summary>
    ''' Lowercase like skin and reached the same way from callers that capitalise it; the order text
    ''' is stored without any check.
    ''' </summary>
    Public Property chosen_work_order As String
        Get
            Return strChosen_work_order
        End Get
        Set(value As String)
            strChosen_work_order = value
        End Set
    End Property


    Public Property Attention_license_qty As Integer
        Get
            Return intAttention_license_qty
        End Get
        Set(value As Integer)
            intAttention_license_qty = value
        End Set
    End Property


    Public Property graph_type As String
        Get
            Return strGraph_type
        End Get
        Set(value As String)
            strGraph_type = value
        End Set
    End Property


    Public Property graph_department_type As String
        Get
            Return strGraph_department_type
        End Get
        Set(value As String)
            strGraph_department_type = value
        End Set
    End Property


    ''' <summary>
    ''' A Single holds a fractional size such as 10.5 exactly, so the value read back equals the one
    ''' assigned.
    ''' </summary>
    Public Property character_size As Single
        Get
            Return sngCharacter_size
        End Get
        Set(value As Single)
            sngCharacter_size = value
        End Set
    End Property


    ''' <summary>
    ''' The property name differs from the field it wraps, strGreen_limit. Search for both names
    ''' when tracing uses.
    ''' </summary>
    Public Property Chosen_green_limit As String
        Get
            Return strGreen_limit
        End Get
        Set(value As String)
            strGreen_limit = value
        End Set
    End Property


    ''' <summary>
    ''' Like the green limit, it wraps a field without the Chosen_ prefix, strYellow_limit. The two
    ''' limits are never compared, so yellow may be set below or above green.
    ''' </summary>
    Public Property Chosen_yellow_limit As String
        Get
            Return strYellow_limit
        End Get
        Set(value As String)
            strYellow_limit = value
        End Set
    End Property


    ''' <summary>
    ''' Sub New assigns False through this property, which leaves the same value the field would
    ''' hold anyway.
    ''' </summary>
    Public Property Smart_guide As Boolean
        Get
            Return bolSmart_guide
        End Get
        Set(value As Boolean)
            bolSmart_guide = value
        End Set
    End Property


    ''' <summary>
    ''' Only stored here; nothing in this class reads Debug_mode or changes behaviour because of it.
    ''' </summary>
    Public Property Debug_mode As Boolean
        Get
            Return bolDebug_mode
        End Get
        Set(value As Boolean)
            bolDebug_mode = value
        End Set
    End Property


    ''' <summary>
    ''' The report choice is plain text; no report is loaded or checked when it is set.
    ''' </summary>
    Public Property Chosen_report As String
        Get
            Return strChosen_report
        End Get
        Set(value As String)
            strChosen_report = value
        End Set
    End Property


    Public Property Overview_xml_filename As String
        Get
            Return strOverview_xml_filename
        End Get
        Set(value As String)
            strOverview_xml_filename = value
        End Set
    End Property


    Public Property process_logging As Boolean
        Get
            Return bolProcess_logging
        End Get
        Set(value As Boolean)
            bolProcess_logging = value
        End Set
    End Property


    Public Property Activities_description As String
        Get
            Return strActivities_description
        End Get
        Set(value As String)
            strActivities_description = value
        End Set
    End Property


    Public Property Chosen_card_no As String
        Get
            Return strChosen_card_no
        End Get
        Set(value As String)
            strChosen_card_no = value
        End Set
    End Property


    Public Property Chosen_part_no As String
        Get
            Return strChosen_part_no
        End Get
        Set(value As String)
            strChosen_part_no = value
        End Set
    End Property


    Public Property System_language As String
        Get
            Return strSystem_language
        End Get
        Set(value As String)
            strSystem_language = value
        End Set
    End Property


    ''' <summary>
    ''' Setting a department here does not select the department view; Department_show has to be set
    ''' on its own for that.
    ''' </summary>
    Public Property Chosen_department As String
        Get
            Return strChosen_department
        End Get
        Set(value As String)
            strChosen_department = value
        End Set
    End Property


    ''' <summary>
    ''' Selecting the department overview clears the other three view flags. Setting False clears
    ''' only this flag, so all four can end up False and no view is chosen. When two views are set
    ''' True, the later one wins.
    ''' </summary>
    Public Property Department_show As Boolean
        Get
            Return bolDepartment_show
        End Get
        Set(value As Boolean)
            ' The test compares against True explicitly. Setting the same value twice repeats the
            ' clearing, which changes nothing the second time because the other flags are already
            ' False.
            If value = True Then
                bolCustom_overview_show = False
                bolCategory_show = False
                bolZone_show = False
            End If
            ' The own flag is stored after the others are cleared. Because it is not among the
            ' three cleared, swapping the two steps would give the same result.
            bolDepartment_show = value

        End Set
    End Property


    ''' <summary>
    ''' Same rule as Department_show: True clears the department, category and zone flags, and False
    ''' touches only this one.
    ''' </summary>
    Public Property Custom_overview_show As Boolean
        Get
            Return bolCustom_overview_show
        End Get
        Set(value As Boolean)

            ' Custom overview belongs to the same group, so turning it on also turns off the
            ' department view that Sub New selected.
            If value = True Then
                bolDepartment_show = False
                bolCategory_show = False
                bolZone_show = False
            End If
            bolCustom_overview_show = value

        End Set
    End Property


    ''' <summary>
    ''' Setting the zone does not turn on Zone_show; the view flag and the chosen value are set
    ''' independently.
    ''' </summary>
    Public Property Chosen_zone As String
        Get
            Return strChosen_zone
        End Get
        Set(value As String)
            strChosen_zone = value
        End Set
    End Property


    ''' <summary>
    ''' Same rule as Department_show: True clears the department, category and custom overview
    ''' flags, and False touches only this one.
    ''' </summary>
    Public Property Zone_show As Boolean
        Get
            Return bolZone_show
        End Get
        Set(value As Boolean)

            ' Example: starting from Sub New, setting Zone_show True gives Zone True and the other
            ' three False. A later Category_show True then leaves Category as the only True flag.
            If value = True Then
                bolDepartment_show = False
                bolCategory_show = False
                bolCustom_overview_show = False
            End If
            bolZone_show = value

        End Set
    End Property


    ''' <summary>
    ''' Chosen_category is not the same as Category or Activities_category; the three are separate
    ''' fields and none updates another.
    ''' </summary>
    Public Property Chosen_category As String
        Get
            Return strChosen_category
        End Get
        Set(value As String)
            strChosen_category = value
        End Set
    End Property


    ''' <summary>
    ''' Same rule as Department_show: True clears the department, custom overview and zone flags,
    ''' and False touches only this one.
    ''' </summary>
    Public Property Category_show As Boolean
        Get
            Return bolCategory_show
        End Get
        Set(value As Boolean)
            ' Each of the other three setters clears this flag when given True, so reading it True
            ' means no other view has been turned on since Category_show was set.
            If value = True Then
                bolDepartment_show = False
                bolCustom_overview_show = False
                bolZone_show = False
            End If
            bolCategory_show = value

        End Set
    End Property


    Public Property Username As String
        Get
            Return strUsername
        End Get
        Set(value As String)
            strUsername = value
        End Set

    End Property


    Public Property Company_id As String
        Get
            Return strCompany_id
        End Get
        Set(value As String)
            strCompany_id = value

        End Set

    End Property


    Public Property Pass_word As String
        Get
            Return strPass_word
        End Get
        Set(value As String)
            strPass_word = value

        End Set
    End Property


    Public Property Last_name As String
        Get
            Return strLast_name
        End Get
        Set(value As String)
            strLast_name = value
        End Set
    End Property


    ''' <summary>
    ''' First and last name are stored apart; this class never joins them into a display name.
    ''' </summary>
    Public Property First_name As String
        Get
            Return strFirst_name
        End Get
        Set(value As String)
            strFirst_name = value
        End Set
    End Property


    Public Property Signature As String
        Get
            Return strSignature
        End Get
        Set(value As String)
            strSignature = value
        End Set
    End Property


    Public Property Usertype As String
        Get
            Return strUsertype
        End Get
        Set(value As String)
            strUsertype = value
        End Set
    End Property


    ''' <summary>
    ''' Not copied into Chosen_department. The default and the current choice are separate fields
    ''' and are never synchronised here.
    ''' </summary>
    Public Property Default_department As String
        Get
            Return strDefault_department
        End Get
        Set(value As String)
            strDefault_department = value
        End Set
    End Property


    ''' <summary>
    ''' Stores the code and switches the current thread's culture to match it. Only "SWE", "EST",
    ''' "ENG" and "GER" are mapped. The comparison is case-sensitive, so "swe" or any unknown code
    ''' is stored but leaves the culture as it was. The value must not be Nothing, because Equals is
    ''' called on it.
    ''' </summary>
    Public Property Lang_code As String
        Get
            ' Returns the code as stored, so an unmapped value such as "swe" reads back in
            ' lowercase even though it left the culture unchanged.
            Return strLang_code
        End Get
        Set(value As String)
            ' The field is written before any comparison, so even when Nothing makes the Equals
            ' call below throw, the getter already returns the new value.
            strLang_code = value

            ' Stays empty when no code matches; the check below relies on that to skip the culture
            ' change.
            Dim strSet_language As String = ""

            ' Each Equals here is an ordinal comparison against a fixed code, and the four codes
            ' differ, so at most one branch can match.
            If strLang_code.Equals("SWE") Then
                strSet_language = "sv-SE"
            ElseIf strLang_code.Equals("EST") Then
                strSet_language = "et-EE"
            ElseIf strLang_code.Equals("ENG") Then
                strSet_language = "en-GB"
            ElseIf strLang_code.Equals("GER") Then
                strSet_language = "de-DE"
            End If

            ' Only the four culture names written above can reach the CultureInfo constructor, so
            ' an unknown code never produces a culture lookup and cannot raise
            ' CultureNotFoundException.
            If strSet_language.Equals("") = False Then
                ' CurrentCulture drives number and date formatting. With "SWE" the value 1.5 is
                ' shown as "1,5", and with "ENG" it is shown as "1.5". Only this thread changes;
                ' other threads keep their own culture.
                System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(strSet_language)
                ' CurrentUICulture picks which localized resources are loaded. Text already read
                ' into open forms is not reloaded, so set Lang_code before the forms that should
                ' appear in the new language are created.
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(strSet_language)
            End If


        End Set
    End Property


    ''' <summary>
    ''' Stored as an Integer without comparison to Usertype; no method here checks the level against
    ''' any flag.
    ''' </summary>
    Public Property User_level As Integer
        Get
            Return intUser_level
        End Get
        Set(value As Integer)
            intUser_level = value
        End Set
    End Property


    Public Property Trans_language As String
        Get
            Return strTrans_language
        End Get
        Set(value As String)
            strTrans_language = value
        End Set
    End Property


    Public Property EMail As String
        Get
            Return strEmail
        End Get
        Set(value As String)
            strEmail = value
        End Set
    End Property


    Public Property System_message As String
        Get
            Return strSystem_message
        End Get
        Set(value As String)
            strSystem_message = value
        End Set
    End Property


    Public Property Direct_phone As String
        Get
            Return strDirect_phone
        End Get
        Set(value As String)
            strDirect_phone = value
        End Set
    End Property


    Public Property Mobile As String
        Get
            Return strMobile
        End Get
        Set(value As String)
            strMobile = value
        End Set
    End Property


    ''' <summary>
    ''' Zone is separate from Chosen_zone and Activities_zone, in the same way as the category
    ''' fields; setting one leaves the other two as they were.
    ''' </summary>
    Public Property Zone As String
        Get
            Return strZone
        End Get
        Set(value As String)
            strZone = value
        End Set
    End Property


    Public Property Category As String
        Get
            Return strCategory
        End Get
        Set(value As String)
            strCategory = value
        End Set
    End Property


    Public Property My_machines_direct As Boolean
        Get
            Return bolMy_machines_direct
        End Get
        Set(value As Boolean)
            bolMy_machines_direct = value
        End Set
    End Property


    Public Property Logg_book As Boolean
        Get
            Return bolLogg_book
        End Get
        Set(value As Boolean)
            bolLogg_book = value
        End Set
    End Property


    ''' <summary>
    ''' Site and Site_description are separate; the description is not looked up from the site code.
    ''' </summary>
    Public Property Site As String
        Get
            Return strSite
        End Get
        Set(value As String)
            strSite = value
        End Set
    End Property


    Public Property Site_description As String
        Get
            Return strSite_description
        End Get
        Set(value As String)
            strSite_description = value
        End Set
    End Property


    Public Property Employee As String
        Get
            Return strEmployee
        End Get
        Set(value As String)
            strEmployee = value
        End Set
    End Property


    Public Property Chosen_machine_id As String
        Get
            Return strChosen_machine_id
        End Get
        Set(value As String)
            strChosen_machine_id = value
        End Set
    End Property


    Public Property Chosen_machine_description As String
        Get
            Return strChosen_machine_description
        End Get
        Set(value As String)
            strChosen_machine_description = value
        End Set
    End Property


    Public Property Chosen_trans_date As String
        Get
            Return strChosen_trans_date
        End Get
        Set(value As String)
            strChosen_trans_date = value
        End Set
    End Property


    Public Property Chosen_trans_week As String
        Get
            Return strChosen_trans_week
        End Get
        Set(value As String)
            strChosen_trans_week = value
        End Set
    End Property


    Public Property Chosen_trans_hour As String
        Get
            Return strChosen_trans_hour
        End Get
        Set(value As String)
            strChosen_trans_hour = value
        End Set
    End Property


    Public Property Activities_department As String
        Get
            Return strActivities_department
        End Get
        Set(value As String)
            strActivities_department = value
        End Set
    End Property


    Public Property Activities_category As String
        Get
            Return strActivities_category
        End Get
        Set(value As String)
            strActivities_category = value
        End Set
    End Property


    Public Property Activities_zone As String
        Get
            Return strActivities_zone
        End Get
        Set(value As String)
            strActivities_zone = value
        End Set
    End Property


    Public Property Start_order_client As Boolean
        Get
            Return bolStart_order_client
        End Get
        Set(value As Boolean)
            bolStart_order_client = value
        End Set
    End Property


    Public Property Show_cavity_reduction As Boolean
        Get
            Return bolShow_cavity_reduction
        End Get
        Set(value As Boolean)
            bolShow_cavity_reduction = value
        End Set
    End Property


    ''' <summary>
    ''' Typed String like its field, so a caller with Option Strict Off that assigns True stores the
    ''' text "True".
    ''' </summary>
    Public Property Show_machine_priority As String
        Get
            Return strShow_machine_priority
        End Get
        Set(value As String)
            strShow_machine_priority = value
        End Set
    End Property


    Public Property Show_quality As Boolean
        Get
            Return bolShow_quality
        End Get
        Set(value As Boolean)
            bolShow_quality = value
        End Set
    End Property


    Public Property Show_ee As Boolean
        Get
            Return bolShow_ee
        End Get
        Set(value As Boolean)
            bolShow_ee = value
        End Set
    End Property


    Public Property Show_warning As Boolean
        Get
            Return bolShow_warning
        End Get
        Set(value As Boolean)
            bolShow_warning = value
        End Set
    End Property


    Public Property Show_category As Boolean
        Get
            Return bolShow_category
        End Get
        Set(value As Boolean)
            bolShow_category = value
        End Set
    End Property


    ''' <summary>
    ''' Nothing else in this class reads it, and changing it does not switch the active view, which
    ''' is held only by the four show flags.
    ''' </summary>
    Public Property Show_overview_type As Integer
        Get
            Return intShow_overview_type
        End Get
        Set(value As Integer)
            intShow_overview_type = value
        End Set
    End Property


    ''' <summary>
    ''' An Integer with no range check, separate from Show_cavity_reduction; setting one leaves the
    ''' other alone.
    ''' </summary>
    Public Property Show_cavities As Integer
        Get
            Return intShow_cavities
        End Get
        Set(value As Integer)
            intShow_cavities = value
        End Set
    End Property


    Public Property Overview As String
        Get
            Return strOverview
        End Get
        Set(value As String)
            strOverview = value
        End Set
    End Property


    Public Property Consumption_tool As Boolean
        Get
            Return bolConsumption_tool
        End Get
        Set(value As Boolean)
            bolConsumption_tool = value
        End Set
    End Property


    Public Property Pager As Boolean
        Get
            Return bolPager
        End Get
        Set(value As Boolean)
            bolPager = value
        End Set
    End Property


    Public Property Show_warning_order_ready As Boolean
        Get
            Return bolShow_warning_order_ready
        End Get
        Set(value As Boolean)
            bolShow_warning_order_ready = value
        End Set
    End Property


    Public Property Order_remaining_time As Integer
        Get
            Return intOrder_remaining_time
        End Get
        Set(value As Integer)
            intOrder_remaining_time = value
        End Set
    End Property


    ''' <summary>
    ''' Independent of KPI_group and KPI_latest_date; switching it off keeps the group and date
    ''' values.
    ''' </summary>
    Public Property KPI_functionality As Boolean
        Get
            Return bolKPI_functionality
        End Get
        Set(value As Boolean)
            bolKPI_functionality = value
        End Set
    End Property


    Public Property KPI_group As String
        Get
            Return strKPI_group
        End Get
        Set(value As String)
            strKPI_group = value
        End Set
    End Property


    ''' <summary>
    ''' Because the property is a Date, assigning Nothing stores Date.MinValue, which matches the
    ''' value a new User already holds.
    ''' </summary>
    Public Property KPI_latest_date As Date
        Get
            Return dteKPI_latest_date
        End Get
        Set(value As Date)
            dteKPI_latest_date = value
        End Set
    End Property


    ''' <summary>
    ''' Independent of Internal_activities_type and Show_warning_internal_activity; turning this off
    ''' does not clear either of them.
    ''' </summary>
    Public Property Internal_activities As Boolean
        Get
            Return bolInternal_activities
        End Get
        Set(value As Boolean)
            bolInternal_activities = value
        End Set
    End Property

    ''' <summary>
    ''' Turning the viewer off leaves Document_type and both folders as they were, so they still
    ''' hold their values when it is turned back on.
    ''' </summary>
    Public Property Document_viewer As Boolean
        Get
            Return bolDocument_viewer
        End Get
        Set(value As Boolean)
            bolDocument_viewer = value
        End Set
    End Property

    Public Property Document_type As String
        Get
            Return strDocument_type
        End Get
        Set(value As String)
            strDocument_type = value
        End Set
    End Property

    Public Property Document_base_folder As String
        Get
            Return strDocument_base_folder
        End Get
        Set(value As String)
            strDocument_base_folder = value
        End Set
    End Property

    Public Property Document_folder As String
        Get
            Return strDocument_folder
        End Get
        Set(value As String)
            strDocument_folder = value
        End Set
    End Property

    Public Property Show_warning_uncoded_stops As Boolean
        Get
            Return bolShow_warning_uncoded_stops
        End Get
        Set(value As Boolean)
            bolShow_warning_uncoded_stops = value
        End Set
    End Property

    Public Property Internal_activities_type As String
        Get
            Return strInternal_activities_type
        End Get
        Set(value As String)
            strInternal_activities_type = value
        End Set
    End Property

    Public Property Fensavo_ex As Boolean
        Get
            Return bolFensavo_ex
        End Get
        Set(value As Boolean)
            bolFensavo_ex = value
        End Set
    End Property

    ''' <summary>
    ''' Not derived from Chosen_department. After the department changes, this description keeps the
    ''' old text until it is assigned too.
    ''' </summary>
    Public Property Chosen_department_description As String
        Get
            Return strChosen_department_description
        End Get
        Set(value As String)
            strChosen_department_description = value
        End Set
    End Property


    Public Property Chosen_category_description As String
        Get
            Return strChosen_category_description
        End Get
        Set(value As String)
            strChosen_category_description = value
        End Set
    End Property


    Public Property Chosen_zone_description As String
        Get
            Return strChosen_zone_description
        End Get
        Set(value As String)
            strChosen_zone_description = value
        End Set
    End Property


    Public Property Intervall As String
        Get
            Return strIntervall
        End Get
        Set(value As String)
            strIntervall = value
        End Set
    End Property


    Public Property Batch As Boolean
        Get
            Return bolBatch
        End Get
        Set(value As Boolean)
            bolBatch = value
        End Set
    End Property


    Public Property Mother As Boolean
        Get
            Return bolMother
        End Get
        Set(value As Boolean)
            bolMother = value
        End Set
    End Property


    ''' <summary>
    ''' Stored whatever Mother holds; the flag and the id are never checked against each other.
    ''' </summary>
    Public Property Mother_id As String
        Get
            Return strMother_id
        End Get
        Set(value As String)
            strMother_id = value
        End Set
    End Property


    Public Property Mother_key As String
        Get
            Return strMother_key
        End Get
        Set(value As String)
            strMother_key = value
        End Set
    End Property


    Public Property Priority As String
        Get
            Return strPriority
        End Get
        Set(value As String)
            strPriority = value
        End Set
    End Property


    ''' <summary>
    ''' Holds text only; no image is loaded or verified when it is set.
    ''' </summary>
    Public Property Priority_img As String
        Get
            Return strPriority_img
        End Get
        Set(value As String)
            strPriority_img = value
        End Set
    End Property


    Public Property Priority_description As String
        Get
            Return strPriority_description
        End Get
        Set(value As String)
            strPriority_description = value
        End Set
    End Property


    Public Property Chosen_priority As String
        Get
            Return strChosen_priority
        End Get
        Set(value As String)
            strChosen_priority = value
        End Set
    End Property


    Public Property Chosen_priority_description As String
        Get
            Return strChosen_priority_description
        End Get
        Set(value As String)
            strChosen_priority_description = value
        End Set
    End Property


    Public Property Article_query As Boolean
        Get
            Return bolArticle_query
        End Get
        Set(value As Boolean)
            bolArticle_query = value
        End Set
    End Property


    Public Property Chosen_erp_connection_type As String
        Get
            Return strChosen_erp_connection_type
        End Get
        Set(value As String)
            strChosen_erp_connection_type = value
        End Set
    End Property


    Public Property Chosen_erp_resource As String
        Get
            Return strChosen_erp_resource
        End Get
        Set(value As String)
            strChosen_erp_resource = value
        End Set
    End Property


    Public Property Chosen_machine_manual As Boolean
        Get
            Return bolChosen_machine_manual
        End Get
        Set(value As Boolean)
            bolChosen_machine_manual = value
        End Set
    End Property


    Public Property Overview_info As String
        Get
            Return strOverview_info
        End Get
        Set(value As String)
            strOverview_info = value
        End Set
    End Property


    ''' <summary>
    ''' Declared without a type, so the property is Object and getters return a boxed Boolean. The
    ''' setter converts to Boolean: True, "True" or a nonzero number give True, while a string such
    ''' as "yes" throws InvalidCastException.
    ''' </summary>
    Public Property show_alarm_in_client()
        Get
            ' The getter boxes the field value, so each call returns an Object. Under Option
            ' Strict On a caller must convert it, for example with CBool, before using it in an If
            ' condition; with Option Strict Off the conversion happens at run time.
            Return bolShow_alarm_in_client
        End Get
        Set(value)
            ' Assigning Nothing stores False, because converting an Object that is Nothing to
            ' Boolean gives the default value.
            bolShow_alarm_in_client = value
        End Set
    End Property

    ''' <summary>
    ''' Creates the data manager, then picks the department overview as the starting view.
    ''' </summary>
    Sub New()
        dmDataManager = New clsDataManager(strCompany_id, StrCompany_key)
        ' Assigned through the property so the other three view flags are cleared. The False
        ' assignments that follow do not undo this, because setting a flag False never touches the
        ' others.
        Department_show = True
        Category_show = False
        Zone_show = False
        Custom_overview_show = False

        ' The smart guide starts off and stays off until set.
        Smart_guide = False

    End Sub
End Class
