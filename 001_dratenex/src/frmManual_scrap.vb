''' <summary>
''' A dialog for reporting scrap by hand on the machine given to the constructor. The constructor
''' registers the scrap-reason combo box in a dictionary and asks the shared data manager to load
''' scrap reasons; when its dataLoaded event fires, DataManagerDataLoaded sends the data to
''' LoadComboBox for each matching control whose stored timestamp differs. The report button reads
''' date, time, quantity, user and the chosen reason, sends a receive_scrap request, and turns the
''' returned message into a dialog or a short confirmation. On success it raises
''' ManualReportCreated. Closing the form drops the data-manager reference so its events stop
''' reaching the form.
''' </summary>
Public Class frmManual_scrap

    Private machine_id As String
    Public Event ManualReportCreated()

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on DataManagerDataLoaded can subscribe to
    ''' dataLoaded; setting this to Nothing detaches that handler.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager

    ''' <summary>
    ''' Keyed by control name; only controls registered here get filled when data arrives.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    Public Sub New(machine_id As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.machine_id = machine_id

        Me.deDate.EditValue = Now.Date
        Me.teTime.EditValue = Now

        TranslateForm()

        ' The guard keeps Dictionary.Add from throwing ArgumentException on a duplicate key.
        If Not Me.dictDataManagerObjects.ContainsKey(Me.cbeScrap_reason.Name) Then

            Dim clsDataContainer As New clsDataObjectContainer(Me.cbeScrap_reason.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ScrapReason)
            clsDataContainer.setContainer(Me.cbeScrap_reason)
            Me.dictDataManagerObjects.Add(Me.cbeScrap_reason.Name, clsDataContainer)

        End If

        ' Registration happens first because the handler fills only controls already in the
        ' dictionary.
        Me.DataManager.loadData(clsData.enmDataType.ScrapReason)

        'Add additional comboboxes here, also under the call of loadData

    End Sub

    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded

        Try

            For Each dataObject As KeyValuePair(Of String, clsDataObjectContainer) In Me.dictDataManagerObjects

                ' A container whose timestamp matches the incoming data is skipped, so the same
                ' load arriving twice does not refill the list or reset the selection.
                If dataObject.Value.DataTimeStamp <> data.tmsLastUpdate Then

                    If dataObject.Value.dataType = data.getDataType Then

                        Select Case dataObject.Value.getContainerType
                            Case clsDataObjectContainer.enmContainerType.ComboBox

                                LoadComboBox(data, dataObject.Value)

                            Case Else


                        End Select

                    End If

                End If

            Next

        Catch ex As Exception
            modShared.logg("Exception in frmManual_scrap - DataManagerDataLoaded, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills a DevExpress ComboBoxEdit or a WinForms ComboBox from the named table of the data set.
    ''' Each item's value is the code column and its text is "code - description"; for example, code
    ''' "A1" with description "Bent" gives the text "A1 - Bent". Nothing is filled when the data set
    ''' is Nothing or has no tables.
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)

        Try

            Dim dsData As DataSet = data.getData
            Dim dtMain As DataTable

            If dsData IsNot Nothing Then

                If dsData.Tables.Count > 0 Then

                    dtMain = dsData.Tables(data.dataTableName)

                    Dim objComboBox = ContainerObject.getContainer

                    If TypeOf objComboBox Is DevExpress.XtraEditors.ComboBoxEdit Then

                        Dim cbMyCombobox As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(objComboBox, DevExpress.XtraEditors.ComboBoxEdit)

                        cbMyCombobox.Properties.Items.Clear()

                        For Each row As DataRow In dtMain.Rows

                            cbMyCombobox.Properties.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))

                        Next

                        ' Unless skipSelection is set, the first item is selected. That would be
                        ' the None or All entry in the WinForms branch when either is added.
                        If Not ContainerObject.skipSelection Then
                            cbMyCombobox.SelectedIndex = 0
                        End If

                    ElseIf TypeOf objComboBox Is ComboBox Then

                        Dim cbMyCombobox As ComboBox = DirectCast(objComboBox, ComboBox)

                        ' The None and All entries are added before the data rows, so they head
                        ' the list.
                        If ContainerObject.AddNone Then
                            cbMyCombobox.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & modShared.tlFensavo.Tl(580) & ">"))
                        End If

                        If ContainerObject.AddAll Then
                            cbMyCombobox.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & modShared.tlFensavo.Tl(570) & ">"))
                        End If

                        For Each row As DataRow In dtMain.Rows

                            cbMyCombobox.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))

                        Next

                        If Not ContainerObject.skipSelection Then
                            cbMyCombobox.SelectedIndex = 0
                        End If

                    End If

                    ' The timestamp is stored only when a table existed, so a later load with the
                    ' same timestamp is ignored by DataManagerDataLoaded.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                End If

            End If

        Catch ex As Exception
            modShared.logg("Exception in frmManual_scrap - LoadComboboxes, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Labels come from the translation lookup by number; any failure is logged and the designer
    ''' text stays.
    ''' </summary>
    Private Sub TranslateForm()

        Try

            Me.Text = tlFensavo.Tl(5969)

            Me.lblDate.Text = tlFensavo.Tl(41)
            Me.lblQuantity.Text = tlFensavo.Tl(4688)
            Me.lblScrap_reason.Text = tlFensavo.Tl(357)
            Me.btnManual_report.Text = tlFensavo.Tl(588)

        Catch ex As Exception
            modShared.logg("Exception occured in frmManual_scrap - TranslateForm, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnManual_report_Click(sender As Object, e As EventArgs) Handles btnManual_report.Click

        Try

            ' The date part comes from deDate and the clock part from teTime, joined as
            ' "yyyy-MM-dd HH:mm:ss".
            Dim trans_time As String = Me.deDate.DateTime.ToString("yyyy-MM-dd") & " " & Me.teTime.Time.ToString("HH:mm:ss")
            Dim qty As Double = Convert.ToDouble(seQuantity.Value)
            Dim employee As String = usFensavo.Username
            Dim scrap_reason As String = ""
            ' With no selection the reason stays empty, the request below is skipped and the
            ' generic message is shown.
            If Me.cbeScrap_reason.SelectedIndex <> -1 Then
                scrap_reason = CType(Me.cbeScrap_reason.SelectedItem, TextToValue).value
            End If

            Dim message As String = ""

            ' All four values must be set, so a quantity of zero sends nothing.
            If trans_time <> "" And qty <> 0 And employee <> "" And scrap_reason <> "" Then

                Dim jsData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.receive_scrap)
                Dim jsReturn As New FensavoReturnData

                jsData.AddValue("machine_id", machine_id)
                jsData.AddValue("trans_time", trans_time)
                jsData.AddValue("card_no", Integer.MinValue)
                jsData.AddValue("scrap_reason", scrap_reason)
                jsData.AddValue("employee", IIf(IsNothing(modShared.StrEmployee), "", modShared.StrEmployee))
                jsData.AddValue("scrap_qty", qty)
                jsData.AddValue("scrap_text", "")
                jsData.AddValue("employee", employee)
                jsData.AddValue("assign_p_order", False)
                jsData.AddValue("trigger_logic", 1)

                jsReturn = jsData.Execute

                message = jsReturn.call_message

                ' A translated server message, when present, replaces the raw call_message for
                ' display.
                If jsReturn.call_message_translation <> Nothing Then
                    message = jsReturn.call_message_translation.ToString
                End If

                If jsReturn.call_code <> Nothing Then
                    modShared.logg("Failed reporting manual scrap, message : " & jsReturn.call_message)
                End If

            End If

            ' The order matters: the exact no-card_no text must be tested before the general
            ' "error" prefix, and a numeric reply is shown as the translation with that number.
            If message = "" Then
                MsgBox(tlFensavo.Tl(5966))
            ElseIf message = "error, no card_no found" Then
                MsgBox(tlFensavo.Tl(5966) & vbNewLine & tlFensavo.Tl(5967))


                'Kortnummer finns inte inlagt. Anvisning till ADMIN
                'Aktivera serviceanvändaren under SERVERADMIN:SPRÅK_KONFIGURATION. Logga ut och in igen i PC-klienten, lägg upp kort till den person som har serviceanvändaren inlagd. Anmäl igen i PC-klienten, då användare är inlagd. 
            ElseIf message.StartsWith("error") Then
                MsgBox(tlFensavo.Tl(5966))
            ElseIf IsNumeric(message) Then
                MsgBox(tlFensavo.Tl(CInt(message)), vbExclamation, modStart.StrApp)
            ElseIf message <> "OK" Then
                MsgBox(message, MsgBoxStyle.Critical, modStart.StrApp)
            ElseIf message = "OK" Then

                ' Shows the confirmation text for 1500 in a small centred box over this form, then
                ' raises ManualReportCreated for listeners.
                Dim delay As New frmThree_second_message
                delay = New frmThree_second_message
                delay.message = tlFensavo.Tl(2686)
                delay.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                delay.text_align = "middlecenter"
                delay.Size = New Point(285, 100)
                delay.parent_control = Me
                delay.delay = 1500

                delay.Show()

                RaiseEvent ManualReportCreated()

            End If

        Catch ex As Exception
            modShared.logg("Exception occured in frmManual_scrap - btnManual_report_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub frmManual_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centres the dialog over its parent when it loads.
        Me.CenterToParent()
    End Sub

    Private Sub frmManual_report_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Assigning Nothing to the WithEvents field removes the dataLoaded handler from the shared
        ' manager.
        Me.DataManager = Nothing
    End Sub

End Class
