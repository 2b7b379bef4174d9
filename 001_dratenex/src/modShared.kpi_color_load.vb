' Fills shared module state and combo boxes, either from web service datasets or from fixed colour
' lists. The company routines call objws with StrCompany_id and StrCompany_key. When BolProxy is
' set, objws is first replaced through webservicelocal_proxy. Results go into module-level fields
' (AlDaughters, the mother-company strings) or into a combo box passed in by the caller. The KPI
' colour loaders list the same 21 colours in the same order for three kinds of combo box, and
' translate_KPI_color maps a shown label back to its English colour name. Most routines catch
' exceptions and hand them to logg rather than throwing, so callers see empty lists, unchanged
' state or a False result.
Imports System.Linq
Imports System.Timers
Imports System.Xml.Serialization
Imports DevExpress.Images
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Calculator
Imports DevExpress.XtraPrinting.FileFilters
Imports Google.Apis
Imports Newtonsoft.Json
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports OpcLabs.EasyOpc.UA.Extensions
Imports Okuma.ToolDataSystem.ToolInventorySystem.App_Code.WebServiceApp

Partial Module modShared




    ''' <summary>
    ''' Rebuilds AlDaughters from the object_daughter_companies table, one Daughter per row, in row
    ''' order. If the dataset is Nothing the list ends up empty. An exception part way through
    ''' leaves only the rows added so far.
    ''' </summary>
    Sub get_daughters()
        Try
            Dim dsDaughters As DataSet
            Dim I As Integer
            Dim objDaughter As Daughter


            ' Clearing first means no earlier daughters survive a reload, even when the service
            ' returns nothing.
            AlDaughters.Clear()
            I = 0

            ' With BolProxy set, objws is swapped for a proxy instance before each call. Otherwise
            ' whatever objws already holds is used.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            dsDaughters = objws.fensavo_get_daughter_companies(StrCompany_id, StrCompany_key)

            If Not dsDaughters Is Nothing Then
                ' -- get setup types
                For Each myr As DataRow In dsDaughters.Tables("object_daughter_companies").Rows
                    objDaughter = New Daughter

                    ' Each of the three fields falls back to an empty string on DBNull, so
                    ' Daughter properties never receive DBNull.
                    If Not IsDBNull(dsDaughters.Tables("object_daughter_companies").Rows(I).Item("daughter_company_id")) Then
                        objDaughter.Daughter_id = dsDaughters.Tables("object_daughter_companies").Rows(I).Item("daughter_company_id")
                    Else
                        objDaughter.Daughter_id = ""
                    End If

                    If Not IsDBNull(dsDaughters.Tables("object_daughter_companies").Rows(I).Item("daughter_company_key")) Then
                        objDaughter.Daughter_key = dsDaughters.Tables("object_daughter_companies").Rows(I).Item("daughter_company_key")
                    Else
                        objDaughter.Daughter_key = ""
                    End If

                    If Not IsDBNull(dsDaughters.Tables("object_daughter_companies").Rows(I).Item("company_name")) Then
                        objDaughter.Daughter_description = dsDaughters.Tables("object_daughter_companies").Rows(I).Item("company_name")
                    Else
                        objDaughter.Daughter_description = ""
                    End If

                    AlDaughters.Add(objDaughter)

                    I += 1
                Next
            End If

        Catch ex As Exception
            Call logg("Error get_daughters(), " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' returns mother company info
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub get_mother()
        ' Reads only the first row of object_company into StrMother_company_id,
        ' strMother_company_description and StrMother_company_key. A Nothing dataset leaves all
        ' three with their earlier values. An exception is logged and may leave them partly
        ' updated.
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' get parents company
            Dim dsMother As DataSet

            dsMother = objws.fensavo_get_mother_company(StrCompany_id, StrCompany_key)

            If Not dsMother Is Nothing Then
                Dim I As Integer

                ' -- get setup types
                I = dsMother.Tables("object_company").Rows.Count

                ' With zero rows all three strings are blanked, and Exit Try skips the row reads
                ' that would otherwise fail on Rows(0).
                If I = 0 Then
                    StrMother_company_id = ""
                    strMother_company_description = ""
                    StrMother_company_key = ""
                    Exit Try
                End If

                ' Any rows after the first are ignored.
                If Not IsDBNull(dsMother.Tables("object_company").Rows(0).Item("company_id")) Then
                    StrMother_company_id = dsMother.Tables("object_company").Rows(0).Item("company_id")
                Else
                    StrMother_company_id = ""
                End If

                If Not IsDBNull(dsMother.Tables("object_company").Rows(0).Item("company_name")) Then
                    strMother_company_description = dsMother.Tables("object_company").Rows(0).Item("company_name")
                Else
                    strMother_company_description = ""
                End If

                If Not IsDBNull(dsMother.Tables("object_company").Rows(0).Item("company_key")) Then
                    StrMother_company_key = dsMother.Tables("object_company").Rows(0).Item("company_key")
                Else
                    StrMother_company_key = ""
                End If

            End If


        Catch ex As Exception
            Call logg("Error get_mother(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies one column of the first table, chosen by position, into a new ArrayList in row order.
    ''' For example, a three-row table with index 1 gives three values from the second column.
    ''' DBNull values are copied as they are. There is no Try, so a Nothing dataset or a bad index
    ''' throws to the caller.
    ''' </summary>
    Public Function dataset_to_arraylist(ds As DataSet, index As Integer) As ArrayList
        Dim i As Integer = 0
        dataset_to_arraylist = New ArrayList()

        While (i < ds.Tables(0).Rows.Count)
            dataset_to_arraylist.Add(ds.Tables(0).Rows(i).Item(index))
            i = i + 1
        End While
    End Function
    ''' <summary>
    ''' Same as the index overload but picks the column by name. An unknown name throws to the
    ''' caller.
    ''' </summary>
    Public Function dataset_to_arraylist(ds As DataSet, strField_name As String) As ArrayList
        Dim i As Integer = 0
        dataset_to_arraylist = New ArrayList()

        While (i < ds.Tables(0).Rows.Count)
            dataset_to_arraylist.Add(ds.Tables(0).Rows(i).Item(strField_name))
            i += 1
        End While
    End Function


    ''' <summary>
    ''' Fills a WinForms combo box with one "code : description" entry per setup type. If the
    ''' service returns Nothing, the combo box is not cleared and keeps its old items.
    ''' </summary>
    Sub get_setup_type(chosen_combobox As ComboBox, add_none As Boolean)
        Try
            Dim I As Integer
            Dim dsobject As DataSet

            I = 0

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' get setup type
            dsobject = objws.fensavo_get_setup_types(StrCompany_id, StrCompany_key)

            If Not dsobject Is Nothing Then

                chosen_combobox.Items.Clear()

                If add_none Then
                    ' With add_none, the label for text 580 sits at index 0, so every setup type's
                    ' combo index is one more than its row index.
                    chosen_combobox.Items.Add(tlFensavo.Tl(580))
                End If

                For Each myr As DataRow In dsobject.Tables("object_setup_type").Rows

                    ' For example, code "S1" with description "Turning" becomes the item "S1 :
                    ' Turning". Callers that need the code must split on " : ".
                    chosen_combobox.Items.Add(dsobject.Tables("object_setup_type").Rows(I).Item("code") & " : " & dsobject.Tables("object_setup_type").Rows(I).Item("description"))
                    I = I + 1
                Next

            End If
        Catch ex As Exception
            logg("error get_setup_type(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo box with "code : description" availability levels. It returns True only when
    ''' at least one row was added. The optional "0:" entry alone does not count, so add_zero with
    ''' an empty table leaves one item and returns False.
    ''' </summary>
    Function get_availability_levels(chosen_combobox As ComboBox, Optional add_zero As Boolean = False) As Boolean
        Dim I As Integer
        Dim dsobject As DataSet
        Dim returnvalue As Boolean = False

        Try
            I = 0

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' get setup type
            dsobject = objws.fensavo_get_availability_level_description(StrCompany_id, StrCompany_key)

            ' A Nothing dataset leaves the combo box as it was and returns False.
            If Not dsobject Is Nothing Then
                chosen_combobox.Items.Clear()
                If add_zero Then
                    chosen_combobox.Items.Add("0: " & tlFensavo.Tl(833))
                End If

                For Each myr As DataRow In dsobject.Tables("object_availability_level_description").Rows
                    chosen_combobox.Items.Add(dsobject.Tables("object_availability_level_description").Rows(I).Item("code") & " : " & dsobject.Tables("object_availability_level_description").Rows(I).Item("description"))
                    I = I + 1
                    returnvalue = True

                Next
            End If
        Catch ex As Exception
            Call logg("error get_availability_levels(), " & ex.Message)

        End Try
        Return returnvalue

    End Function
    ''' <summary>
    ''' Removes every character with a code from 0 to 31, which includes tab, CR and LF, using 32
    ''' Replace passes. Codes 32 and above are kept. For example, "A" &amp; vbTab &amp; "B" &amp;
    ''' vbCrLf gives "AB". There is no Try, so a Nothing input throws.
    ''' </summary>
    Public Function strip_control_characters(strString As String) As String
        Dim bracket As Integer
        For bracket = 0 To 31
            strString = strString.Replace(Chr(bracket), "")
        Next

        strip_control_characters = strString
    End Function

    ''' <summary>
    ''' Looks up stop_reason by exact match in arrStop_reason and reads the colour at the same
    ''' position in arrStop_color, so the two arrays must stay parallel. The arrays are loaded on
    ''' first use when arrStop_reason is Nothing. For example, a reason found at index 2 whose
    ''' colour is "Blue" returns choose_chart_color("Blue").
    ''' </summary>
    Public Function get_stop_reason_color(stop_reason As String) As Color

        If IsNothing(arrStop_reason) Then
            Call load_stop_reason_array("", "")
        End If

        Dim index As Integer
        Dim str_translated_color As String
        index = Array.IndexOf(arrStop_reason, stop_reason)

        ' A stop reason that is not in the array returns red rather than failing.
        If index = -1 Then
            get_stop_reason_color = Color.Red
        Else
            ' -- stopreason is known
            str_translated_color = arrStop_color(index)
            Select Case str_translated_color
                ' "" and "Automatic" are the values the TextToValue colour list below stores for
                ' its none and automatic entries, so both fall back to red instead of being passed
                ' to choose_chart_color.
                Case "", "Automatic"
                    get_stop_reason_color = Color.Red
                Case Else
                    get_stop_reason_color = choose_chart_color(str_translated_color)
            End Select


        End If
    End Function
    ''' <summary>
    ''' Multiplies by 60, so 1.5 hours gives 90 minutes. Double overflow yields Infinity rather than
    ''' an exception.
    ''' </summary>
    Public Function get_mins_from_hours(dblHours As Double) As Double
        Try

            get_mins_from_hours = (dblHours * 60)
        Catch ex As Exception
            Call logg("Errors occurred in get_mins_from_hours, message : " & ex.Message)
            get_mins_from_hours = 0
        End Try

    End Function
    ''' <summary>
    ''' Sends one scrap record to the service and returns True only if the reply is "OK", ignoring
    ''' case. Any exception, including CDbl failing on a non-numeric scrap_quantity, is logged. The
    ''' function then ends without a Return, so it yields the Boolean default, False.
    ''' </summary>
    Public Function send_scrap_reason_to_WS(card_no As String, scrap_reason As String, scrap_quantity As String, trans_time As String, scrap_note As String, strMachine_id As String, Optional bolAssign_p_order As Boolean = False) As Boolean
        Dim strRet As String = ""
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' The 20-second timeout, in milliseconds, stays set on this objws instance for later
            ' calls that use it.
            objws.Timeout = 20000
            ' A Nothing employee is replaced by an empty string in the shared field itself, not
            ' just for this call.
            If StrEmployee Is Nothing Then
                StrEmployee = ""

            End If
            ' CDbl reads scrap_quantity using the current culture, so the decimal separator the
            ' quantity is written with must match the machine's settings.
            strRet = objws.fensavo_receive_scrap_15_2_161(StrCompany_id, StrCompany_key, strMachine_id, trans_time, card_no, scrap_reason, CDbl(scrap_quantity), scrap_note, StrEmployee, Nothing, False, bolAssign_p_order)


            ' UCase makes "ok" and "Ok" count as success. Any other reply, including an empty one,
            ' is logged with its text and returns False.
            If UCase(strRet) <> "OK" Then

                Call logg("error on save scrap " & strRet)
                Return False
            Else
                Return True

            End If

        Catch ex As Exception
            Call logg("Error send_scrap_reason_to_WS(), " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Loads the DevExpress repository combo with TextToValue items, each pairing an English colour
    ''' name with its translated label. The 21 colours follow the same order as the other two
    ''' overloads and translate_KPI_color. No none or automatic entries are added here.
    ''' </summary>
    Function load_KPI_color(combo_box As DevExpress.XtraEditors.Repository.RepositoryItemComboBox) As Boolean
        Dim returnValue As Boolean = False
        Try

            combo_box.Items.Clear()

            combo_box.Items.Add(New TextToValue("Black", tlFensavo.Tl(1118)))
            combo_box.Items.Add(New TextToValue("Gray", tlFensavo.Tl(1126)))
            combo_box.Items.Add(New TextToValue("LightGray", tlFensavo.Tl(1135)))
            combo_box.Items.Add(New TextToValue("DarkBlue", tlFensavo.Tl(1136)))
            combo_box.Items.Add(New TextToValue("Blue", tlFensavo.Tl(1120)))
            combo_box.Items.Add(New TextToValue("LightBlue", tlFensavo.Tl(1137)))
            combo_box.Items.Add(New TextToValue("DarkGreen", tlFensavo.Tl(1138)))
            combo_box.Items.Add(New TextToValue("Green", tlFensavo.Tl(1121)))
            combo_box.Items.Add(New TextToValue("LightGreen", tlFensavo.Tl(1139)))
            combo_box.Items.Add(New TextToValue("Lavender", tlFensavo.Tl(1140)))
            combo_box.Items.Add(New TextToValue("Purple", tlFensavo.Tl(1124)))
            combo_box.Items.Add(New TextToValue("Pink", tlFensavo.Tl(1127)))
            combo_box.Items.Add(New TextToValue("DarkRed", tlFensavo.Tl(1141)))

            combo_box.Items.Add(New TextToValue("Red", tlFensavo.Tl(1122)))
            combo_box.Items.Add(New TextToValue("Orange", tlFensavo.Tl(1125)))
            combo_box.Items.Add(New TextToValue("DarkOrange", tlFensavo.Tl(1142)))
            combo_box.Items.Add(New TextToValue("Yellow", tlFensavo.Tl(1119)))
            combo_box.Items.Add(New TextToValue("LightYellow", tlFensavo.Tl(1143)))
            combo_box.Items.Add(New TextToValue("Brown", tlFensavo.Tl(1123)))
            combo_box.Items.Add(New TextToValue("Beige", tlFensavo.Tl(1144)))
            combo_box.Items.Add(New TextToValue("White", tlFensavo.Tl(1145)))

            returnValue = True
        Catch ex As Exception
            Call logg("Errors occurred in load_KPI_color, message : " & ex.Message)
            returnValue = False
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' The plain WinForms combo gets translated labels only. The English name for a chosen item has
    ''' to be recovered with translate_KPI_color.
    ''' </summary>
    Function load_KPI_color(combo_box As ComboBox) As Boolean
        Dim returnValue As Boolean = False
        Try

            combo_box.Items.Clear()

            combo_box.Items.Add(tlFensavo.Tl(1118))
            combo_box.Items.Add(tlFensavo.Tl(1126))
            combo_box.Items.Add(tlFensavo.Tl(1135))
            combo_box.Items.Add(tlFensavo.Tl(1136))
            combo_box.Items.Add(tlFensavo.Tl(1120))
            combo_box.Items.Add(tlFensavo.Tl(1137))
            combo_box.Items.Add(tlFensavo.Tl(1138))
            combo_box.Items.Add(tlFensavo.Tl(1121))
            combo_box.Items.Add(tlFensavo.Tl(1139))
            combo_box.Items.Add(tlFensavo.Tl(1140))
            combo_box.Items.Add(tlFensavo.Tl(1124))
            combo_box.Items.Add(tlFensavo.Tl(1127))
            combo_box.Items.Add(tlFensavo.Tl(1141))

            combo_box.Items.Add(tlFensavo.Tl(1122))
            combo_box.Items.Add(tlFensavo.Tl(1125))
            combo_box.Items.Add(tlFensavo.Tl(1142))
            combo_box.Items.Add(tlFensavo.Tl(1119))
            combo_box.Items.Add(tlFensavo.Tl(1143))
            combo_box.Items.Add(tlFensavo.Tl(1123))
            combo_box.Items.Add(tlFensavo.Tl(1144))
            combo_box.Items.Add(tlFensavo.Tl(1145))

            returnValue = True
        Catch ex As Exception
            Call logg("Errors occurred in load_KPI_color, message : " & ex.Message)
            returnValue = False
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Maps a translated colour label back to its English name by comparing against the same Tl
    ''' text ids the loaders use. For example, whatever text Tl(1119) returns maps back to "Yellow".
    ''' Select Case takes the first matching Case, so if two ids translate to the same text, the
    ''' earlier colour wins.
    ''' </summary>
    Function translate_KPI_color(translated_color As String) As String
        Try

            Select Case translated_color
                Case tlFensavo.Tl(1118)

                    translate_KPI_color = "Black"
                    Exit Try
                Case tlFensavo.Tl(1126)

                    translate_KPI_color = "Gray"
                    Exit Try
                Case tlFensavo.Tl(1135)

                    translate_KPI_color = "LightGray"
                    Exit Try
                Case tlFensavo.Tl(1136)

                    translate_KPI_color = "DarkBlue"
                    Exit Try
                Case tlFensavo.Tl(1120)

                    translate_KPI_color = "Blue"
                    Exit Try
                Case tlFensavo.Tl(1137)

                    translate_KPI_color = "LightBlue"
                    Exit Try
                Case tlFensavo.Tl(1138)

                    translate_KPI_color = "DarkGreen"
                    Exit Try
                Case tlFensavo.Tl(1121)

                    translate_KPI_color = "Green"
                    Exit Try
                Case tlFensavo.Tl(1139)

                    translate_KPI_color = "LightGreen"
                    Exit Try
                Case tlFensavo.Tl(1140)

                    translate_KPI_color = "Lavender"
                    Exit Try
                Case tlFensavo.Tl(1124)

                    translate_KPI_color = "Purple"
                    Exit Try
                Case tlFensavo.Tl(1127)

                    translate_KPI_color = "Pink"
                    Exit Try
                Case tlFensavo.Tl(1141)

                    translate_KPI_color = "DarkRed"
                    Exit Try
                Case tlFensavo.Tl(1122)

                    translate_KPI_color = "Red"
                    Exit Try
                Case tlFensavo.Tl(1125)

                    translate_KPI_color = "Orange"
                    Exit Try
                Case tlFensavo.Tl(1142)

                    translate_KPI_color = "DarkOrange"
                    Exit Try
                Case tlFensavo.Tl(1119)

                    translate_KPI_color = "Yellow"
                    Exit Try
                Case tlFensavo.Tl(1143)

                    translate_KPI_color = "LightYellow"
                    Exit Try
                Case tlFensavo.Tl(1123)

                    translate_KPI_color = "Brown"
                    Exit Try
                Case tlFensavo.Tl(1144)

                    translate_KPI_color = "Beige"
                    Exit Try
                Case tlFensavo.Tl(1145)

                    translate_KPI_color = "White"
                    Exit Try
                ' Text that matches no label, such as the none or automatic labels or a name
                ' already in English, is returned unchanged.
                Case Else

                    translate_KPI_color = translated_color
            End Select
        Catch ex As Exception
            ' On an exception, for example from Tl, the input is also returned unchanged, just as
            ' when nothing matches.
            Call logg("Errors occurred in load_KPI_color, message : " & ex.Message)
            translate_KPI_color = translated_color
        End Try
    End Function

    ''' <summary>
    ''' Loads a ComboBoxEdit in one of two modes. With text_to_value False it adds plain labels,
    ''' which translate_KPI_color turns back into English names. With text_to_value True it adds
    ''' TextToValue pairs that carry the English name directly. Optional entries come first, none
    ''' and then automatic, so with both flags set Black lands at index 2 instead of 0.
    ''' </summary>
    Function load_KPI_color(combo_box As DevExpress.XtraEditors.ComboBoxEdit, Optional text_to_value As Boolean = False,
                            Optional automatic As Boolean = False, Optional add_none As Boolean = False) As Boolean
        Dim returnValue As Boolean = False
        Try
            ' Both branches clear the items first, so calling again replaces the list rather than
            ' appending to it.
            If text_to_value = False Then
                combo_box.Properties.Items.Clear()

                If add_none Then
                    combo_box.Properties.Items.Add(tlFensavo.Tl(580))
                End If
                If automatic Then
                    combo_box.Properties.Items.Add(tlFensavo.Tl(1167))
                End If

                combo_box.Properties.Items.Add(tlFensavo.Tl(1118))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1126))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1135))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1136))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1120))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1137))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1138))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1121))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1139))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1140))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1124))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1127))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1141))

                combo_box.Properties.Items.Add(tlFensavo.Tl(1122))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1125))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1142))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1119))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1143))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1123))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1144))
                combo_box.Properties.Items.Add(tlFensavo.Tl(1145))
                returnValue = True
            Else
                combo_box.Properties.Items.Clear()

                If add_none Then
                    ' The none entry's value is an empty string and the automatic entry's value is
                    ' "Automatic". get_stop_reason_color treats both as red.
                    combo_box.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(580)))
                End If
                If automatic Then
                    combo_box.Properties.Items.Add(New TextToValue("Automatic", tlFensavo.Tl(1167)))
                End If

                combo_box.Properties.Items.Add(New TextToValue("Black", tlFensavo.Tl(1118)))
                combo_box.Properties.Items.Add(New TextToValue("Gray", tlFensavo.Tl(1126)))
                combo_box.Properties.Items.Add(New TextToValue("LightGray", tlFensavo.Tl(1135)))
                combo_box.Properties.Items.Add(New TextToValue("DarkBlue", tlFensavo.Tl(1136)))
                combo_box.Properties.Items.Add(New TextToValue("Blue", tlFensavo.Tl(1120)))
                combo_box.Properties.Items.Add(New TextToValue("LightBlue", tlFensavo.Tl(1137)))
                combo_box.Properties.Items.Add(New TextToValue("DarkGreen", tlFensavo.Tl(1138)))
                combo_box.Properties.Items.Add(New TextToValue("Green", tlFensavo.Tl(1121)))
                combo_box.Properties.Items.Add(New TextToValue("LightGreen", tlFensavo.Tl(1139)))
                combo_box.Properties.Items.Add(New TextToValue("Lavender", tlFensavo.Tl(1140)))
                combo_box.Properties.Items.Add(New TextToValue("Purple", tlFensavo.Tl(1124)))
                combo_box.Properties.Items.Add(New TextToValue("Pink", tlFensavo.Tl(1127)))
                combo_box.Properties.Items.Add(New TextToValue("DarkRed", tlFensavo.Tl(1141)))

                combo_box.Properties.Items.Add(New TextToValue("Red", tlFensavo.Tl(1122)))
                combo_box.Properties.Items.Add(New TextToValue("Orange", tlFensavo.Tl(1125)))
                combo_box.Properties.Items.Add(New TextToValue("DarkOrange", tlFensavo.Tl(1142)))
                combo_box.Properties.Items.Add(New TextToValue("Yellow", tlFensavo.Tl(1119)))
                combo_box.Properties.Items.Add(New TextToValue("LightYellow", tlFensavo.Tl(1143)))
                combo_box.Properties.Items.Add(New TextToValue("Brown", tlFensavo.Tl(1123)))
                combo_box.Properties.Items.Add(New TextToValue("Beige", tlFensavo.Tl(1144)))
                combo_box.Properties.Items.Add(New TextToValue("White", tlFensavo.Tl(1145)))
                returnValue = True
            End If
        Catch ex As Exception
            Call logg("Errors occurred in load_KPI_color, message : " & ex.Message)
            returnValue = False
        End Try
        Return returnValue
    End Function

End Module
