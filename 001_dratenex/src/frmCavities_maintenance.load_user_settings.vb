' Loads one user's settings row from a web service into the shared session profile usFensavo,
' putting a default in place of each nullable column that comes back as DBNull, and then seeds the
' department, category and zone filters from those values. Control passes from an optional swap of
' the shared service client objws, through a single service call, a check for exactly one returned
' row and a long run of field copies, to the final result code in StrLogin_result. The method
' reads form-level state (BolProxy, StrCompany_id, StrCompany_key) and writes shared state (objws,
' usFensavo, StrLogin_result). The filter copies at the end depend on the order of steps: they
' must follow the reads they copy from.
Imports System.Data.OleDb
Imports System.Deployment.Application

Imports DevExpress.Utils
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports Okuma
Imports DevExpress.XtraEditors
Imports System.Security.AccessControl
Imports Google.Apis.Services
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraRichEdit.Model
Imports System.Data.SqlClient
Imports System.Net.NetworkInformation
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraReports.Wizards3
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports DevExpress.Mvvm
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils.Filtering
Imports DevExpress.Utils.CodeParser
Imports DevExpress.CodeParser
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the session profile usFensavo from the settings row for username and sets
    ''' StrLogin_result to "OK", "Wrong" or "Fail". When an exception occurs it is only logged, and
    ''' StrLogin_result keeps whatever value it had before the call.
    ''' </summary>
    Private Sub load_user_settings(ByVal username As String)
        ' The empty DataSet is replaced by the service result. If the service returns Nothing,
        ' data becomes Nothing and the "Fail" branch is taken rather than an exception.
        Dim data As New DataSet
        ' When BolProxy is set, the shared client objws is replaced before the call. Later code
        ' that uses objws therefore also goes through whatever webservicelocal_proxy returned.
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        Try
            ' The call sits inside the Try, so a service or network exception goes to the Catch
            ' and none of the result codes below are set.
            data = objws.fensavo_get_etouch_user_settings(StrCompany_id, StrCompany_key, username)
            ' A non-Nothing DataSet with no tables still fails at Tables(0) with an index
            ' exception. That exception is caught and logged like any other.
            If Not data Is Nothing Then
                ' Anything other than exactly one row is treated as a wrong login. Zero rows for
                ' an unknown user and two rows for a duplicated username both give "Wrong", and
                ' usFensavo is left untouched.
                If data.Tables(0).Rows.Count = 1 Then
                    ' Username, pass_word, lang_code, company_id and signature are copied with no
                    ' DBNull check, unlike most columns further down. Any conversion failure here
                    ' stops the copy part way through, so fields already assigned keep their new
                    ' values.
                    usFensavo.Username = data.Tables(0).Rows(0).Item("username")
                    usFensavo.Pass_word = data.Tables(0).Rows(0).Item("pass_word")
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("default_department")) Then
                        usFensavo.Default_department = data.Tables(0).Rows(0).Item("default_department")
                    Else
                        usFensavo.Default_department = ""
                    End If
                    usFensavo.Lang_code = data.Tables(0).Rows(0).Item("lang_code")
                    usFensavo.Company_id = data.Tables(0).Rows(0).Item("company_id")
                    ' Trim converts its argument to String, so a DBNull in last_name or first_name
                    ' raises an exception. That exception is caught below, and every profile field
                    ' from this point onward keeps its earlier value.
                    usFensavo.Last_name = Trim(data.Tables(0).Rows(0).Item("last_name"))
                    usFensavo.First_name = Trim(data.Tables(0).Rows(0).Item("first_name"))
                    usFensavo.Signature = data.Tables(0).Rows(0).Item("signature")
                    ' Numeric defaults for null columns are not all zero. A null usertype becomes
                    ' 1, while a null user_level on the next check becomes 0.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("usertype")) Then
                        usFensavo.Usertype = data.Tables(0).Rows(0).Item("usertype")
                    Else
                        usFensavo.Usertype = 1
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("user_level")) Then
                        usFensavo.User_level = data.Tables(0).Rows(0).Item("user_level")
                    Else
                        usFensavo.User_level = 0
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("trans_language")) Then
                        usFensavo.Trans_language = data.Tables(0).Rows(0).Item("trans_language")
                    Else
                        usFensavo.Trans_language = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("epost")) Then
                        usFensavo.EMail = data.Tables(0).Rows(0).Item("epost")
                    Else
                        usFensavo.EMail = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("system_messages")) Then
                        usFensavo.System_message = data.Tables(0).Rows(0).Item("system_messages")
                    Else
                        ' A null system_messages becomes the text "no", not False, so this setting
                        ' is held as a string flag rather than a Boolean.
                        usFensavo.System_message = "no"
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("direct_phone")) Then
                        usFensavo.Direct_phone = data.Tables(0).Rows(0).Item("direct_phone")
                    Else
                        usFensavo.Direct_phone = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("mobile")) Then
                        usFensavo.Mobile = data.Tables(0).Rows(0).Item("mobile")
                    Else
                        usFensavo.Mobile = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("zone")) Then
                        usFensavo.Zone = data.Tables(0).Rows(0).Item("zone")
                    Else
                        usFensavo.Zone = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("machine_category")) Then
                        usFensavo.Category = data.Tables(0).Rows(0).Item("machine_category")
                    Else
                        usFensavo.Category = ""
                    End If
                    ' my_machines_direct is stored as text. Only a value that equals "yes" after
                    ' trimming gives True, so " yes " gives True, while "no", "Y" and DBNull all
                    ' give False.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("my_machines_direct")) Then
                        If Trim(data.Tables(0).Rows(0).Item("my_machines_direct")) = "yes" Then
                            usFensavo.My_machines_direct = True
                        Else
                            usFensavo.My_machines_direct = False
                        End If
                    Else
                        usFensavo.My_machines_direct = False
                    End If
                    ' Both DBNull and an empty string give "All". The value is not trimmed, so a
                    ' site of "  " stays "  " and does not become "All".
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("site")) Then
                        usFensavo.Site = data.Tables(0).Rows(0).Item("site")
                        If usFensavo.Site = "" Then usFensavo.Site = "All"
                    Else
                        usFensavo.Site = "All"
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("system_language")) Then
                        usFensavo.System_language = data.Tables(0).Rows(0).Item("system_language")
                    Else
                        usFensavo.System_language = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("employee")) Then
                        usFensavo.Employee = data.Tables(0).Rows(0).Item("employee")
                    Else
                        usFensavo.Employee = ""
                    End If
                    ' From here on, each null flag column defaults to False and each null text
                    ' column defaults to "", except where a different literal is shown.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("start_order_client")) Then
                        usFensavo.Start_order_client = data.Tables(0).Rows(0).Item("start_order_client")
                    Else
                        usFensavo.Start_order_client = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("log_book")) Then
                        usFensavo.Logg_book = data.Tables(0).Rows(0).Item("log_book")
                    Else
                        usFensavo.Logg_book = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_cavity_reduction")) Then
                        usFensavo.Show_cavity_reduction = data.Tables(0).Rows(0).Item("show_cavity_reduction")
                    Else
                        usFensavo.Show_cavity_reduction = False
                    End If
                    ' show_machine_priority, show_overview_type and show_cavities default to the
                    ' number 1 when null, not False. Code that reads these properties should not
                    ' assume they are plain on/off values.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_machine_priority")) Then
                        usFensavo.Show_machine_priority = data.Tables(0).Rows(0).Item("show_machine_priority")
                    Else
                        usFensavo.Show_machine_priority = 1
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_quality")) Then
                        usFensavo.Show_quality = data.Tables(0).Rows(0).Item("show_quality")
                    Else
                        usFensavo.Show_quality = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_ee")) Then
                        usFensavo.Show_ee = data.Tables(0).Rows(0).Item("show_ee")
                    Else
                        usFensavo.Show_ee = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_warning")) Then
                        usFensavo.Show_warning = data.Tables(0).Rows(0).Item("show_warning")
                    Else
                        usFensavo.Show_warning = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_category")) Then
                        usFensavo.Show_category = data.Tables(0).Rows(0).Item("show_category")
                    Else
                        usFensavo.Show_category = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_overview_type")) Then
                        usFensavo.Show_overview_type = data.Tables(0).Rows(0).Item("show_overview_type")
                    Else
                        usFensavo.Show_overview_type = 1
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_cavities")) Then
                        usFensavo.Show_cavities = data.Tables(0).Rows(0).Item("show_cavities")
                    Else
                        usFensavo.Show_cavities = 1
                    End If
                    ' The column overview_type fills the property Overview, and its default is the
                    ' string "1", unlike the numeric 1 used for show_overview_type just above.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("overview_type")) Then
                        usFensavo.Overview = data.Tables(0).Rows(0).Item("overview_type")
                    Else
                        usFensavo.Overview = "1"
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("tool_consumption")) Then
                        usFensavo.Consumption_tool = data.Tables(0).Rows(0).Item("tool_consumption")
                    Else
                        usFensavo.Consumption_tool = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("pager")) Then
                        usFensavo.Pager = data.Tables(0).Rows(0).Item("pager")
                    Else
                        usFensavo.Pager = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_warning_order_ready")) Then
                        usFensavo.Show_warning_order_ready = data.Tables(0).Rows(0).Item("show_warning_order_ready")
                    Else
                        usFensavo.Show_warning_order_ready = False
                    End If
                    ' A null order_remaining_time becomes 0. That leaves callers with zero, rather
                    ' than DBNull, to test against.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("order_remaining_time")) Then
                        usFensavo.Order_remaining_time = data.Tables(0).Rows(0).Item("order_remaining_time")
                    Else
                        usFensavo.Order_remaining_time = 0
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("KPI_functionality")) Then
                        usFensavo.KPI_functionality = data.Tables(0).Rows(0).Item("KPI_functionality")
                    Else
                        usFensavo.KPI_functionality = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("KPI_group")) Then
                        usFensavo.KPI_group = data.Tables(0).Rows(0).Item("KPI_group")
                    Else
                        usFensavo.KPI_group = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("internal_activity")) Then
                        usFensavo.Internal_activities = data.Tables(0).Rows(0).Item("internal_activity")
                    Else
                        usFensavo.Internal_activities = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("document_viewer")) Then
                        usFensavo.Document_viewer = data.Tables(0).Rows(0).Item("document_viewer")
                    Else
                        usFensavo.Document_viewer = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("document_type")) Then
                        usFensavo.Document_type = data.Tables(0).Rows(0).Item("document_type")
                    Else
                        usFensavo.Document_type = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("document_base_folder")) Then
                        usFensavo.Document_base_folder = data.Tables(0).Rows(0).Item("document_base_folder")
                    Else
                        usFensavo.Document_base_folder = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("show_warning_uncoded_stops")) Then
                        usFensavo.Show_warning_uncoded_stops = data.Tables(0).Rows(0).Item("show_warning_uncoded_stops")
                    Else
                        usFensavo.Show_warning_uncoded_stops = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("internal_activity_type")) Then
                        usFensavo.Internal_activities_type = data.Tables(0).Rows(0).Item("internal_activity_type")
                    Else
                        usFensavo.Internal_activities_type = ""
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("fensavo_ex")) Then
                        usFensavo.Fensavo_ex = data.Tables(0).Rows(0).Item("fensavo_ex")
                    Else
                        usFensavo.Fensavo_ex = False
                    End If
                    ' Here the column and property names differ. use_traceability fills Batch and
                    ' mother_company fills Mother, so searching for either name alone will not
                    ' find this mapping.
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("use_traceability")) Then
                        usFensavo.Batch = data.Tables(0).Rows(0).Item("use_traceability")
                    Else
                        usFensavo.Batch = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("mother_company")) Then
                        usFensavo.Mother = data.Tables(0).Rows(0).Item("mother_company")
                    Else
                        usFensavo.Mother = False
                    End If
                    If Not IsDBNull(data.Tables(0).Rows(0).Item("article_query")) Then
                        usFensavo.Article_query = data.Tables(0).Rows(0).Item("article_query")
                    Else
                        usFensavo.Article_query = False
                    End If
                    ' These copies run after the null substitutions above, so a chosen filter is
                    ' never DBNull. When default_department is null, for example,
                    ' Chosen_department becomes "". Each successful load resets any earlier chosen
                    ' department, category and zone to the user's defaults.
                    usFensavo.Chosen_department = usFensavo.Default_department
                    usFensavo.Chosen_category = usFensavo.Category
                    usFensavo.Chosen_zone = usFensavo.Zone
                    ' The activities filters are copied from the Chosen_* values just set, so
                    ' these three lines must stay after the three above them.
                    usFensavo.Activities_department = usFensavo.Chosen_department
                    usFensavo.Activities_category = usFensavo.Chosen_category
                    usFensavo.Activities_zone = usFensavo.Chosen_zone
                    ' Each successful load switches debug mode off, whatever value it had before.
                    usFensavo.Debug_mode = False
                    ' "OK" is set only after every field has been assigned. Any exception earlier
                    ' in the block skips this line.
                    StrLogin_result = "OK"
                Else
                    StrLogin_result = "Wrong"
                End If
            Else
                StrLogin_result = "Fail"
            End If
        Catch ex As Exception
            ' Only the message text is logged. A profile that was partly copied before the
            ' exception stays in usFensavo, so callers should not rely on its fields unless
            ' StrLogin_result reads "OK" after this call.
            logg("errors occurred in load_user_settings, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
