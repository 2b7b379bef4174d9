' Helpers that move "code : description" text between WinForms and DevExpress list controls and
' plain strings, and load shared image, KPI and priority data into module-level arrays. Fill
' routines build items as "id : description" or "code : description", which the get_value_*
' functions split at the first colon and the choose_* routines match again by the part before the
' divider. Lookup data comes from frmclient.AlTools or from the objws web service, which is
' swapped for webservicelocal_proxy() first when BolProxy is set. Images load from an "images"
' folder under the current working directory, so that directory must be the program folder at call
' time. Failures are passed to logg rather than raised.
Imports System.IO
Imports Newtonsoft.Json
Imports System.Linq
Imports MQTTnet
Imports MQTTnet.Server
Imports System.Net.Mail
Imports System.Web.Services.Protocols
Partial Module modShared









    ''' <summary>
    ''' Returns the trimmed text before the first colon, so "12 : Lathe" gives "12". "" and "All"
    ''' return "". A string with no colon, or one that starts with a colon, also returns "". Nothing
    ''' matches the "" case, because VB string comparison treats it as empty.
    ''' </summary>
    Public Function get_value_in_string(ByVal strText As String) As String
        Dim CurrentIndex As Integer
        Dim strSubText As String
        Dim newSubText As String
        get_value_in_string = ""
        strSubText = strText
        Select Case strSubText
            Case "", "All"
            Case Else
                ' InStr is 1-based and gives 0 when there is no colon. Subtracting 1 turns it into
                ' the length of the prefix, so no colon gives -1 and a leading colon gives 0, and
                ' both fail the test below.
                CurrentIndex = InStr(strSubText, ":") - 1
                If CurrentIndex > 0 Then
                    newSubText = Trim(Microsoft.VisualBasic.Left(strSubText, CurrentIndex))
                    get_value_in_string = newSubText
                Else
                    get_value_in_string = ""
                End If
        End Select
    End Function

    ''' <summary>
    ''' Counterpart of get_value_in_string that returns the trimmed text after the first colon.
    ''' Unlike the prefix version, a colon in the first position is accepted, so ":x" gives "x".
    ''' </summary>
    Public Function get_value_in_string_end(ByVal strText As String) As String
        Dim CurrentIndex As Integer
        Dim strSubText As String
        Dim newSubText As String
        get_value_in_string_end = ""
        strSubText = strText
        Select Case strSubText
            Case "", "All"
            Case Else
                CurrentIndex = InStr(strSubText, ":")
                If CurrentIndex > 0 Then
                    ' Worked example: "12 : Lathe" has length 10 and its colon at position 4, so
                    ' Right takes 6 characters, " Lathe", which trims to "Lathe".
                    newSubText = Trim(Microsoft.VisualBasic.Right(strSubText, strText.Length - CurrentIndex))
                    get_value_in_string_end = newSubText
                Else
                    get_value_in_string_end = ""
                End If
        End Select
    End Function

    ''' <summary>
    ''' Same prefix extraction as get_value_in_string, but on the combo box's current text. The
    ''' result is also "" when the box has no items, even if text was typed into it.
    ''' </summary>
    Public Function get_value_in_combobox(ByVal chosen_combo_box As ComboBox) As String
        Dim CurrentIndex As Integer
        Dim strSubText As String
        Dim strText As String
        Dim newSubText As String
        get_value_in_combobox = ""
        strText = chosen_combo_box.Text
        Select Case strText
            Case "", "All"
                get_value_in_combobox = ""
            Case Else
                ' With no items there is nothing to look up, so the default "" set above is
                ' returned.
                If chosen_combo_box.Items.Count <= 0 Then

                Else
                    strText = chosen_combo_box.Text
                    strSubText = strText
                    CurrentIndex = InStr(strSubText, ":") - 1
                    If CurrentIndex > 0 Then
                        newSubText = Trim(Microsoft.VisualBasic.Left(strSubText, CurrentIndex))
                        get_value_in_combobox = newSubText
                    Else
                        get_value_in_combobox = ""
                    End If
                End If
        End Select
    End Function

    ''' <summary>
    ''' Returns the part after the first colon of the combo box text, with the same "", "All" and
    ''' empty-list rules as get_value_in_combobox.
    ''' </summary>
    Public Function get_value_in_combobox_end(ByVal chosen_combo_box As ComboBox) As String
        Dim CurrentIndex As Integer
        Dim strSubText As String
        Dim strText As String
        Dim newSubText As String
        get_value_in_combobox_end = ""
        strText = chosen_combo_box.Text
        Select Case strText
            Case "", "All"
                get_value_in_combobox_end = ""
            Case Else
                If chosen_combo_box.Items.Count <= 0 Then

                Else
                    strText = chosen_combo_box.Text

                    strSubText = strText
                    ' Here the raw 1-based colon position is kept, because Right needs the count
                    ' of characters after it: length minus position.
                    CurrentIndex = InStr(strSubText, ":")
                    If CurrentIndex > 0 Then
                        newSubText = Trim(Microsoft.VisualBasic.Right(strSubText, strText.Length - CurrentIndex))
                        get_value_in_combobox_end = newSubText
                    Else
                        get_value_in_combobox_end = ""
                    End If
                End If
        End Select
    End Function

    ''' <summary>
    ''' Selects the item whose full text equals chosen_value. An item whose prefix before a colon is
    ''' "All" is also selected when the scan reaches it first, so an "All : ..." entry placed
    ''' earlier wins over a later exact match. If nothing matches, the selection stays cleared.
    ''' </summary>
    Public Sub choose_value_in_combobox(ByVal chosen_combo_box As ComboBox, ByVal chosen_value As String)
        Dim i As Integer
        Dim ListBoxItemCount As Integer
        Dim intX As Integer
        Dim strKeyWord As String
        ' The selection is cleared first so that a value with no match leaves nothing selected
        ' instead of the previous choice.
        chosen_combo_box.SelectedIndex = -1
        ListBoxItemCount = chosen_combo_box.Items.Count
        If ListBoxItemCount <= 0 Then

        Else
            For i = 0 To ListBoxItemCount - 1
                strKeyWord = chosen_combo_box.Items(i).ToString
                If strKeyWord = chosen_value Then
                    chosen_combo_box.SelectedIndex = i
                    Exit For
                End If
                ' InStr returns 0 when the item has no colon, so intX is -1 and the "All" check is
                ' skipped. A leading colon gives an empty prefix that never equals "All".
                intX = InStr(strKeyWord, ":") - 1
                If intX <> -1 Then
                    strKeyWord = Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Left(strKeyWord, intX))
                    If strKeyWord = "All" Then
                        chosen_combo_box.SelectedIndex = i
                        Exit For
                    End If
                End If
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Selects the first item whose trimmed text before the first occurrence of divider equals
    ''' choosen_value. Items without the divider are never selected, and whole-item equality is not
    ''' tested. With no match the box is left with SelectedIndex -1.
    ''' </summary>
    Public Sub choose_value_in_combobox_dual_data(ByVal chosen_combo_box As ComboBox, ByVal choosen_value As String, divider As String)
        Dim i As Integer
        Dim ListBoxItemCount As Integer
        Dim intX As Integer
        Dim strKeyWord As String
        chosen_combo_box.SelectedIndex = -1
        ListBoxItemCount = chosen_combo_box.Items.Count
        If ListBoxItemCount <= 0 Then

        Else
            For i = 0 To ListBoxItemCount - 1
                strKeyWord = chosen_combo_box.Items(i).ToString

                ' Same position arithmetic as choose_value_in_combobox: -1 means the divider is
                ' absent. For example, "12 - Lathe" with divider " - " gives intX 2 and the prefix
                ' "12".
                intX = InStr(strKeyWord, divider) - 1
                If intX <> -1 Then
                    strKeyWord = Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Left(strKeyWord, intX))
                    If strKeyWord = choosen_value Then
                        chosen_combo_box.SelectedIndex = i
                        Exit For
                    End If
                End If
            Next i
        End If
    End Sub

    ''' <summary>
    ''' DevExpress ComboBoxEdit version of choose_value_in_combobox_dual_data. It follows the same
    ''' first-match prefix rule but reads the items through Properties.Items.
    ''' </summary>
    Public Sub choose_value_in_dx_combobox_dual_data(ByVal chosen_combo_box As DevExpress.XtraEditors.ComboBoxEdit, ByVal choosen_value As String, divider As String)
        Dim i As Integer
        Dim ListBoxItemCount As Integer
        Dim intX As Integer
        Dim strKeyWord As String
        chosen_combo_box.SelectedIndex = -1
        ListBoxItemCount = chosen_combo_box.Properties.Items.Count
        If ListBoxItemCount <= 0 Then

        Else
            For i = 0 To ListBoxItemCount - 1
                strKeyWord = chosen_combo_box.Properties.Items(i).ToString

                intX = InStr(strKeyWord, divider) - 1
                If intX <> -1 Then
                    strKeyWord = Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Left(strKeyWord, intX))
                    If strKeyWord = choosen_value Then
                        chosen_combo_box.SelectedIndex = i
                        Exit For
                    End If
                End If
            Next i
        End If
    End Sub

    ''' <summary>
    ''' FindString returns the index of the first item that starts with the value, ignoring case, or
    ''' -1. So a partial value such as "12" selects "12 : Lathe", but it also selects "120 : ..." if
    ''' that item comes first. No match clears the selection. Exceptions are logged, not raised.
    ''' </summary>
    Public Sub select_value_in_combobox(ByVal chosen_combo_box As ComboBox, ByVal choosen_value As String)
        Try
            chosen_combo_box.SelectedIndex = chosen_combo_box.FindString(choosen_value)
        Catch ex As Exception
            logg("Errors occurred in choose_value_in_combobox, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' ListBox version of get_value_in_combobox. ListBox.Text is the text of the selected item, so
    ''' this returns the code of the current selection, or "" for none, "All" or an empty list.
    ''' </summary>
    Public Function get_value_in_list_box(ByVal chosen_list_box As ListBox) As String
        Dim CurrentIndex As Integer
        Dim strSubText As String
        Dim strText As String
        Dim newSubText As String
        get_value_in_list_box = ""
        strText = chosen_list_box.Text
        Select Case strText
            Case "", "All"
                get_value_in_list_box = ""
            Case Else
                If chosen_list_box.Items.Count <= 0 Then

                Else
                    strText = chosen_list_box.Text
                    strSubText = strText
                    CurrentIndex = InStr(strSubText, ":") - 1
                    If CurrentIndex > 0 Then
                        newSubText = Trim(Microsoft.VisualBasic.Left(strSubText, CurrentIndex))
                        get_value_in_list_box = newSubText
                    Else
                        get_value_in_list_box = ""
                    End If
                End If
        End Select
    End Function

    ''' <summary>
    ''' ListBox version of get_value_in_combobox_end, returning the trimmed text after the first
    ''' colon of the selected item.
    ''' </summary>
    Public Function get_value_in_list_box_end(ByVal chosen_list_box As ListBox) As String
        Dim CurrentIndex As Integer
        Dim strSubText As String
        Dim strText As String
        Dim newSubText As String
        get_value_in_list_box_end = ""
        strText = chosen_list_box.Text
        Select Case strText
            Case "", "All"
                get_value_in_list_box_end = ""
            Case Else
                If chosen_list_box.Items.Count <= 0 Then

                Else
                    strText = chosen_list_box.Text
                    strSubText = strText
                    CurrentIndex = InStr(strSubText, ":")
                    If CurrentIndex > 0 Then
                        newSubText = Trim(Microsoft.VisualBasic.Right(strSubText, strText.Length - CurrentIndex))
                        get_value_in_list_box_end = newSubText
                    Else
                        get_value_in_list_box_end = ""
                    End If
                End If
        End Select
    End Function


    ''' <summary>
    ''' Rebuilds imgPriority and strImage as parallel arrays, with one entry per "priority_*" file:
    ''' the image at index n belongs to the file name at index n. The order is whatever
    ''' Directory.GetFiles returns.
    ''' </summary>
    Public Sub load_machine_priority_image()

        Dim n As Integer
        Dim strFileName As String
        Dim strImagefolder As String

        strImagefolder = Directory.GetCurrentDirectory.ToString & "\images\"
        n = 0
        Try
            ' When the folder is missing, the arrays are not reset and keep whatever they held
            ' before.
            If System.IO.Directory.Exists(strImagefolder) Then

                Dim files As String() = Directory.GetFiles(strImagefolder, "priority_*")
                ' ReDim to -1 makes both arrays zero-length, so each file can grow them by one
                ' with UBound + 1.
                ReDim imgPriority(-1)
                ReDim strImage(-1)
                For Each filePath As String In files
                    ' Both arrays are grown before the image is read. If Image.FromFile throws,
                    ' the loop stops with a final slot that holds Nothing, and the error is
                    ' logged.
                    ReDim Preserve imgPriority(UBound(imgPriority) + 1)
                    ReDim Preserve strImage(UBound(strImage) + 1)
                    strFileName = System.IO.Path.GetFileName(filePath)
                    imgPriority(n) = Image.FromFile(filePath)
                    strImage(n) = strFileName
                    n = n + 1
                Next

            End If
        Catch ex As Exception
            logg("Error load_machine_priority_image, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the company's priority list from the web service into four parallel arrays indexed by
    ''' row: code, description, symbol file name and image. A row with no symbol, or whose image
    ''' cannot be read, keeps a Nothing image. A missing folder or an unreadable file does not stop
    ''' the other rows.
    ''' </summary>
    Public Sub load_machine_priority_image_company()

        Dim n As Integer
        Dim strFileName As String
        Dim strImagefolder As String
        Dim dsPriority As DataSet
        n = 0
        ' No trailing separator is added here; the image path below appends "\images\" itself.
        strImagefolder = Directory.GetCurrentDirectory.ToString
        Try

            ' objws is replaced with a new proxy instance before use whenever BolProxy is True.
            If BolProxy = True Then objws = webservicelocal_proxy()
            dsPriority = objws.fensavo_get_machine_priority(StrCompany_id, StrCompany_key)
            If dsPriority IsNot Nothing Then
                Dim rowcount = dsPriority.Tables("object_machine_priority").Rows.Count
                ' Sizing to rowcount - 1 gives exactly one slot per row, and zero rows give empty
                ' arrays. If dsPriority is Nothing, the previous arrays are kept.
                ReDim strImage_company(rowcount - 1)
                ReDim imgPriority_company(rowcount - 1)
                ReDim strPriority_description(rowcount - 1)
                ReDim strPriority_code(rowcount - 1)
                ' The row variable is not used. Each row is read as Rows(n), so n must be advanced
                ' once per pass to stay aligned with the loop.
                For Each row As DataRow In dsPriority.Tables("object_machine_priority").Rows
                    If Not IsDBNull(dsPriority.Tables("object_machine_priority").Rows(n)("symbol")) Then
                        strFileName = dsPriority.Tables("object_machine_priority").Rows(n)("symbol")
                    Else
                        strFileName = ""
                    End If
                    If Not IsDBNull(dsPriority.Tables("object_machine_priority").Rows(n)("code")) Then
                        strPriority_code(n) = dsPriority.Tables("object_machine_priority").Rows(n)("code")
                    Else
                        strPriority_code(n) = ""
                    End If
                    If Not IsDBNull(dsPriority.Tables("object_machine_priority").Rows(n)("description")) Then
                        strPriority_description(n) = dsPriority.Tables("object_machine_priority").Rows(n)("description")
                    Else
                        strPriority_description(n) = ""
                    End If
                    ' This inner Try keeps one failed image from ending the loop. The file name is
                    ' still recorded while imgPriority_company(n) stays Nothing, so callers should
                    ' check the image, not the name, before drawing.
                    Try
                        If strFileName <> "" Then
                            imgPriority_company(n) = Image.FromFile(strImagefolder & "\images\" & strFileName)
                            strImage_company(n) = strFileName
                        End If
                    Catch ex As Exception
                        strImage_company(n) = strFileName
                    End Try


                    n = n + 1
                Next
            End If
        Catch ex As Exception
            logg("Error load_machine_priority_image_company, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub


    ''' <summary>
    ''' Fills slots 0 to 2 of imgKPI, strImage_KPI and strImage_KPI_name with the 256-pixel green,
    ''' yellow and red traffic lights. The slot number is the status order that callers index by.
    ''' The arrays are not resized here, so they must already reach index 2.
    ''' </summary>
    Public Sub load_KPI_image_256()


        Dim strFilePath As String
        Dim strImagefolder As String

        strImagefolder = Directory.GetCurrentDirectory.ToString & "\images\"
        Try
            If System.IO.Directory.Exists(strImagefolder) Then

                ' strImage_KPI keeps the full path, while strImage_KPI_name keeps a size-free
                ' name. That way the 256 and 16 loaders give the same names for the same slots.
                strFilePath = strImagefolder & "trafficlight_green_256_256.png"
                imgKPI(0) = Image.FromFile(strFilePath)
                strImage_KPI(0) = strFilePath
                strImage_KPI_name(0) = "trafficlight_green"

                strFilePath = strImagefolder & "trafficlight_yellow_256_256.png"
                imgKPI(1) = Image.FromFile(strFilePath)
                strImage_KPI(1) = strFilePath
                strImage_KPI_name(1) = "trafficlight_yellow"

                strFilePath = strImagefolder & "trafficlight_red_256_256.png"
                imgKPI(2) = Image.FromFile(strFilePath)
                strImage_KPI(2) = strFilePath
                strImage_KPI_name(2) = "trafficlight_red"

            End If
        Catch ex As Exception
            logg("Error load_KPI_image_256, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the same three KPI slots with 16-pixel images, in the "trafficlight" or "shape" style,
    ''' using the same green, yellow, red order as load_KPI_image_256. Any other symbol_type leaves
    ''' the arrays as they were.
    ''' </summary>
    Public Sub load_KPI_image_16(symbol_type As String)

        Dim strFilePath As String
        Dim strImagefolder As String

        strImagefolder = Directory.GetCurrentDirectory.ToString & "\images\"
        Try
            If System.IO.Directory.Exists(strImagefolder) Then
                ' Whichever loader runs last decides which images sit in imgKPI. Loaders share the
                ' slots, so calling this after load_KPI_image_256 replaces the large images.
                If symbol_type = "trafficlight" Then
                    strFilePath = strImagefolder & "trafficlight_green_16_16.png"
                    imgKPI(0) = Image.FromFile(strFilePath)
                    strImage_KPI(0) = strFilePath
                    strImage_KPI_name(0) = "trafficlight_green"

                    strFilePath = strImagefolder & "trafficlight_yellow_16_16.png"
                    imgKPI(1) = Image.FromFile(strFilePath)
                    strImage_KPI(1) = strFilePath
                    strImage_KPI_name(1) = "trafficlight_yellow"

                    strFilePath = strImagefolder & "trafficlight_red_16_16.png"
                    imgKPI(2) = Image.FromFile(strFilePath)
                    strImage_KPI(2) = strFilePath
                    strImage_KPI_name(2) = "trafficlight_red"

                ElseIf symbol_type = "shape" Then
                    strFilePath = strImagefolder & "shape_green_16_16.png"
                    imgKPI(0) = Image.FromFile(strFilePath)
                    strImage_KPI(0) = strFilePath
                    strImage_KPI_name(0) = "shape_green"

                    strFilePath = strImagefolder & "shape_yellow_16_16.png"
                    imgKPI(1) = Image.FromFile(strFilePath)
                    strImage_KPI(1) = strFilePath
                    strImage_KPI_name(1) = "shape_yellow"

                    strFilePath = strImagefolder & "shape_red_16_16.png"
                    imgKPI(2) = Image.FromFile(strFilePath)
                    strImage_KPI(2) = strFilePath
                    strImage_KPI_name(2) = "shape_red"

                End If
            End If
        Catch ex As Exception
            logg("Error load_KPI_image_16, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Loads both 16-pixel styles at once into separate _all arrays, so they do not disturb imgKPI.
    ''' Slots 0 to 2 hold the traffic lights and 3 to 5 the shapes, each in green, yellow, red
    ''' order. The arrays must already reach index 5.
    ''' </summary>
    Public Sub load_KPI_image_16_all()


        Dim strFilePath As String
        Dim strImagefolder As String

        strImagefolder = Directory.GetCurrentDirectory.ToString & "\images\"
        Try
            If System.IO.Directory.Exists(strImagefolder) Then

                strFilePath = strImagefolder & "trafficlight_green_16_16.png"
                imgKPI_all(0) = Image.FromFile(strFilePath)
                strImage_KPI_all(0) = strFilePath
                strImage_KPI_name_all(0) = "trafficlight_green"

                strFilePath = strImagefolder & "trafficlight_yellow_16_16.png"
                imgKPI_all(1) = Image.FromFile(strFilePath)
                strImage_KPI_all(1) = strFilePath
                strImage_KPI_name_all(1) = "trafficlight_yellow"

                strFilePath = strImagefolder & "trafficlight_red_16_16.png"
                imgKPI_all(2) = Image.FromFile(strFilePath)
                strImage_KPI_all(2) = strFilePath
                strImage_KPI_name_all(2) = "trafficlight_red"

                ' A shape slot is its traffic-light slot plus 3. For example, yellow is 1 for the
                ' traffic light and 4 for the shape.
                strFilePath = strImagefolder & "shape_green_16_16.png"
                imgKPI_all(3) = Image.FromFile(strFilePath)
                strImage_KPI_all(3) = strFilePath
                strImage_KPI_name_all(3) = "shape_green"

                strFilePath = strImagefolder & "shape_yellow_16_16.png"
                imgKPI_all(4) = Image.FromFile(strFilePath)
                strImage_KPI_all(4) = strFilePath
                strImage_KPI_name_all(4) = "shape_yellow"

                strFilePath = strImagefolder & "shape_red_16_16.png"
                imgKPI_all(5) = Image.FromFile(strFilePath)
                strImage_KPI_all(5) = strFilePath
                strImage_KPI_name_all(5) = "shape_red"
            End If
        Catch ex As Exception
            logg("Error load_KPI_image_16, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Refills the box with active tools as "Tool_id : Description", the format
    ''' get_value_in_combobox splits. With the default department "All", only tools whose own
    ''' Department is "All" are listed. Passing another department adds that department's tools to
    ''' the "All" ones.
    ''' </summary>
    Public Sub fill_tool_combobox(combo_box As ComboBox, Optional no_tool As Boolean = False, Optional department As String = "All")
        combo_box.Items.Clear()
        For n As Integer = 0 To frmclient.AlTools.Count - 1
            If frmclient.AlTools(n).Active Then
                ' When department equals either translated text Tl(570) or Tl(580), every active
                ' tool is listed, whatever its own department.
                If department = tlFensavo.Tl(570) Or department = tlFensavo.Tl(580) Then
                    combo_box.Items.Add(frmclient.AlTools(n).Tool_id & " : " & frmclient.AlTools(n).Description)
                ElseIf frmclient.AlTools(n).Department = "All" Or frmclient.AlTools(n).Department = department Then
                    combo_box.Items.Add(frmclient.AlTools(n).Tool_id & " : " & frmclient.AlTools(n).Description)
                End If
            End If
        Next
        ' The optional Tl(833) entry goes last and has no " : ", so get_value_in_combobox returns
        ' "" for it.
        If no_tool Then combo_box.Items.Add(tlFensavo.Tl(833))
    End Sub

    ''' <summary>
    ''' Fills the box with "code : description" for each document group returned by the web service,
    ''' then appends Tl(833) as the final entry.
    ''' </summary>
    Public Sub fill_document_groups_combobox(combo_box As ComboBox)
        Dim ds As DataSet
        Dim i As Integer
        i = 0
        Try

            If BolProxy = True Then objws = webservicelocal_proxy()
            ds = objws.fensavo_get_document_groups(StrCompany_id, StrCompany_key)
            ' The box is cleared only after a DataSet arrives. A Nothing result, or an exception
            ' from the service, leaves the old items in place.
            If ds IsNot Nothing Then
                combo_box.Items.Clear()
                For Each row As DataRow In ds.Tables("object_document_groups").Rows
                    combo_box.Items.Add(ds.Tables("object_document_groups").Rows(i).Item("code") & " : " & ds.Tables("object_document_groups").Rows(i).Item("description"))
                    i = i + 1
                Next
                combo_box.Items.Add(tlFensavo.Tl(833))
            End If


        Catch ex As Exception
            logg("Error fill_document_groups_combobox, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the box with "code : description" for each internal activity schema head from the web
    ''' service. It follows the same clear-on-success rule as fill_document_groups_combobox.
    ''' </summary>
    Public Sub fill_quality_schema_combobox(combo_box As ComboBox)
        Dim ds As DataSet
        Dim i As Integer
        i = 0
        Try

            If BolProxy = True Then objws = webservicelocal_proxy()
            ds = objws.fensavo_get_internal_activity_schema_head(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                combo_box.Items.Clear()
                For Each row As DataRow In ds.Tables("object_internal_activity_schema_head").Rows
                    combo_box.Items.Add(ds.Tables("object_internal_activity_schema_head").Rows(i).Item("code") & " : " & ds.Tables("object_internal_activity_schema_head").Rows(i).Item("description"))
                    i = i + 1
                Next

                ' Two colon-free entries are appended in a fixed order, Tl(570) and then Tl(833).
                ' Code that finds them by position depends on this order.
                combo_box.Items.Add(tlFensavo.Tl(570))
                combo_box.Items.Add(tlFensavo.Tl(833))
            End If
        Catch ex As Exception
            logg("Error fill_quality_interval_combobox, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True for the id "0" without any lookup. Otherwise it returns True only if some tool
    ''' in frmclient.AlTools has exactly that Tool_id and is Active; inactive tools with the id give
    ''' False.
    ''' </summary>
    Public Function check_tool_inserts_id(ByVal tool_id As String) As Boolean
        Dim i As Integer
        check_tool_inserts_id = False
        If tool_id = "0" Then
            check_tool_inserts_id = True
        Else
            For i = 0 To frmclient.AlTools.Count - 1
                If frmclient.AlTools(i).Tool_id = tool_id And frmclient.AlTools(i).Active Then
                    check_tool_inserts_id = True
                    Exit For
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Shows one of three translated warnings, chosen from the text after the first colon of
    ''' error_text. The comparison is exact and untrimmed. The call throws if error_text is Nothing,
    ''' because Length is read first.
    ''' </summary>
    Public Sub error_number(error_text As String)
        Dim row_length As Integer
        Dim length_to_cut As Integer
        Dim StringCut As Integer
        Dim mystring As String
        Dim errorcode As String
        mystring = error_text

        'Find position of ":"
        row_length = error_text.Length
        length_to_cut = InStr(mystring, ":")

        'Take Right n letters 
        StringCut = row_length - length_to_cut
        ' Example: "Error:2601" has length 10 and its colon at position 6, so 4 characters give
        ' "2601". "Error: 2601" would give " 2601", which falls to the generic message. With no
        ' colon, the whole text is compared.
        errorcode = Microsoft.VisualBasic.Right(error_text, StringCut)

        ' Only these two exact codes get their own message; any other suffix shows Tl(318).
        Select Case errorcode
            Case "2601"
                MsgBox(tlFensavo.Tl(548), vbExclamation)
            Case "2627"
                MsgBox(tlFensavo.Tl(4494), vbExclamation)
            Case Else
                MsgBox(tlFensavo.Tl(318), vbExclamation)
        End Select
    End Sub

    ''' <summary>
    ''' Returns the start of the current production week: the daybreak time of day on the week's
    ''' first day. week_start_day shifts that first day from Monday, so 0 means Monday, 1 Tuesday
    ''' and so on up to 6. Only the hour, minute and second of dtDaybreak_time are used.
    ''' </summary>
    Public Function this_week_start_date(Optional week_start_day As Integer = 0) As Date
        Dim weekday As Integer
        Dim check_difference As Integer
        ' 1 is Sunday through 7 Saturday. Up to the shift-change time the production day is
        ' yesterday, so its weekday is used.
        If Format(Now, "HH:mm:ss") > Format(dtDaybreak_time, "HH:mm:ss") Then
            weekday = DateAndTime.Weekday(Now, FirstDayOfWeek.Sunday)
        Else
            weekday = DateAndTime.Weekday(Now.AddDays(-1), FirstDayOfWeek.Sunday)
        End If

        ' check_difference is the day offset back to Monday, plus week_start_day. Example:
        ' Wednesday (4) with week_start_day 0 gives -2, which is Monday.
        Select Case weekday
            Case 1 'Sunday
                check_difference = -6 + week_start_day
            Case 2 'Monday
                check_difference = 0 + week_start_day
            Case 3 'Tuesday
                check_difference = -1 + week_start_day
            Case 4 'Wednesday
                check_difference = -2 + week_start_day
            Case 5 'Thursday
                check_difference = -3 + week_start_day
            Case 6 'Friday
                check_difference = -4 + week_start_day
            Case 7 'Saturday
                check_difference = -5 + week_start_day
        End Select
        ' A positive offset means the chosen start day is still ahead this calendar week, so the
        ' result goes back to last week. Example: Monday with week_start_day 1 gives 1, which
        ' becomes -6, the previous Tuesday.
        If check_difference > 0 Then check_difference = check_difference - 7
        ' These three steps build today's date at the daybreak time. Comparing the "HH:mm:ss"
        ' strings works because both are zero-padded 24-hour times.
        this_week_start_date = DateAdd(DateInterval.Hour, (DatePart(DateInterval.Hour, dtDaybreak_time, , )), Today)

        this_week_start_date = DateAdd(DateInterval.Minute, (DatePart(DateInterval.Minute, dtDaybreak_time, , )), this_week_start_date)
        this_week_start_date = DateAdd(DateInterval.Second, (DatePart(DateInterval.Second, dtDaybreak_time, , )), this_week_start_date)
        ' Before or at daybreak, the offset was counted from yesterday's weekday, so one more day
        ' is subtracted. Example: Thursday 03:00 with daybreak 06:00 uses Wednesday's -2, then -3
        ' from today, giving Monday 06:00.
        If Format(Now, "HH:mm:ss") > Format(dtDaybreak_time, "HH:mm:ss") Then
            this_week_start_date = DateAdd(DateInterval.Day, check_difference, this_week_start_date)
        Else
            this_week_start_date = DateAdd(DateInterval.Day, check_difference - 1, this_week_start_date)
        End If


    End Function



End Module
