''' <summary>
''' Shows the materials of one work-order card in a grid, lets the operator mark which ones to
''' scrap, and submits the set to a web service as scrap reports. The caller sets Card_no,
''' Connection_type, Machine_id and Scrap_multiplier before the form loads, because loading reads
''' them to fetch the material DataSet. Clicks toggle an "X" in the selected column and recolor the
''' row. The restock button lists the marked rows for confirmation, then create_scrap_reports flags
''' every row, sends the copy and closes the form only on an "OK" reply.
''' </summary>
Public Class frmScrap_by_part_structure
    ''' <summary>
    ''' Card number passed to the material query; it is read only once, at load.
    ''' </summary>
    Private strCard_no As String = ""
    ''' <summary>
    ''' "1" selects the query that also takes Machine_id; "0", the empty default and any other value
    ''' use the query without it.
    ''' </summary>
    Private strConnection_type As String = ""
    ''' <summary>
    ''' Filled by load_materials. Tables(0) has one row per material, and the first cell of
    ''' Tables(1) holds the comma-separated exclusion list. Grid rows point back into Tables(0)
    ''' through their Tag.
    ''' </summary>
    Private dsMaterials As New DataSet
    ''' <summary>
    ''' Factor applied to each row's struct_qty, both in the confirmation text and in the scrap_qty
    ''' sent to the service. Left at 0, every quantity comes out as 0.
    ''' </summary>
    Private intScrap_multiplier As Integer = 0
    ''' <summary>
    ''' Used by the machine-specific material query and sent with the scrap reports.
    ''' </summary>
    Private strMachine_id As String = ""
    Private strScrap_reason As String = ""
    ''' <summary>
    ''' Shared by the mark-all and click handlers, so marked rows look the same however they were
    ''' marked.
    ''' </summary>
    Private MARK_COLOR As Color = Color.Firebrick
    Private Sub frmScrap_by_part_structure_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_materials()
    End Sub
    Public Property Scrap_reason As String
        Get
            Return strScrap_reason
        End Get
        Set(ByVal value As String)
            strScrap_reason = value
        End Set
    End Property
    Public Property Machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property Scrap_multiplier As Integer
        Get
            Return intScrap_multiplier
        End Get
        Set(ByVal value As Integer)
            intScrap_multiplier = value
        End Set
    End Property
    Public Property Card_no As String
        Get
            Return strCard_no
        End Get
        Set(ByVal value As String)
            strCard_no = value
        End Set
    End Property
    Public Property Connection_type As String
        Get
            Return strConnection_type
        End Get
        Set(ByVal value As String)
            strConnection_type = value
        End Set
    End Property
    ''' <summary>
    ''' Builds the grid from scratch on each call: it fetches the materials, defines the columns,
    ''' adds one row per Tables(0) row and pre-marks excluded rows. Any failure is logged and the
    ''' grid is left as far as it got.
    ''' </summary>
    Private Sub load_materials()
        Text = tlFensavo.Tl(1676) '"Verifikationer till kassering"
        Me.lblScrap_by_structure_header.Text = tlFensavo.Tl(1702) 'Inleverans till lager via struktur

        Dim iLoop As Integer = 0
        ' objws is replaced here before the call. create_scrap_reports repeats the same check
        ' before it submits.
        If bolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        Try
        ' hämtar en första DS med information om
        If strConnection_type = "1" Then
            dsMaterials = objws.fensavo_get_work_order_materials_3_0_N_2(StrCompany_id, StrCompany_key, strCard_no, Machine_id)
        ElseIf strConnection_type = "0" Then
            dsMaterials = objws.fensavo_get_work_order_materials_3_0(StrCompany_id, StrCompany_key, strCard_no)
        Else
            dsMaterials = objws.fensavo_get_work_order_materials_3_0(StrCompany_id, StrCompany_key, strCard_no)
        End If
            ' If the service returns Nothing, the grid keeps no columns or rows from this call,
            ' and the form shows nothing to mark.
            If dsMaterials IsNot Nothing Then
                dgvScrap_by_structure.RowsDefaultCellStyle.BackColor = Color.White
                dgvScrap_by_structure.RowsDefaultCellStyle.ForeColor = Color.Black
                dgvScrap_by_structure.DefaultCellStyle.SelectionBackColor = Color.White
                dgvScrap_by_structure.DefaultCellStyle.SelectionForeColor = Color.Black

                ' Clearing before adding means a second call does not stack duplicate columns.
                dgvScrap_by_structure.Columns.Clear()
                dgvScrap_by_structure.Rows.Clear()
                dgvScrap_by_structure.RowTemplate.Height = 40
                ' The hidden columns carry the row keys. Only "selected" and the material columns
                ' are visible, and "selected" shows the X mark.
                dgvScrap_by_structure.Columns.Add("mat_rapp_nr", "mat_rapp_nr")
                dgvScrap_by_structure.Columns("mat_rapp_nr").Visible = False
                dgvScrap_by_structure.Columns.Add("company_id", "company_id")
                dgvScrap_by_structure.Columns("company_id").Visible = False
                dgvScrap_by_structure.Columns.Add("selected", "vald")
                dgvScrap_by_structure.Columns.Add("card_no", "card_no")
                dgvScrap_by_structure.Columns("card_no").Visible = False
                dgvScrap_by_structure.Columns.Add("line_no", "line_no")
                dgvScrap_by_structure.Columns("line_no").Visible = False
                dgvScrap_by_structure.Columns.Add("material_revision", "material_revision")
                dgvScrap_by_structure.Columns("material_revision").Visible = False
                dgvScrap_by_structure.Columns.Add("material_trace", "material_trace")
                dgvScrap_by_structure.Columns("material_trace").Visible = False
                dgvScrap_by_structure.Columns.Add("struct_qty", "struct_qty")
                dgvScrap_by_structure.Columns("struct_qty").Visible = False
                dgvScrap_by_structure.Columns.Add("material_no", "material_no")
                dgvScrap_by_structure.Columns.Add("material_desc", "material_desc")
                dgvScrap_by_structure.Columns.Add("material_unit", "material_unit")
                dgvScrap_by_structure.Columns.Add("material_planned_qty", "material_planned_qty")
                dgvScrap_by_structure.Columns.Add("material_used_qty", "material_used_qty")
                dgvScrap_by_structure.Columns.Add("material_balance", "material_balance")
                dgvScrap_by_structure.Columns.Add("location", "location")

                dgvScrap_by_structure.Columns("selected").HeaderText = tlFensavo.Tl(1644)
                dgvScrap_by_structure.Columns("selected").Width = 150
                dgvScrap_by_structure.Columns("material_no").HeaderText = tlFensavo.Tl(1594)
                dgvScrap_by_structure.Columns("material_no").Width = 150
                dgvScrap_by_structure.Columns("material_desc").HeaderText = tlFensavo.Tl(1705)
                dgvScrap_by_structure.Columns("material_desc").Width = 250
                dgvScrap_by_structure.Columns("material_unit").HeaderText = tlFensavo.Tl(906)
                dgvScrap_by_structure.Columns("material_unit").Width = 80
                dgvScrap_by_structure.Columns("material_planned_qty").HeaderText = tlFensavo.Tl(1227)
                dgvScrap_by_structure.Columns("material_planned_qty").Width = 130
                dgvScrap_by_structure.Columns("material_used_qty").HeaderText = tlFensavo.Tl(1228)
                dgvScrap_by_structure.Columns("material_used_qty").Width = 130
                dgvScrap_by_structure.Columns("material_balance").HeaderText = tlFensavo.Tl(1229)
                dgvScrap_by_structure.Columns("material_balance").Width = 80
                dgvScrap_by_structure.Columns("location").HeaderText = tlFensavo.Tl(573)
                dgvScrap_by_structure.Columns("location").Width = 150

                dgvScrap_by_structure.Refresh()
                ' The Try/Finally around the row loop makes sure ResumeLayout runs even when a
                ' missing column or a bad value throws partway through.
                dgvScrap_by_structure.SuspendLayout()
                Try
                ' If Tables(1) or its first row is missing, this throws before any row is added,
                ' and the outer Catch logs it.
                Dim strExcluded_parts As String() = divide(dsMaterials.Tables(1).Rows(0).Item(0), ",")
                While iLoop < dsMaterials.Tables(0).Rows.Count
                    dgvScrap_by_structure.Rows.Add()
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Tag = iLoop
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_no").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_no")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_desc").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_desc")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_unit").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_unit")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_planned_qty").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_planned_qty")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_used_qty").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_used_qty")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_balance").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_balance")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("location").Value = dsMaterials.Tables(0).Rows(iLoop).Item("location")

                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("company_id").Value = dsMaterials.Tables(0).Rows(iLoop).Item("company_id")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("card_no").Value = dsMaterials.Tables(0).Rows(iLoop).Item("card_no")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("line_no").Value = dsMaterials.Tables(0).Rows(iLoop).Item("line_no")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_revision").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_revision")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("material_trace").Value = dsMaterials.Tables(0).Rows(iLoop).Item("material_trace")
                    dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("struct_qty").Value = dsMaterials.Tables(0).Rows(iLoop).Item("struct_qty")
                    'döljer de rader som ska döljas
                    If strExcluded_parts(0) = "" Then strExcluded_parts(0) = "---"
                    ' The line above swaps an empty first entry for "---", so an empty exclusion
                    ' list cannot match a row whose ak_kod is empty. For example, ak_kod "B" with
                    ' the list "A,B" hides the row, while ak_kod "C" stays visible.
                    If show_this_row(strExcluded_parts, dsMaterials.Tables(0).Rows(iLoop).Item("ak_kod")) = False Then
                        ' Excluded rows are pre-marked but not recolored. They stay marked through
                        ' confirmation and submission, so they are always listed and always sent
                        ' with flag "0".
                        dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Cells("selected").Value = "X"
                        dgvScrap_by_structure.Rows(dgvScrap_by_structure.Rows.Count - 1).Visible = False
                    End If
                    iLoop += 1
                End While
                Finally
                dgvScrap_by_structure.ResumeLayout()
                End Try
                dgvScrap_by_structure.Refresh()
            End If
        Catch ex As Exception
            ' The message names the Load handler, although it comes from load_materials.
            logg("Errors occurred in frmScrap_by_part_structure_Load, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Linear search over the exclusion list that returns False at the first entry equal to
    ''' strCategory, and True when nothing matches. If the array is Nothing, UBound throws, the
    ''' error is logged and the row is shown.
    ''' </summary>
    Private Function show_this_row(ByRef strExcluded_parts As String(), strCategory As String) As Boolean
        Dim bolShow As Boolean = True
        Dim iCounter As Integer = 0
        Try
            While iCounter <= UBound(strExcluded_parts)
                If strExcluded_parts(iCounter) = strCategory Then
                    Return False
                End If
                iCounter += 1
            End While
        Catch ex As Exception
            logg("Errors occurred in show_this_row, message : " & ex.Message)
        End Try
        Return bolShow
    End Function

    ''' <summary>
    ''' Marks every grid row, hidden ones included, and paints it in MARK_COLOR. Errors are
    ''' swallowed without logging.
    ''' </summary>
    Private Sub btnScrap_by_structure_mark_all_Click(sender As Object, e As EventArgs) Handles btnScrap_by_structure_mark_all.Click
        Dim iLoop As Integer = 0
        Try
            While iLoop < dgvScrap_by_structure.Rows.Count
                dgvScrap_by_structure.Rows(iLoop).Cells("selected").Value = "X"
                dgvScrap_by_structure.Rows(iLoop).DefaultCellStyle.BackColor = MARK_COLOR
                dgvScrap_by_structure.Rows(iLoop).DefaultCellStyle.SelectionBackColor = MARK_COLOR
                iLoop += 1
            End While
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Toggles the mark on the pressed row: an "X" is cleared and the row turns white; anything
    ''' else, including a never-set cell, becomes "X" in MARK_COLOR.
    ''' </summary>
    Private Sub dgvScrap_by_structure_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvScrap_by_structure.CellMouseDown
        Try
            ' RowIndex -1 is the column header, which has no row to toggle.
            If Not (e.RowIndex = -1) Then
                ' Set first so that a newly marked row keeps MARK_COLOR while selected. The unmark
                ' branch overrides it with white.
                dgvScrap_by_structure.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = MARK_COLOR
                If dgvScrap_by_structure.Rows(e.RowIndex).Cells("selected").Value = "X" Then
                    dgvScrap_by_structure.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.White
                    dgvScrap_by_structure.Rows(e.RowIndex).Cells("selected").Value = ""
                    dgvScrap_by_structure.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                Else
                    dgvScrap_by_structure.Rows(e.RowIndex).DefaultCellStyle.BackColor = MARK_COLOR
                    dgvScrap_by_structure.Rows(e.RowIndex).Cells("selected").Value = "X"
                End If
                dgvScrap_by_structure.Refresh()
            End If
        Catch ex As Exception
            logg("Errors occurred in dgvScrap_by_structure_CellMouseDown, message : " & ex.Message)
        End Try
    End Sub
    Private Sub btnScrap_by_structure_cancel_Click(sender As Object, e As EventArgs) Handles btnScrap_by_structure_cancel.Click
        Me.Close()
    End Sub
    Private Sub btnScrap_by_structure_restock_Click(sender As Object, e As EventArgs) Handles btnScrap_by_structure_restock.Click
        Dim iLoop As Integer = 0
        Dim strText As String = ""
        Dim result As MsgBoxResult
        Dim bolMarked As Boolean = False
        Try
            'kollar om det finns några rader som inte har markerats så de kan returneras till materialarean
            While iLoop < Me.dgvScrap_by_structure.Rows.Count
                Dim drMaterial As DataRow = dsMaterials.Tables(0).Rows(dgvScrap_by_structure.Rows(iLoop).Tag)
                'kontrollerar att aktuell rad är synlig, dvs inte har filtrerats bort av något av filtrena
                If Not dgvScrap_by_structure.Rows(iLoop).Visible Then
                    ' Hidden rows get a short entry: label, material number and the rounded
                    ' quantity. For example, multiplier 4 and struct_qty 0.333 give 1.332, shown
                    ' as 1.33.
                    strText += tlFensavo.Tl(1704) & ":" & drMaterial.Item("material_no") & vbCrLf & " " & Math.Round(intScrap_multiplier * drMaterial.Item("struct_qty"), 2) & vbCrLf
                    bolMarked = True
                Else
                    ' A visible row is listed only when its selected cell holds "X". Unmarked
                    ' visible rows add nothing to the text.
                    If dgvScrap_by_structure.Rows(iLoop).Cells("selected").Value = "X" Then
                        strText += drMaterial.Item("material_no") & " " & drMaterial.Item("material_desc") & vbCrLf
                        bolMarked = True
                        strText += tlFensavo.Tl(1675) & ":" & Math.Round(intScrap_multiplier * drMaterial.Item("struct_qty"), 2) & vbCrLf
                        strText += "----------------------" & vbCrLf
                    End If
                End If
                iLoop += 1
            End While
            ' A closing sentence is built from three looked-up texts and appended once after the
            ' loop.
            strText += vbCrLf & " " & tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1675)) & " " & LCase(tlFensavo.Tl(574)) & "."
        Catch ex As Exception

        End Try
        ' The summary is shown for confirmation only when at least one row is marked. Hidden rows
        ' are always marked.
        If bolMarked Then
            ' result is assigned only here. The Else branch exits, so the check below never reads
            ' an unset value.
            result = MsgBox(strText, MsgBoxStyle.OkCancel, "Fensavo eTouch")
        Else
            MsgBox("Tryck Avbryt för att återgå till kassationsfunktionen, eller markera kassationer som ska göras.", MsgBoxStyle.OkOnly, "Fensavo eTouch")
            Exit Sub
        End If

        ' Cancel, or a failed submission, leaves the form open with the marks as they were.
        If result = MsgBoxResult.Ok Then
            If create_scrap_reports() = True Then Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the service replies "OK" (in any letter case). Every row of Tables(0)
    ''' is sent, not only the marked ones, and each carries a flag and a quantity.
    ''' </summary>
    Private Function create_scrap_reports() As Boolean
        Dim iLoop As Integer = 0
        Dim strText As String = ""
        Dim dsOutbound_helper As New DataSet
        ' Working on a copy keeps dsMaterials free of the two added columns, so a later call can
        ' add them again. The copy keeps row order, so the grid's Tag indices still apply.
        dsOutbound_helper = dsMaterials.Copy
        dsOutbound_helper.Tables(0).Columns.Add("marked_for_deletion")
        Try
            If bolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            dsOutbound_helper.Tables(0).Columns.Add("scrap_qty")
            ' Each grid row's Tag holds the index of its Tables(0) row, so sorting the grid keeps
            ' the match. The grid must keep the same count as the data, with no removed rows and
            ' no new-row placeholder.
            While iLoop < dsOutbound_helper.Tables(0).Rows.Count
                ' The product is formatted with the current culture, and any comma is then turned
                ' into a dot. For example, multiplier 2 and struct_qty 0.25 give 0.5; under a
                ' comma-decimal culture that is "0,5", which is sent as "0.5".
                dsOutbound_helper.Tables(0).Rows(iLoop).Item("scrap_qty") = Replace(Me.Scrap_multiplier * dsMaterials.Tables(0).Rows(iLoop).Item("struct_qty").ToString, ",", ".")
                'definierar raderna för att veta vilka som ska tas bort ifrån structuren
                If dgvScrap_by_structure.Rows(iLoop).Cells("selected").Value <> "X" Then
                    dsOutbound_helper.Tables(0).Rows(dgvScrap_by_structure.Rows(iLoop).Tag).Item("marked_for_deletion") = "1"
                Else
                    dsOutbound_helper.Tables(0).Rows(dgvScrap_by_structure.Rows(iLoop).Tag).Item("marked_for_deletion") = "0"
                End If
                iLoop += 1
            End While

            ' Machine_id is sent here whatever Connection_type was used to load the data.
            Dim strResult_scrap As String = objws.fensavo_create_multiple_scrap_reports_3_0_S(StrCompany_id, StrCompany_key, Me.Machine_id, dsOutbound_helper)
            ' Any reply other than OK shows the error and returns False.
            ' The form therefore stays open unless the reply is OK.
            If UCase(strResult_scrap) <> "OK" Then
                MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(1173), MsgBoxStyle.Critical, "Fensavo eTouch")  'det uppstod ett fel i hanterandet av avvikelsen
                Return False
            End If
        Catch ex As Exception
            ' An exception is logged without showing any message, and returning False keeps the
            ' form open.
            logg("Errors occurred in create_scrap_reports, message : " & ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub dgvScrap_by_structure_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvScrap_by_structure.CellContentClick

    End Sub
End Class
