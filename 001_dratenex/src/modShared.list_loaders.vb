' Fills WinForms combo boxes, and one DevExpress checked combo box, with lookup lists fetched as
' DataSets from the shared web service object objws, and checks whether a DataSet has any rows.
' Nearly every loader follows the same path: when BolProxy is set it first replaces objws with
' webservicelocal_proxy(), then calls one service method with StrCompany_id and StrCompany_key. If
' a DataSet comes back, it clears the target list and adds one item per row, usually as "code :
' description". These module-level values must be set before any loader runs, and because objws is
' reassigned here, later callers share whichever service object was assigned last. Every loader
' catches its own exceptions and passes the message to logg, so callers never see a failure; the
' Functions report it only through their Boolean result.
Imports System.Web
Imports System.Web.UI
Imports DevExpress.Utils.Html.Internal
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraRichEdit.Utils
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports MQTTnet
Imports MQTTnet.Client
Imports MQTTnet.Formatter
Imports Microsoft.Office.Interop
Imports System.Reflection
Imports System.Net.Cache
Imports DevExpress.Data.PivotGrid
Imports System.Diagnostics.CodeAnalysis

Partial Module modShared

#Region "Declares"

#End Region

#Region "Fill listfields"


    ''' <summary>
    ''' Loads all machines, or one department's machines, as "object_no : object_description". With
    ''' bolAdd_all and bolAdd_none both set and two machine rows, the box ends up with four items:
    ''' Tl(570), "M1 : Press", "M2 : Saw", Tl(833).
    ''' </summary>
    Function get_machine_list(ByVal chosen_combobox As ComboBox, Optional ByVal department As String = "", Optional ByVal bolAdd_none As Boolean = False, Optional ByVal bolIsParent As Boolean = False, Optional ByVal bolAdd_all As Boolean = False) As Object

        Dim dsGet_machine_list As DataSet
        Dim Han As Integer = 0

        Dim chosen_combobox_local As ComboBox

        Dim er As Boolean = False
        Try

            ' Reassigns the shared objws, so later calls that use objws also go through this
            ' object, including get_machine_parent_list, which never reassigns it.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' An empty department asks for every machine; any other value, even whitespace, goes
            ' to the department-filtered service call.
            If department = "" Then
                dsGet_machine_list = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            Else
                dsGet_machine_list = objws.fensavo_get_machine_list_dep(StrCompany_id, StrCompany_key, department)
            End If

            ' A Nothing result leaves the combo box with its previous items, yet er is still set
            ' to True below.
            If dsGet_machine_list IsNot Nothing Then

                chosen_combobox_local = DirectCast(chosen_combobox, ComboBox)
                ' Clearing happens before any row is read. If the loop throws, the box is left
                ' empty or partly filled while the error is only logged. A missing
                ' "object_machines" table does this, because Tables(...) then returns Nothing.
                chosen_combobox_local.Items.Clear()

                If bolAdd_all Then
                    ' The select-all entry is added straight after the Clear, so it sits at the
                    ' top, ahead of every machine.
                    chosen_combobox_local.Items.Add(tlFensavo.Tl(570)) ' Select All
                End If

                ' Han counts up in step with the For Each, so Rows(Han) is the same row as Srow;
                ' with three rows it takes 0, 1 and 2.
                For Each Srow As DataRow In dsGet_machine_list.Tables("object_machines").Rows

                    ' Both columns go through ToString, so a DBNull value gives an empty string on
                    ' its side of the " : ".
                    chosen_combobox_local.Items.Add(dsGet_machine_list.Tables("object_machines").Rows(Han).Item("object_no").ToString & " : " & dsGet_machine_list.Tables("object_machines").Rows(Han).Item("object_description").ToString)
                    Han += 1

                Next

                If bolAdd_none Then
                    ' The none entry is appended after the loop, so it is always the last item.
                    chosen_combobox_local.Items.Add(tlFensavo.Tl(833))
                End If

            End If
            ' Reaching this line only means no exception was raised; it does not mean the service
            ' returned any data.
            er = True
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_machine_list(), " & ex.Message)
            er = False
        End Try

        ' er is a Boolean but the function is typed As Object, so callers receive it boxed and
        ' must treat it as a Boolean themselves.
        Return er

    End Function


    ''' <summary>
    ''' Uses the same service calls and the same order of entries as get_machine_list, but fills a
    ''' DevExpress CheckedComboBoxEdit passed ByRef as Object. If fill_object is some other control,
    ''' TryCast gives Nothing, nothing is filled, and the function still returns True.
    ''' </summary>
    Function get_machine_list_to_devexpress(ByRef fill_object As Object, Optional ByVal department As String = "", Optional ByVal bolAdd_none As Boolean = False, Optional ByVal bolIsParent As Boolean = False, Optional ByVal bolAdd_all As Boolean = False) As Object

        Dim dsGet_machine_list As DataSet
        Dim Han As Integer = 0

        Dim chosen_combobox_local As Object

        Dim er As Boolean = False
        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            If department = "" Then
                dsGet_machine_list = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            Else
                dsGet_machine_list = objws.fensavo_get_machine_list_dep(StrCompany_id, StrCompany_key, department)
            End If

            chosen_combobox_local = TryCast(fill_object, DevExpress.XtraEditors.CheckedComboBoxEdit)

            ' Both the control and the DataSet must be present; otherwise the existing items are
            ' kept. The service call has already run by this point either way.
            If chosen_combobox_local IsNot Nothing AndAlso dsGet_machine_list IsNot Nothing Then
                chosen_combobox_local.Properties.Items.Clear()

                If bolAdd_all Then
                    ' The select-all item is given the literal "<all>" as its first argument
                    ' instead of a machine number, with the translated Tl(570) text as its second.
                    chosen_combobox_local.Properties.Items.Add(New TextToValue("<all>", tlFensavo.Tl(570))) 'Select all
                End If

                For Each Srow As DataRow In dsGet_machine_list.Tables("object_machines").Rows

                    chosen_combobox_local.Properties.Items.Add(New TextToValue(dsGet_machine_list.Tables("object_machines").Rows(Han).Item("object_no").ToString.Replace(",", "."), dsGet_machine_list.Tables("object_machines").Rows(Han).Item("object_no").ToString.Replace(",", ".") & " : " & dsGet_machine_list.Tables("object_machines").Rows(Han).Item("object_description").ToString.Replace(",", ".")))
                    Han += 1

                Next

                If bolAdd_none Then
                    ' Unlike the other entries, the none entry is added as a plain string rather
                    ' than a TextToValue, and it goes last.
                    chosen_combobox_local.Properties.Items.Add(tlFensavo.Tl(833))
                End If

            End If
            ' True whether or not fill_object was a CheckedComboBoxEdit and whether or not data
            ' came back.
            er = True
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_machine_list(), " & ex.Message)
            er = False
        End Try

        Return er

    End Function

    ''' <summary>
    ''' Loads parent machines as "object_no : object_description", reading the same
    ''' "object_machines" table name as get_machine_list. It never checks BolProxy, so it calls
    ''' whichever objws is currently assigned. It returns True unless an exception was logged.
    ''' </summary>
    Function get_machine_parent_list(ByVal chosen_combobox As ComboBox) As Object

        Dim dsGet_machine_parent_list As DataSet
        Dim Han As Integer = 0

        Dim chosen_combobox_local As ComboBox

        Dim er As Boolean = False
        Try

            dsGet_machine_parent_list = objws.fensavo_get_machine_parent_list(StrCompany_id, StrCompany_key)

            ' A Nothing result keeps the box's old items; only a returned DataSet triggers the
            ' Clear.
            If dsGet_machine_parent_list IsNot Nothing Then

                chosen_combobox_local = DirectCast(chosen_combobox, ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsGet_machine_parent_list.Tables("object_machines").Rows
                    chosen_combobox_local.Items.Add(dsGet_machine_parent_list.Tables("object_machines").Rows(Han).Item("object_no").ToString & " : " & dsGet_machine_parent_list.Tables("object_machines").Rows(Han).Item("object_description").ToString)
                    Han += 1
                Next

            End If
            er = True
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_machine_parent_list(), " & ex.Message)
            er = False
        End Try

        Return er

    End Function

    ''' <summary>
    ''' Lists one machine's process values as "process_value : mapped_name", read from the first
    ''' table by position rather than by name. Being a Sub, it gives no result, so a failure shows
    ''' only in the log.
    ''' </summary>
    Sub get_process_values_machine_list(ByVal chosen_combobox As ComboBox, ByVal machine_id As String)

        Dim dsGet_process_headings As DataSet
        Dim Han As Integer = 0

        Dim chosen_combobox_local As ComboBox
        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsGet_process_headings = objws.fensavo_get_process_headings(StrCompany_id, StrCompany_key, machine_id)

            ' When no DataSet comes back, the box keeps whatever it held before.
            If dsGet_process_headings IsNot Nothing Then

                chosen_combobox_local = DirectCast(chosen_combobox, ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsGet_process_headings.Tables(0).Rows
                    chosen_combobox_local.Items.Add(dsGet_process_headings.Tables(0).Rows(Han).Item("process_value") & " : " & dsGet_process_headings.Tables(0).Rows(Han).Item("mapped_name"))
                    Han += 1

                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_process_values_machine_list(), " & ex.Message)
        End Try

    End Sub

#End Region

#Region "Edefault functions"

    ''' <summary>
    ''' Returns True only when ds is not Nothing, has at least one table, and that first table has
    ''' at least one row; any further tables are never looked at. A DataSet whose first table is
    ''' empty but whose second has rows gives False. ds is passed ByRef but is not reassigned here.
    ''' </summary>
    Function ds_is_valid(ByRef ds As DataSet) As Boolean

        Try
            If Not IsNothing(ds) Then
                If ds.Tables.Count > 0 Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            ' Any exception is logged and treated the same as an invalid DataSet.
            logg("Errors occurred in ds_is_valid, message : " & ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Fills the box with "shift_code : shift_description" rows from the "object_shifts" table.
    ''' With add_posts set, the raw strings "0" and "999" bracket the shifts: two shifts A and B
    ''' give "0", "A : …", "B : …", "999".
    ''' </summary>
    Sub get_shifts_list(ByVal chosen_combobox As Windows.Forms.ComboBox, Optional ByVal add_posts As Boolean = False)

        Dim dsGet_shifts_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsGet_shifts_list = objws.fensavo_get_shifts(StrCompany_id, StrCompany_key)

            If dsGet_shifts_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                ' Added after the Clear and before the loop, so "0" always sits at index 0.
                If add_posts Then chosen_combobox_local.Items.Add("0")

                For Each Srow As DataRow In dsGet_shifts_list.Tables("object_shifts").Rows
                    chosen_combobox_local.Items.Add(dsGet_shifts_list.Tables("object_shifts").Rows(Han).Item("shift_code") & " : " & dsGet_shifts_list.Tables("object_shifts").Rows(Han).Item("shift_description"))
                    Han += 1
                Next
                ' Added after the loop, so "999" is always the last item.
                If add_posts Then chosen_combobox_local.Items.Add("999")
            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_shifts_list(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Loads KPI groups as "code : description" from the "object_KPI_groups" table. The KPI level,
    ''' type, action and activity loaders below follow the same pattern with their own service
    ''' method and table name. All of them leave the box untouched when the service returns Nothing.
    ''' </summary>
    Sub get_KPI_groups_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsGet_KPI_groups_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsGet_KPI_groups_list = objws.fensavo_get_KPI_groups(StrCompany_id, StrCompany_key)

            If dsGet_KPI_groups_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                ' If this table name is missing from the DataSet, Tables(...) returns Nothing and
                ' the For Each throws. By then the box has already been cleared, and the error is
                ' only logged.
                For Each Srow As DataRow In dsGet_KPI_groups_list.Tables("object_KPI_groups").Rows
                    chosen_combobox_local.Items.Add(dsGet_KPI_groups_list.Tables("object_KPI_groups").Rows(Han).Item("code") & " : " & dsGet_KPI_groups_list.Tables("object_KPI_groups").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_groups_list(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Loads A-level KPI entries from the "object_KPI_A_level" table, using the same code and
    ''' description columns as the groups.
    ''' </summary>
    Sub get_KPI_A_level_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_KPI_A_level_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_KPI_A_level_list = objws.fensavo_get_KPI_A_level(StrCompany_id, StrCompany_key)

            If dsget_KPI_A_level_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_KPI_A_level_list.Tables("object_KPI_A_level").Rows
                    chosen_combobox_local.Items.Add(dsget_KPI_A_level_list.Tables("object_KPI_A_level").Rows(Han).Item("code") & " : " & dsget_KPI_A_level_list.Tables("object_KPI_A_level").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_A_level_list(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Loads B-level KPI entries from the "object_KPI_B_level" table.
    ''' </summary>
    Sub get_KPI_B_level_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_KPI_B_level_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_KPI_B_level_list = objws.fensavo_get_KPI_B_level(StrCompany_id, StrCompany_key)

            If dsget_KPI_B_level_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_KPI_B_level_list.Tables("object_KPI_B_level").Rows
                    chosen_combobox_local.Items.Add(dsget_KPI_B_level_list.Tables("object_KPI_B_level").Rows(Han).Item("code") & " : " & dsget_KPI_B_level_list.Tables("object_KPI_B_level").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_B_level_list(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads C-level KPI entries from the "object_KPI_C_level" table.
    ''' </summary>
    Sub get_KPI_C_level_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_KPI_C_level_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_KPI_C_level_list = objws.fensavo_get_KPI_C_level(StrCompany_id, StrCompany_key)

            If dsget_KPI_C_level_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_KPI_C_level_list.Tables("object_KPI_C_level").Rows
                    chosen_combobox_local.Items.Add(dsget_KPI_C_level_list.Tables("object_KPI_C_level").Rows(Han).Item("code") & " : " & dsget_KPI_C_level_list.Tables("object_KPI_C_level").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_C_level_list(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads stakeholder-level KPI entries from the "object_KPI_stakeholder_level" table.
    ''' </summary>
    Sub get_KPI_stakeholder_level_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_KPI_stakeholder_level_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_KPI_stakeholder_level_list = objws.fensavo_get_KPI_stakeholder_level(StrCompany_id, StrCompany_key)

            If dsget_KPI_stakeholder_level_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_KPI_stakeholder_level_list.Tables("object_KPI_stakeholder_level").Rows
                    chosen_combobox_local.Items.Add(dsget_KPI_stakeholder_level_list.Tables("object_KPI_stakeholder_level").Rows(Han).Item("code") & " : " & dsget_KPI_stakeholder_level_list.Tables("object_KPI_stakeholder_level").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_stakeholder_level_list(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads process-level KPI entries from the "object_KPI_process_level" table.
    ''' </summary>
    Sub get_KPI_process_level_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_KPI_process_level_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_KPI_process_level_list = objws.fensavo_get_KPI_process_level(StrCompany_id, StrCompany_key)

            If dsget_KPI_process_level_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_KPI_process_level_list.Tables("object_KPI_process_level").Rows
                    chosen_combobox_local.Items.Add(dsget_KPI_process_level_list.Tables("object_KPI_process_level").Rows(Han).Item("code") & " : " & dsget_KPI_process_level_list.Tables("object_KPI_process_level").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_process_level_list(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Loads internal activity types through fensavo_get_internal_activity_types from the
    ''' "object_internal_activity_type" table. get_activity_types makes the same call and builds the
    ''' same list.
    ''' </summary>
    Sub get_internal_activities_types(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_internal_activities_types As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_internal_activities_types = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)

            If dsget_internal_activities_types IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_internal_activities_types.Tables("object_internal_activity_type").Rows
                    chosen_combobox_local.Items.Add(dsget_internal_activities_types.Tables("object_internal_activity_type").Rows(Han).Item("code") & " : " & dsget_internal_activities_types.Tables("object_internal_activity_type").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_internal_activities_types(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Fills the box with TextToValue items instead of plain strings, giving part_type_id first and
    ''' part_type_description second. The columns are read from the first table by position. It
    ''' returns True unless an exception was logged.
    ''' </summary>
    Function get_part_type_list(ByVal chosen_combobox As Windows.Forms.ComboBox, Optional ByVal bolAdd_none As Boolean = False) As Object

        Dim dsGet_part_types As DataSet

        Dim chosen_combobox_local As Windows.Forms.ComboBox

        Dim er As Boolean = False
        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsGet_part_types = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)

            If dsGet_part_types IsNot Nothing Then

                chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                If bolAdd_none Then
                    ' Here the none entry goes first, before any part type, with an empty string
                    ' as its first argument; the machine loaders append theirs last instead.
                    chosen_combobox_local.Items.Add(New TextToValue("", tlFensavo.Tl(833)))
                End If

                ' This loop reads columns straight from the loop variable, so no index counter is
                ' kept.
                For Each drow As DataRow In dsGet_part_types.Tables(0).Rows

                    ' A DBNull id becomes -1, which the assignment to a String turns into "-1".
                    ' IIf evaluates both branches, which does no harm here because reading a null
                    ' column returns DBNull rather than throwing.
                    Dim part_type_id As String = IIf(IsDBNull(drow("part_type_id")), -1, drow("part_type_id"))
                    ' A missing description is given the same -1, so the item's text reads "-1".
                    Dim part_type_description As String = IIf(IsDBNull(drow("part_type_description")), -1, drow("part_type_description"))

                    chosen_combobox_local.Items.Add(New TextToValue(part_type_id, part_type_description))

                Next

            End If
            er = True
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_part_type_list(), " & ex.Message)
            er = False
        End Try

        Return er

    End Function


    ''' <summary>
    ''' Loads KPI types from the "object_KPI_types" table.
    ''' </summary>
    Sub get_KPI_types_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_KPI_types_list As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_KPI_types_list = objws.fensavo_get_KPI_types(StrCompany_id, StrCompany_key)

            If dsget_KPI_types_list IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_KPI_types_list.Tables("object_KPI_types").Rows
                    chosen_combobox_local.Items.Add(dsget_KPI_types_list.Tables("object_KPI_types").Rows(Han).Item("code") & " : " & dsget_KPI_types_list.Tables("object_KPI_types").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_KPI_types_list(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Loads internal activity actions from the "object_internal_activity_actions" table.
    ''' </summary>
    Sub get_action_list(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_internal_activity_actions As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_internal_activity_actions = objws.fensavo_get_internal_activity_actions(StrCompany_id, StrCompany_key)

            If dsget_internal_activity_actions IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_internal_activity_actions.Tables("object_internal_activity_actions").Rows
                    chosen_combobox_local.Items.Add(dsget_internal_activity_actions.Tables("object_internal_activity_actions").Rows(Han).Item("code") & " : " & dsget_internal_activity_actions.Tables("object_internal_activity_actions").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_action_list(), " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Builds exactly the list that get_internal_activities_types builds: the same service method,
    ''' the same "object_internal_activity_type" table and the same code and description columns.
    ''' </summary>
    Sub get_activity_types(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_internal_activity_types As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_internal_activity_types = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)

            If dsget_internal_activity_types IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_internal_activity_types.Tables("object_internal_activity_type").Rows
                    chosen_combobox_local.Items.Add(dsget_internal_activity_types.Tables("object_internal_activity_type").Rows(Han).Item("code") & " : " & dsget_internal_activity_types.Tables("object_internal_activity_type").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_activity_types(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads internal activity groups from the "object_internal_activity_group" table.
    ''' </summary>
    Sub get_activity_groups(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_internal_activity_groups As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_internal_activity_groups = objws.fensavo_get_internal_activity_groups(StrCompany_id, StrCompany_key)

            If dsget_internal_activity_groups IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_internal_activity_groups.Tables("object_internal_activity_group").Rows
                    chosen_combobox_local.Items.Add(dsget_internal_activity_groups.Tables("object_internal_activity_group").Rows(Han).Item("code") & " : " & dsget_internal_activity_groups.Tables("object_internal_activity_group").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_activity_groups(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads internal activity schema headers through fensavo_get_internal_activity_schema_head,
    ''' listing each "object_internal_activity_schema_head" row as "code : description".
    ''' </summary>
    Sub get_internal_activities_schema(ByVal chosen_combobox As Windows.Forms.ComboBox)

        Dim dsget_internal_activities_schema As DataSet
        Dim Han As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsget_internal_activities_schema = objws.fensavo_get_internal_activity_schema_head(StrCompany_id, StrCompany_key)

            If dsget_internal_activities_schema IsNot Nothing Then

                Dim chosen_combobox_local = DirectCast(chosen_combobox, Windows.Forms.ComboBox)
                chosen_combobox_local.Items.Clear()

                For Each Srow As DataRow In dsget_internal_activities_schema.Tables("object_internal_activity_schema_head").Rows
                    chosen_combobox_local.Items.Add(dsget_internal_activities_schema.Tables("object_internal_activity_schema_head").Rows(Han).Item("code") & " : " & dsget_internal_activities_schema.Tables("object_internal_activity_schema_head").Rows(Han).Item("description"))
                    Han += 1
                Next

            End If
        Catch ex As Exception
            'Writes an error message. 
            logg("error get_internal_activities_schema(), " & ex.Message)

        End Try

    End Sub


#End Region


End Module
