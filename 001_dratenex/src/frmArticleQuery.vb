''' <summary>
''' Lets the user pick a part number and view its planning rows and its storage log on two tabs,
''' both fetched through the objws web service for the company passed to the constructor. On load
''' the form sizes itself for the calling application and translates its texts. It then fills
''' alArticles with "id:description" strings from the part list and adds the ids to cbPartNo in the
''' same order, so a combo index also indexes alArticles. Changing the selection, leaving the combo
''' or switching tabs reloads whichever tab is active. Binding the planning grid runs
''' dgvPlanning_DataBindingComplete, which hides or relabels columns, adds display columns, keeps a
''' running available balance and writes totals into the blank row that getPlanningData appends.
''' </summary>
Public Class frmArticleQuery
    ''' <summary>
    ''' company_id and company_key go to every web service and translation call; strLangCode is
    ''' copied into tlFensavo.Lang_code on load.
    ''' </summary>
    Dim company_id, company_key, strLangCode As String
    ''' <summary>
    ''' itemNo is the part to preselect on load; it is matched exactly against each id taken from
    ''' the part list.
    ''' </summary>
    Dim machine_id, itemNo, strCard_no As String
    ''' <summary>
    ''' Each entry is "id:description", split at the first colon, and its position matches the same
    ''' part's item index in cbPartNo.
    ''' </summary>
    Dim alArticles As New ArrayList
    ''' <summary>
    ''' In the shown code this flag is only ever set to False, by the MarkerPlaced setter and by
    ''' cbPartNo_SelectedIndexChanged.
    ''' </summary>
    Dim bolMarkerPlaced As Boolean
    ''' <summary>
    ''' Compared case-insensitively with "ETOUCH" and "CLIENT" in the Load handler to pick the form
    ''' size; any other value leaves the designer size.
    ''' </summary>
    Dim appStartingMe As String

    ''' <summary>
    ''' The fields are stored before InitializeComponent, so they are already set when the Load
    ''' handler reads them; strCardNo defaults to an empty string.
    ''' </summary>
    Public Sub New(strMachineId As String, strCompanyID As String, strCompanyKey As String, strArtNr As String, strLanguageCode As String, strAppStartingMe As String, Optional strCardNo As String = "")
        machine_id = strMachineId
        strLangCode = strLanguageCode
        company_id = strCompanyID
        company_key = strCompanyKey
        itemNo = strArtNr
        appStartingMe = strAppStartingMe
        strCard_no = strCardNo
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        lblPartDesc.Text = ""
    End Sub
    ''' <summary>
    ''' Card number given to the constructor; nothing else in this form reads it.
    ''' </summary>
    Public Property cardNo As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property
    Public Property StartingApp As String
        Get
            Return appStartingMe
        End Get
        Set(value As String)
            appStartingMe = value
        End Set
    End Property
    ''' <summary>
    ''' Empties the article list; the Load handler calls it only after the part list call has
    ''' returned.
    ''' </summary>
    Public Sub clearArticles()
        alArticles.Clear()
    End Sub
    ''' <summary>
    ''' Joins id and description with a colon, so an id that itself contains a colon would be split
    ''' at the wrong place when read back.
    ''' </summary>
    Public Sub addArticle(strArticleID As String, strArticleDesc As String)
        alArticles.Add(strArticleID & ":" & strArticleDesc)
    End Sub

    ''' <summary>
    ''' Default property whose parameter is ignored: Get returns the flag and Set always stores
    ''' False, whatever value is assigned.
    ''' </summary>
    Default Public Property MarkerPlaced(ByVal bolPlaced As Boolean)
        Get
            Return bolMarkerPlaced
        End Get
        Set(ByVal value As Object)
            bolMarkerPlaced = False
        End Set
    End Property
    ''' <summary>
    ''' The parameter is ignored; Get and Set work on itemNo directly, and the same holds for the
    ''' parameterised properties below.
    ''' </summary>
    Public Property PartNo(strArtNr As String)
        Get
            Return itemNo
        End Get
        Set(value As Object)
            itemNo = value
        End Set
    End Property
    Public Property machineID(ByVal strMachineId As String)
        Get
            Return machine_id
        End Get
        Set(ByVal value As Object)
            machine_id = value
        End Set
    End Property
    Public Property langCode(ByVal strLangCode As String)
        Get
            Return Me.strLangCode
        End Get
        Set(ByVal value As Object)
            Me.strLangCode = value
        End Set
    End Property
    Public Property companyKey(ByVal strCompanyKey As String)
        Get
            Return company_key
        End Get
        Set(ByVal value As Object)
            company_key = value
        End Set
    End Property
    Public Property companyID(ByVal strCompanyID As String)
        Get
            Return company_id
        End Get
        Set(ByVal value As Object)
            company_id = value
        End Set
    End Property
    Private Sub frmArticleQuery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim datasetMasterDataTT As New DataSet
        Dim i As Integer = 0
        Dim strPartNo As String = ""

        ' Is this form being loaded pursuant to an eTouch application ?
        If UCase(appStartingMe) = "ETOUCH" Then
            '-----------  eTouch - setup for screen larger than normal PC screen ------
            Size = frmetouch.get_form_size
            Location = frmetouch.get_form_location
            ' Format tab and headings with larger font
            tabArticlePlanning.ItemSize = New Size(180, 40)
            tabArticlePlanning.Font = lbleTouch_font.Font
            tabArticlePlanning.SizeMode = TabSizeMode.Fixed
            ' Tab captions are set here and again in translateScreenTexts.
            tabArticlePlanning.TabPages("tabpPlanning").Text = tlFensavo.Tl(2495)
            tabArticlePlanning.TabPages("tabpStorageLog").Text = tlFensavo.Tl(2496)
            btnArticleQuery_abort.Font = lbleTouch_font.Font
            '--------------------------------------------------------------------------
        Else
            If UCase(appStartingMe) = "CLIENT" Then
                ' A client launch gets an 800 by 600 window.
                Size = New Point(800, 600)
                Location = New Point(Location.X, Location.Y)
            End If
        End If
        ' The language code is set before any text lookup, so the following translation picks the
        ' form's language.
        If Not IsNothing(datasetMasterDataTT) Then : tlFensavo.Lang_code = strLangCode : End If
        Try
            ' Texts are fetched from the service only when index 0 is still empty, which saves a
            ' round trip when they are already loaded.
            If tlFensavo.Tl(0) Is Nothing Then
                tlFensavo.translate_texts(company_id, company_key, False)
            End If
            translateScreenTexts()
        Catch ex As Exception
            logg("errors occurred in frmArticleQuery_Load [tlFensavo.translate_texts], message " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            ' Unlike getPlanningData, this call does not switch objws to the proxy first. If the
            ' call throws, clearArticles is never reached and the catch only logs.
            datasetMasterDataTT = objws.fensavo_get_PartList_Monitor(company_id, company_key) : clearArticles()
            ' Column 0 of each row is taken as the part id and column 1 as its description. And
            ' does not short-circuit, so a result with no tables throws and ends up in the catch
            ' below.
            Do While datasetMasterDataTT.IsInitialized And i < datasetMasterDataTT.Tables(0).Rows.Count
                addArticle(datasetMasterDataTT.Tables(0).Rows(i).Item(0), datasetMasterDataTT.Tables(0).Rows(i).Item(1)) : i += 1
            Loop
        Catch ex As Exception
            logg("errors occurred in frmArticleQuery_Load [fensavo_get_PartList_Monitor], message " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            i = 0
            Do While i < alArticles.Count
                ' InStr is 1-based, so for "A100:Bolt" it gives 5 and Substring(0, 4) yields
                ' "A100".
                strPartNo = CStr(alArticles(i)).Substring(0, InStr(CStr(alArticles(i)), ":") - 1)
                cbPartNo.Items.Add(strPartNo)
                If itemNo = strPartNo Then
                    ' Setting Text fires cbPartNo_TextChanged, which blanks lblPartDesc, so the
                    ' description has to be written after this line.
                    cbPartNo.Text = itemNo
                    ' The same split for the description: for "A100:Bolt" this is Substring(5, 4),
                    ' giving "Bolt", and everything after the first colon is kept.
                    lblPartDesc.Text = CStr(alArticles(i)).Substring(InStr(CStr(alArticles(i)), ":"), Len(CStr(alArticles(i)).Substring(InStr(CStr(alArticles(i)), ":"))))
                    cbPartNo.Focus()
                End If
                i += 1
            Loop
            ' The planning grid is loaded at startup only when itemNo matched an id, since Text
            ' stays empty otherwise.
            If cbPartNo.Text <> "" Then
                LoadGridOnDemand()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmArticleQuery [frmArticleQuery_Load], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub txtPartNo_LostFocus(sender As Object, e As EventArgs)
    End Sub
    Private Sub txtPartNo_TextChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Returns an empty DataView for an empty part number, an empty result or any error, so binding
    ''' it simply clears the grid.
    ''' </summary>
    Function getPlanningData(strArtNr As String) As DataView
        Dim dvReturn As New DataView
        Try
            If Len(strArtNr) > 0 Then
                Dim dsPlanningData As New DataSet
                ' With a proxy configured, objws is replaced by a fresh proxy client before each
                ' request.
                If BolProxy Then : objws = webservicelocal_proxy() : End If
                dsPlanningData = objws.fensavo_get_PartNo_Planning_2(company_id, company_key, strArtNr, 0)
                ' The totals row is appended only when the service returned at least one real row.
                If dsPlanningData.IsInitialized And dsPlanningData.Tables(0).Rows.Count > 0 Then
                    ' The first row's values are used only as a template of the right length.
                    Dim arrPlanning As Object() = dsPlanningData.Tables(0).Rows(0).ItemArray
                    Dim arr As Object() = CType(arrPlanning.Clone(), Object())
                    ' Length covers every element, so all columns are cleared and no value of
                    ' the first row is kept. The appended row becomes the totals row that
                    ' dgvPlanning_DataBindingComplete fills in at the end.
                    Array.Clear(arr, 0, arr.Length)
                    dsPlanningData.Tables(0).Rows.Add(arr)
                    ' DefaultView shows the table including the appended row, which therefore
                    ' binds as the grid's last row.
                    dvReturn = dsPlanningData.Tables(0).DefaultView
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmArticleQuery [getPlanningData], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return dvReturn
    End Function
    ''' <summary>
    ''' Leaving the combo reloads the active tab, so a part number typed by hand is fetched when
    ''' focus moves on.
    ''' </summary>
    Private Sub cbPartNo_LostFocus(sender As Object, e As EventArgs) Handles cbPartNo.LostFocus
        Try
            Select Case tabArticlePlanning.SelectedTab.Name
                Case "tabpPlanning" : LoadGridOnDemand()
                Case "tabpStorageLog" : reload_storage_view()
            End Select
        Catch ex As Exception
            logg("Errors occurred in frmArticleQuery [cbPartNo_LostFocus], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Assigning DataSource raises dgvPlanning_DataBindingComplete, which does all the column and
    ''' balance formatting.
    ''' </summary>
    Private Sub LoadGridOnDemand()
        Try
            ' The 0 argument is converted to Boolean and ignored; the net effect is only that the
            ' flag becomes False.
            MarkerPlaced(0) = False
            dgvPlanning.DataSource = getPlanningData(cbPartNo.Text)
        Catch ex As Exception
            logg("Errors occurred in frmArticleQuery [LoadGridOnDemand]/[getPlanningData], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub cbPartNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPartNo.SelectedIndexChanged
        bolMarkerPlaced = False

        ' Find and display the part description
        lblPartDesc.Text = CStr(alArticles(cbPartNo.SelectedIndex)).Substring(InStr(CStr(alArticles(cbPartNo.SelectedIndex)), ":"), Len(CStr(alArticles(cbPartNo.SelectedIndex)).Substring(InStr(CStr(alArticles(cbPartNo.SelectedIndex)), ":"))))

        ' Reloads only the tab that is showing; the other tab is fetched when it is selected.
        Select Case tabArticlePlanning.SelectedTab.Name
            Case "tabpPlanning" : LoadGridOnDemand()
            Case "tabpStorageLog" : reload_storage_view()
        End Select
    End Sub
    Private Sub dgvPlanning_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPlanning.CellContentClick
    End Sub
    Private Sub dgvPlanning_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvPlanning.CellFormatting
        ' Every planning cell is drawn with the font of lblClient_font.
        e.CellStyle.Font = lblClient_font.Font
    End Sub
    ''' <summary>
    ''' Runs after every binding of the planning grid. It first shapes the columns, then walks the
    ''' rows to translate transaction codes and keep a running balance, and finally writes totals
    ''' into the last row.
    ''' </summary>
    Private Sub dgvPlanning_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgvPlanning.DataBindingComplete
        Dim i As Integer = 0
        ' intLagerSaldo holds the running available balance; the two totals sum the best and
        ' reserverat columns over all rows.
        Dim intLagerSaldo As Integer = 0, intTotalBeställt As Integer = 0, intTotalReserverat As Integer = 0
        Dim dgvCellStyle As DataGridViewCellStyle = New DataGridViewCellStyle

        '--------------------------- Present grid data according to customer requirements ------------------------
        Try
            ' Columns added inside the loop raise Columns.Count, so the loop also visits them;
            ' their names match none of the checks below.
            Do While i < dgvPlanning.Columns.Count
                dgvPlanning.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                dgvPlanning.ColumnHeadersDefaultCellStyle.Font = lblClient_font.Font
                If dgvPlanning.Columns(i).Name = "artnr" Then
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(1594)
                    dgvPlanning.Columns(i).Visible = False
                End If
                If UCase(dgvPlanning.Columns(i).Name) = UCase("best") Then
                    dgvPlanning.Columns(i).Visible = False
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(1330)
                    ' The Contains checks stop a later binding from adding the same display column
                    ' twice. The source columns are hidden and copied across in the row loop,
                    ' where DBNull becomes 0.
                    If Not dgvPlanning.Columns.Contains("Beställt") Then
                        dgvPlanning.Columns.Add("Beställt", "Beställt")
                        dgvPlanning.Columns("Beställt").Visible = True
                    End If
                End If
                If UCase(dgvPlanning.Columns(i).Name) = UCase("reserverat") Then
                    dgvPlanning.Columns(i).Visible = False
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(2505)
                    If Not dgvPlanning.Columns.Contains("Reserverat antal") Then
                        dgvPlanning.Columns.Add("Reserverat antal", "Reserverat antal")
                        dgvPlanning.Columns("Reserverat antal").Visible = True
                    End If
                End If
                If dgvPlanning.Columns(i).Name = "saldo" Then
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(2506)
                    dgvPlanning.Columns(i).Visible = False
                    If Not dgvPlanning.Columns.Contains("Disp.saldo") Then
                        dgvPlanning.Columns.Add("Disp.saldo", "Disp.saldo")
                        dgvPlanning.Columns("Disp.saldo").Visible = True
                    End If
                    ' The width is set on each pass, so it also applies when the column already
                    ' existed.
                    dgvPlanning.Columns("Disp.saldo").Width = 200
                End If
                If dgvPlanning.Columns(i).Name = "record_no" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "period" Then : dgvPlanning.Columns(i).Visible = False : End If
                ' The comparison ignores case, so this still matches after the rename to "Datum"
                ' on a later binding.
                If UCase(dgvPlanning.Columns(i).Name) = UCase("datum") Then : dgvPlanning.Columns(i).Visible = True
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(1329)
                    dgvPlanning.Columns(i).Name = "Datum"
                End If
                If dgvPlanning.Columns(i).Name = "datum0" Then : dgvPlanning.Columns(i).Visible = False : End If
                If UCase(dgvPlanning.Columns(i).Name) = UCase("trans") Then : dgvPlanning.Columns(i).Visible = True
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(361)
                End If
                If dgvPlanning.Columns(i).Name = "sortering" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "status" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "status_rad" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "ordernr" Then : dgvPlanning.Columns(i).Visible = True
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(960)
                End If
                If UCase(dgvPlanning.Columns(i).Name) = UCase("lev_kund") Then : dgvPlanning.Columns(i).Visible = True
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(2507)
                End If
                If dgvPlanning.Columns(i).Name = "cc_extra" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_extra2" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "art_id" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "bf_antal" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "bf_datum" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "ln_today" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "ln_today_ledtid" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "art_sak_lag" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "stalle" Then : dgvPlanning.Columns(i).Visible = True
                    dgvPlanning.Columns(i).HeaderText = tlFensavo.Tl(2499)
                End If
                If dgvPlanning.Columns(i).Name = "pstatus" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "radnr" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "avvikelse_finns" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "tn_nr" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "kfg_nr" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_konfig_exists" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_extra1" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_forsening_konstaterad" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_row_id" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_orsakande_typ" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_orsakande_id" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_orsakande_id" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_orsakande_ordernr" Then : dgvPlanning.Columns(i).Visible = False : End If
                If dgvPlanning.Columns(i).Name = "cc_message_tn_nr" Then : dgvPlanning.Columns(i).Visible = False : End If

                i += 1
            Loop

            '------------------------------ Replace numeric items with strings/alpha --------------------------------
            i = 0 : intLagerSaldo = 0
            ' The first row's saldo is the opening balance, so an empty grid skips this to avoid
            ' indexing row 0.
            If dgvPlanning.Rows.Count > 0 Then
                intLagerSaldo = dgvPlanning.Rows(i).Cells("saldo").Value
            End If
            Do While i < dgvPlanning.Rows.Count
                ' Codes 2, 4, 10 and 7 become translated texts; code 1 and any other code keep
                ' their raw value.
                Select Case IIf(IsDBNull(dgvPlanning.Rows(i).Cells("trans").Value), "", dgvPlanning.Rows(i).Cells("trans").Value)
                    Case "1" ' Kundordrar
                    Case "2" ' Tillverkning
                        dgvPlanning.Rows(i).Cells("trans").Value = tlFensavo.Tl(2491)
                    Case "4" ' Inköp
                        dgvPlanning.Rows(i).Cells("trans").Value = tlFensavo.Tl(2492)
                    Case "10" ' Materialbehov
                        dgvPlanning.Rows(i).Cells("trans").Value = tlFensavo.Tl(2493)
                    Case "7" ' Justeringar
                        dgvPlanning.Rows(i).Cells("trans").Value = tlFensavo.Tl(2494)
                End Select
                ' Change font color according to type of transaction i.e uniquely for  ("Tillverkning") & ("Materialbehov")
                Select Case IIf(IsDBNull(dgvPlanning.Rows(i).Cells("trans").Value), "", dgvPlanning.Rows(i).Cells("trans").Value)
                    Case "Tillverkning"
                        dgvPlanning.Rows(i).Cells("trans").Style.ForeColor = Color.Red
                    Case "Materialbehov"
                        dgvPlanning.Rows(i).Cells("trans").Style.ForeColor = Color.Red
                    Case "Inköp"
                        dgvPlanning.Rows(i).Cells("trans").Style.ForeColor = Color.Gold
                    Case "Försäljning"
                        dgvPlanning.Rows(i).Cells("trans").Style.ForeColor = Color.Green
                End Select
                ' DBNull becomes 0 in the display columns, so rows without a value show 0.
                dgvPlanning.Rows(i).Cells("Beställt").Value = IIf(IsDBNull(dgvPlanning.Rows(i).Cells("best").Value), 0, dgvPlanning.Rows(i).Cells("best").Value)
                dgvPlanning.Rows(i).Cells("Reserverat antal").Value = IIf(IsDBNull(dgvPlanning.Rows(i).Cells("reserverat").Value), 0, dgvPlanning.Rows(i).Cells("reserverat").Value)

                If Not IsDBNull(dgvPlanning.Rows(i).Cells("best").Value) Then : intTotalBeställt += dgvPlanning.Rows(i).Cells("best").Value : End If
                If Not IsDBNull(dgvPlanning.Rows(i).Cells("reserverat").Value) Then : intTotalReserverat += dgvPlanning.Rows(i).Cells("reserverat").Value : End If
                ' The balance moves only when both quantities are present. For example, an opening
                ' saldo of 100 with best 20 and reserverat 50 on the first row gives 70, and a
                ' next row with best 0 and reserverat 30 gives 40.
                If Not IsDBNull(dgvPlanning.Rows(i).Cells("best").Value) And Not IsDBNull(dgvPlanning.Rows(i).Cells("reserverat").Value) Then
                    intLagerSaldo = intLagerSaldo + dgvPlanning.Rows(i).Cells("best").Value - dgvPlanning.Rows(i).Cells("reserverat").Value
                End If
                dgvPlanning.Rows(i).Cells("saldo").ReadOnly = False
                ' Each row shows the balance after its own quantities have been applied.
                dgvPlanning.Rows(i).Cells("Disp.saldo").Value = intLagerSaldo
                i += 1
            Loop

            ' After the loop i equals the row count, so i - 1 is the last row, the blank one
            ' appended by getPlanningData. Its cells get the totals as text, and its balance is
            ' blanked.
            If dgvPlanning.Rows.Count > 0 Then
                dgvPlanning.Rows(i - 1).Cells("beställt").Value = intTotalBeställt.ToString
                dgvPlanning.Rows(i - 1).Cells("Reserverat antal").Value = intTotalReserverat.ToString
                dgvPlanning.Rows(i - 1).Cells("Disp.saldo").Value = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in dgvPlanning.DataBindingComplete, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        '---------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub dgvPlanning_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPlanning.RowValidated
    End Sub
    ''' <summary>
    ''' Called from the Load handler after the translation texts exist, since each caption is looked
    ''' up by its numeric index.
    ''' </summary>
    Private Sub translateScreenTexts()
        lblPartNo.Text = tlFensavo.Tl(107)
        btnArticleQuery_abort.Text = tlFensavo.Tl(484)
        Me.Text = tlFensavo.Tl(1344)
        tabArticlePlanning.TabPages("tabpPlanning").Text = tlFensavo.Tl(2495)
        tabArticlePlanning.TabPages("tabpStorageLog").Text = tlFensavo.Tl(2496)
    End Sub

    Private Sub gbHeader_Enter(sender As Object, e As EventArgs) Handles gbHeader.Enter

    End Sub

    ''' <summary>
    ''' Any text change, whether typed or from a selection, blanks the description until the
    ''' selection handler or the Load handler writes it again.
    ''' </summary>
    Private Sub cbPartNo_TextChanged(sender As Object, e As EventArgs) Handles cbPartNo.TextChanged
        lblPartDesc.Text = ""
    End Sub

    ''' <summary>
    ''' Switching tabs refetches the newly shown tab's data for the current part.
    ''' </summary>
    Private Sub tabArticlePlanning_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabArticlePlanning.SelectedIndexChanged
        Select Case tabArticlePlanning.SelectedTab.Name
            Case "tabpPlanning" : LoadGridOnDemand()
            Case "tabpStorageLog" : reload_storage_view()
        End Select
    End Sub

    Private Sub tabArticlePlanning_TabIndexChanged(sender As Object, e As EventArgs) Handles tabArticlePlanning.TabIndexChanged
    End Sub
    ''' <summary>
    ''' With an empty part number the storage grid keeps whatever it showed before.
    ''' </summary>
    Private Sub reload_storage_view()
        If Len(cbPartNo.Text) > 0 Then
            dgvStorageView.DataSource = getStorageLogData(cbPartNo.Text)
        End If
    End Sub
    ''' <summary>
    ''' Like getPlanningData, this uses the proxy when configured and returns an empty DataView on
    ''' no rows or error. The request sends only the part number, not the company values.
    ''' </summary>
    Public Function getStorageLogData(strArtNr As String) As DataView
        Dim dvReturn As New DataView
        Try
            If Len(strArtNr) > 0 Then
                Dim dt_storage_log As New DataSet
                If BolProxy Then : objws = webservicelocal_proxy() : End If
                dt_storage_log = objws.fensavo_get_storage_log(strArtNr)
                If dt_storage_log.IsInitialized And dt_storage_log.Tables(0).Rows.Count > 0 Then
                    dvReturn = dt_storage_log.Tables(0).DefaultView
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmArticleQuery [getStorageLogData], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return dvReturn
    End Function
    Private Sub dgvStorageView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvStorageView.CellFormatting
        e.CellStyle.Font = lblClient_font.Font
    End Sub
    ''' <summary>
    ''' Runs after each binding of the storage grid, making columns unsortable, setting translated
    ''' headers for known names and hiding two columns; any other column keeps its data name.
    ''' </summary>
    Private Sub dgvStorageView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgvStorageView.DataBindingComplete
        Dim i As Integer = 0
        Do While i < dgvStorageView.Columns.Count()
            dgvStorageView.ColumnHeadersDefaultCellStyle.Font = lblClient_font.Font
            dgvStorageView.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Select Case dgvStorageView.Columns(i).Name
                Case "ll_datum" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(41)
                Case "ll_userid" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2497)
                Case "rut_kort_logg" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2498)
                Case "ll_ordernr" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(960)
                Case "ll_stalle" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2500)
                Case "ll_plats" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2499)
                Case "ll_saldo_delta" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2501)
                Case "ll_saldo_akt" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2502)
                Case "ll_saldo_akt1" : dgvStorageView.Columns(i).Visible = False
                Case "ll_rev" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2503)
                Case "ll_chargenr" : dgvStorageView.Columns(i).Visible = False
                Case "ll_proj" : dgvStorageView.Columns(i).HeaderText = tlFensavo.Tl(2504)
            End Select
            i += 1
        Loop
    End Sub
    ''' <summary>
    ''' Closes the form without returning any value to the caller.
    ''' </summary>
    Private Sub btnArticleQuery_abort_Click(sender As Object, e As EventArgs) Handles btnArticleQuery_abort.Click
        Me.Close()
    End Sub
End Class
