' Builds the parameter-selection panel for a report from a list of clsDataObjectContainer
' descriptions, fills its list editors when clsDataManager reports loaded data, and saves or
' restores the chosen values as a flat XML document. loadReportSelection places each component's
' editor in a grid, links date editors to time-interval and card-number pickers, and asks the data
' manager for each component's data. The dataLoaded handler then routes each result to a loader
' for that editor type, which rebuilds the editor's items. The component list, reportName and
' report are shared state read by these steps, by the schema rebuild that combo box changes
' trigger, and by clearLists. generateReportSettingsXml and loadReportSettingsFromXml walk the
' same control tree by name and convert values through the get_control_value and set_control_value
' dispatchers.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout.Helpers

''' <summary>
''' Keeps the component list between loadReportSelection and later dataLoaded events, so one
''' instance serves one report selection at a time; a second loadReportSelection call replaces the
''' list that data loading and schema rebuilding read.
''' </summary>
Public Class clsReportSelectionFactory

    ''' <summary>
    ''' Declared WithEvents so that dataLoaded below can handle this object's dataLoaded event
    ''' through its Handles clause; assigning a different manager moves that subscription to the new
    ''' object.
    ''' </summary>
    Friend WithEvents dataManager As clsDataManager

    Private Const intLabelDistanceY As Integer = 20
    ''' <summary>
    ''' Height given to a cell panel that holds an editor without a label; it becomes that
    ''' component's row height in the master grid.
    ''' </summary>
    Private Const intComponentDistanceY As Integer = 30
    Private Const intFullDistanceY As Integer = 50
    ''' <summary>
    ''' Raised for a click on any button component built by getComponentWithoutLabelLayoutPanel,
    ''' with the button itself as sender so a listener can tell buttons apart.
    ''' </summary>
    Public Event buttonClickedEvent(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Name given to the master grid; generateReportSettingsXml and loadReportSettingsFromXml look
    ''' for this exact name to know they must read or write the editors nested inside its cell
    ''' panels.
    ''' </summary>
    Private tableLayoutPanelHeadName As String = "tableLayoutPanelHead"
    ''' <summary>
    ''' Name set on every per-component cell panel; the settings code does not test it but reaches
    ''' those panels as the children of the master grid.
    ''' </summary>
    Private tableLayoutPanelChildName As String = "tableLayoutPanelChild"
    ''' <summary>
    ''' Set by loadReportSelection to the caller's own list object, so dataLoaded,
    ''' recreateAndUpdateXmlSchema and clearLists all work on the list the caller holds.
    ''' </summary>
    Private lstComponents As List(Of clsDataObjectContainer)
    Private strReportName As String
    ''' <summary>
    ''' Passed to every component's setContainer call and used as the prefix of static data keys, so
    ''' it must be set before loadReportSelection runs.
    ''' </summary>
    Public Property reportName() As String
        Get
            Return strReportName
        End Get
        Set(value As String)
            strReportName = value
        End Set
    End Property

    Private MyReport As clsReports
    ''' <summary>
    ''' Supplies the base data set for the XML schema; while it is Nothing, getReportXmlSchema
    ''' returns Nothing and combo box changes rebuild no schema.
    ''' </summary>
    Public Property report() As clsReports
        Get
            Return MyReport
        End Get
        Set(ByVal value As clsReports)
            MyReport = value
        End Set
    End Property

    ''' <summary>
    ''' Only keeps the manager; because the field is WithEvents, this assignment also starts
    ''' handling its dataLoaded event.
    ''' </summary>
    Public Sub New(ByRef dataManager As clsDataManager)
        Me.dataManager = dataManager
    End Sub

    ''' <summary>
    ''' Builds and returns the master grid for the given components; with Nothing it returns an
    ''' empty, unnamed panel. The grid has three columns of 150, 150 and 50 pixels, each component
    ''' goes to the cell given by its location, and each row takes the height of its cell panel.
    ''' Data is requested for every component, including ones outside the first three columns that
    ''' get no cell, and the results arrive later through dataLoaded. Any exception is logged and
    ''' the grid built so far is returned.
    ''' </summary>
    Public Function loadReportSelection(ByRef lstComponents As List(Of clsDataObjectContainer)) As TableLayoutPanel
        Dim tableLayoutPanelMaster As TableLayoutPanel = New TableLayoutPanel
        Dim intTotalDistanceY As Integer = 0
        Try
            If lstComponents Is Nothing = False Then
                ' Stored before the loop so that dataLoaded, which handles the data requested
                ' below, can find these components.
                Me.lstComponents = lstComponents
                tableLayoutPanelMaster.AutoSize = True
                tableLayoutPanelMaster.Name = tableLayoutPanelHeadName
                'A table layout panel has a property called “Columns & Rows” that determines how many columns and rows that are present in the TableLayoutPanel. A TableLayoutPanel also gives the user an ability to manually add or remove columns/rows from the controls using the “ColumnCounts” and “RowCounts” properties respectively.
                tableLayoutPanelMaster.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 150))
                tableLayoutPanelMaster.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 150))
                tableLayoutPanelMaster.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 50))
                tableLayoutPanelMaster.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
                tableLayoutPanelMaster.ColumnCount = 3
                tableLayoutPanelMaster.Margin = New Padding(0)
                ' Each component is placed, linked and then has its data requested, in list order;
                ' that order matters for the picker linking below.
                For Each component As clsDataObjectContainer In lstComponents
                    ' Only columns 0 to 2 exist because ColumnCount is 3, so a component with a
                    ' larger X gets no panel but still has its data requested further down.
                    If component.location.X <= 2 Then
                        ' Pads the grid with 50-pixel rows up to row Y. Example: RowCount 1 and Y
                        ' = 3 add styles for i = 1, 2 and 3, giving four styles, and set RowCount
                        ' to 4; row 3 is then resized below to the child's height.
                        If tableLayoutPanelMaster.RowCount < component.location.Y Then
                            For i = tableLayoutPanelMaster.RowCount To component.location.Y
                                tableLayoutPanelMaster.RowStyles.Add(New RowStyle(SizeType.Absolute, 50))
                            Next
                            tableLayoutPanelMaster.RowCount = component.location.Y + 1
                        End If
                        ' The child's Height, set to 30, 40 or 60 inside getComponentLayoutPanel
                        ' depending on its layout, decides the height of this row.
                        Dim tableLayoutPanelChild = getComponentLayoutPanel(component)
                        ' If the row already has a style it is replaced with the child's height,
                        ' so with two components on one row the later one decides the height.
                        ' Otherwise, as when the first component sits at Y = 0 and no style exists
                        ' yet, a new style is appended and RowCount follows it.
                        If tableLayoutPanelMaster.RowStyles.Count >= component.location.Y + 1 Then
                            If tableLayoutPanelMaster.RowStyles(component.location.Y).Height <> tableLayoutPanelChild.Height Then
                                tableLayoutPanelMaster.RowStyles(component.location.Y) = New RowStyle(SizeType.Absolute, tableLayoutPanelChild.Height)
                            End If
                        Else
                            tableLayoutPanelMaster.RowStyles.Add(New RowStyle(SizeType.Absolute, tableLayoutPanelChild.Height))
                            tableLayoutPanelMaster.RowCount = component.location.Y + 1
                        End If
                        intTotalDistanceY += tableLayoutPanelChild.Height
                        ' Adding with a column and row puts the panel in that cell; the column
                        ' span lets one component stretch over several of the three columns.
                        tableLayoutPanelMaster.Controls.Add(tableLayoutPanelChild, component.location.X, component.location.Y)
                        tableLayoutPanelMaster.SetColumnSpan(tableLayoutPanelChild, component.columnSpan)
                        ' Links the time-interval picker to the date and time editors of the other
                        ' components by name: a name containing Start feeds the start fields and
                        ' one containing Stop feeds the stop fields. A DateAndTimeEdit gives both
                        ' its date and its time editor, while a plain DateEdit sets only the date
                        ' field. If several components match, the last one in the list wins, and a
                        ' failure is only logged, leaving the picker in the grid without its
                        ' links.
                        If component.getContainerType() = clsDataObjectContainer.enmContainerType.TimeIntervalPicker Then
                            Try
                                For Each secondaryComponent In lstComponents
                                    If secondaryComponent.getContainerType = clsDataObjectContainer.enmContainerType.DateAndTimeEdit And secondaryComponent.name.Contains("Start") Then
                                        Dim tmpTime_InterVal_picker = DirectCast(component.getContainer, ucTimeIntervalPicker)
                                        DirectCast(component.getContainer, ucTimeIntervalPicker).start_date_picker = DirectCast(secondaryComponent.getContainer, clsDateAndTimeEdit).dateEdit
                                        DirectCast(component.getContainer, ucTimeIntervalPicker).start_time_picker = DirectCast(secondaryComponent.getContainer, clsDateAndTimeEdit).timeEdit
                                    ElseIf secondaryComponent.getContainerType = clsDataObjectContainer.enmContainerType.DateAndTimeEdit And secondaryComponent.name.Contains("Stop") Then
                                        DirectCast(component.getContainer, ucTimeIntervalPicker).stop_date_picker = DirectCast(secondaryComponent.getContainer, clsDateAndTimeEdit).dateEdit
                                        DirectCast(component.getContainer, ucTimeIntervalPicker).stop_time_picker = DirectCast(secondaryComponent.getContainer, clsDateAndTimeEdit).timeEdit
                                    ElseIf secondaryComponent.getContainerType = clsDataObjectContainer.enmContainerType.DateEdit And secondaryComponent.name.Contains("Start") Then
                                        DirectCast(component.getContainer, ucTimeIntervalPicker).start_date_picker = secondaryComponent.getContainer
                                    ElseIf secondaryComponent.getContainerType = clsDataObjectContainer.enmContainerType.DateEdit And secondaryComponent.name.Contains("Stop") Then
                                        DirectCast(component.getContainer, ucTimeIntervalPicker).stop_date_picker = secondaryComponent.getContainer
                                    End If
                                Next
                            Catch ex As Exception
                                logg("Exception in clsReportSelectionFactory - loadReportSelection, message: " & ex.Message)
                            End Try
                        End If
                        ' Copies the start and stop editors from a time-interval picker into the
                        ' card-number picker. The fields are read at this moment, so they hold the
                        ' links made above only if the time-interval picker comes earlier in
                        ' lstComponents than this component; with several time-interval pickers
                        ' the last one wins.
                        If component.getContainerType() = clsDataObjectContainer.enmContainerType.CardNoPicker Then
                            Try
                                For Each secondaryComponent In lstComponents
                                    If secondaryComponent.getContainerType = clsDataObjectContainer.enmContainerType.TimeIntervalPicker Then
                                        Dim tmpCardNoPicker As ucCardNoPicker = DirectCast(component.getContainer, ucCardNoPicker)
                                        DirectCast(component.getContainer, ucCardNoPicker).StartDate = DirectCast(secondaryComponent.getContainer, ucTimeIntervalPicker).start_date_picker
                                        DirectCast(component.getContainer, ucCardNoPicker).StartTime = DirectCast(secondaryComponent.getContainer, ucTimeIntervalPicker).start_time_picker
                                        DirectCast(component.getContainer, ucCardNoPicker).StopDate = DirectCast(secondaryComponent.getContainer, ucTimeIntervalPicker).stop_date_picker
                                        DirectCast(component.getContainer, ucCardNoPicker).StopTime = DirectCast(secondaryComponent.getContainer, ucTimeIntervalPicker).stop_time_picker
                                    End If
                                Next
                            Catch ex As Exception
                                logg("Exception in clsReportSelectionFactory - loadReportSelection, message: " & ex.Message)
                            End Try
                        End If
                    End If
                    ' Static data is keyed by report and component name, so report Sales with
                    ' component cmbShop gives Sales_cmbShop; other components only name a data
                    ' type and are filled when data of that type arrives.
                    If component.dataType = clsData.enmDataType.StaticData Then
                        dataManager.loadStaticData(reportName + "_" + component.name, component.listOfData)
                    Else
                        dataManager.loadData(component.dataType)
                    End If
                    ' Only combo boxes marked shouldUpdateXmlSchema get the handler, so a change
                    ' of their selection rebuilds the XML schema of the components that need one;
                    ' a failure to attach is ignored.
                    If component.shouldUpdateXmlSchema Then
                        Try
                            If component.getContainerType() = clsDataObjectContainer.enmContainerType.ComboBox Then
                                AddHandler component.eventComboBoxSelectedIndexChanged, AddressOf recreateAndUpdateXmlSchema
                            End If
                        Catch ex As Exception

                        End Try
                    End If
                Next
                ' A final 100 percent row after the last component takes the remaining height, so
                ' the component rows keep their absolute sizes.
                tableLayoutPanelMaster.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
                tableLayoutPanelMaster.RowCount += 1
            End If
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - loadReportSelection, message: " & ex.Message)
        End Try
        Return tableLayoutPanelMaster
    End Function

    ''' <summary>
    ''' Chooses the cell layout from the label and the container type: empty label text gives a
    ''' single 30-pixel row with just the editor, a DateAndTimeEdit gives a 60-pixel panel with
    ''' label, date and time rows, and anything else a 40-pixel panel with the label above the
    ''' editor. Errors are logged and the panel built so far, possibly Nothing, is returned.
    ''' </summary>
    Private Function getComponentLayoutPanel(ByRef component As clsDataObjectContainer) As Windows.Forms.TableLayoutPanel
        Dim tlp As TableLayoutPanel = Nothing
        Try
            Dim l As LabelControl
            l = component.getLabel

            If l.Text = "" Then
                tlp = getComponentWithoutLabelLayoutPanel(component)
            ElseIf component.getContainerType = clsDataObjectContainer.enmContainerType.DateAndTimeEdit Then
                tlp = getComponentDateAndTimeEditLayoutPanel(component)
            Else
                tlp = New TableLayoutPanel

                'A table layout panel has a property called “Columns & Rows” that determines how many columns and rows that are present in the TableLayoutPanel. A TableLayoutPanel also gives the user an ability to manually add or remove columns/rows from the controls using the “ColumnCounts” and “RowCounts” properties respectively.
                tlp.Name = tableLayoutPanelChildName
                tlp.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
                ' Two 20-pixel rows, label above editor, add up to the 40-pixel Height set below,
                ' which the master grid then uses as the row height.
                tlp.RowStyles.Add(New RowStyle(SizeType.Absolute, 20))
                tlp.RowStyles.Add(New RowStyle(SizeType.Absolute, 20))
                tlp.ColumnCount = 1
                tlp.RowCount = 2

                logg(component.name)
                tlp.Height = 40
                tlp.Controls.Add(l, 0, 0)
                tlp.Controls.Add(component.setContainer(reportName), 0, 1)
            End If
            tlp.Margin = New Padding(0)
            ' Fill docking makes the panel take its whole grid cell, and the zero margin keeps
            ' neighbouring cells flush.
            tlp.Dock = DockStyle.Fill
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComponentLayoutPanel, message: " & ex.Message)
        End Try
        Return tlp
    End Function

    ''' <summary>
    ''' Builds the single-row panel for a component without label text. Buttons are the one type
    ''' whose click is forwarded, through buttonClicked, as buttonClickedEvent; every other type
    ''' just places what setContainer returns.
    ''' </summary>
    Private Function getComponentWithoutLabelLayoutPanel(ByRef component As clsDataObjectContainer) As Windows.Forms.TableLayoutPanel
        Dim tableLayoutPanel = New TableLayoutPanel
        Try
            'A table layout panel has a property called “Columns & Rows” that determines how many columns and rows that are present in the TableLayoutPanel. A TableLayoutPanel also gives the user an ability to manually add or remove columns/rows from the controls using the “ColumnCounts” and “RowCounts” properties respectively.
            tableLayoutPanel.Name = tableLayoutPanelChildName
            tableLayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            tableLayoutPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            tableLayoutPanel.ColumnCount = 1
            tableLayoutPanel.RowCount = 1

            tableLayoutPanel.Height = intComponentDistanceY
            If component.getContainerType = clsDataObjectContainer.enmContainerType.Button Then
                Dim btn As SimpleButton = component.setContainer(reportName)
                AddHandler btn.Click, AddressOf buttonClicked
                tableLayoutPanel.Controls.Add(btn, 0, 0)
            Else
                tableLayoutPanel.Controls.Add(component.setContainer(reportName), 0, 0)
            End If
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComponentLayoutPanel, message: " & ex.Message)
        End Try
        Return tableLayoutPanel
    End Function

    ''' <summary>
    ''' Gives a DateAndTimeEdit three rows: the label, then the date editor, then the time editor,
    ''' both taken from the container that setContainer returns. Both editors end up as direct
    ''' children of this panel, the level at which the settings methods read and write values.
    ''' </summary>
    Private Function getComponentDateAndTimeEditLayoutPanel(ByRef component As clsDataObjectContainer) As Windows.Forms.TableLayoutPanel
        Dim tableLayoutPanel = New TableLayoutPanel
        Try
            Dim lbl As LabelControl = component.getLabel
            Dim dateAndTimeEdit As clsDateAndTimeEdit = component.setContainer(reportName)
            'A table layout panel has a property called “Columns & Rows” that determines how many columns and rows that are present in the TableLayoutPanel. A TableLayoutPanel also gives the user an ability to manually add or remove columns/rows from the controls using the “ColumnCounts” and “RowCounts” properties respectively.
            tableLayoutPanel.Name = tableLayoutPanelChildName
            tableLayoutPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            tableLayoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 20))
            tableLayoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 20))
            tableLayoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 20))
            tableLayoutPanel.ColumnCount = 1
            tableLayoutPanel.RowCount = 3
            tableLayoutPanel.Margin = New Padding(0)
            ' 60 equals the three 20-pixel rows and becomes this component's row height in the
            ' master grid.
            tableLayoutPanel.Height = 60
            tableLayoutPanel.Controls.Add(lbl, 0, 0)
            tableLayoutPanel.Controls.Add(dateAndTimeEdit.dateEdit, 0, 1)
            tableLayoutPanel.Controls.Add(dateAndTimeEdit.timeEdit, 0, 2)
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComponentLayoutPanel, message: " & ex.Message)
        End Try
        Return tableLayoutPanel
    End Function


    ''' <summary>
    ''' Re-raises a button's Click under this class's event, keeping the original sender and
    ''' arguments.
    ''' </summary>
    Private Sub buttonClicked(sender As Object, e As EventArgs)
        RaiseEvent buttonClickedEvent(sender, e)
    End Sub

    ''' <summary>
    ''' Empties the list given to loadReportSelection, which is the caller's own list, so later
    ''' dataLoaded events no longer fill any editor. loadReportSelection must have stored a list
    ''' before this is called.
    ''' </summary>
    Public Sub clearLists()
        lstComponents.Clear()
    End Sub

    ''' <summary>
    ''' Runs for each data set the manager reports. Every component whose data type matches gets the
    ''' new data through the loader for its container type; static data is skipped because it went
    ''' through loadStaticData, and container types without a loader are ignored. A Nothing data
    ''' set, or an empty list after clearLists, means nothing is done.
    ''' </summary>
    Private Sub dataLoaded(data As clsData) Handles dataManager.dataLoaded
        Try
            Dim ds As DataSet = data.getData
            If ds IsNot Nothing Then
                If lstComponents Is Nothing = False Then
                    For Each component In lstComponents
                        ' Matching is by data type alone, so all non-static components of one type
                        ' are refreshed from the same data set.
                        If component.dataType = data.getDataType AndAlso component.dataType <> clsData.enmDataType.StaticData Then
                            Select Case component.getContainerType
                                Case clsDataObjectContainer.enmContainerType.ComboBox
                                    loadComboBoxData(component, data, ds)
                                Case clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit
                                    loadCheckedComboBoxData(component, data, ds)
                                Case clsDataObjectContainer.enmContainerType.SearchLookUpEdit
                                    loadSearchLookUpEditData(component, data, ds)
                                Case clsDataObjectContainer.enmContainerType.PopupContainerEdit
                                    loadPopupContainerEditData(component, data, ds)
                                Case Else

                            End Select
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - dataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds a combo box's items from the data table and then picks a selection. The Tag holds
    ''' the data manager's last update time as text; when it already equals the current one the
    ''' editor is left alone, so repeated events for the same load do nothing. Because the text has
    ''' one-second resolution, two updates within the same second count as one.
    ''' </summary>
    Private Sub loadComboBoxData(comp As clsDataObjectContainer, data As clsData, ds As DataSet)
        Dim cmb As DevExpress.XtraEditors.ComboBoxEdit = TryCast(comp.component, DevExpress.XtraEditors.ComboBoxEdit)
        If cmb IsNot Nothing Then

            Dim dt As DateTime = dataManager.getLastUpdate(data.getDataType)
            If cmb.Tag <> dt.ToString("yyyy-MM-dd HH:mm:ss") Then
                Dim strValue As String
                Try
                    ' The selected code is kept before the items are cleared so it can be
                    ' reselected at the end, after the defaults have been applied.
                    If cmb.SelectedItem IsNot Nothing Then
                        strValue = DirectCast(cmb.SelectedItem, TextToValue).value
                    End If
                Catch ex As Exception

                End Try

                cmb.Properties.Items.Clear()
                ' None and All entries come before the data rows, so when present they are what
                ' index 0 selects below.
                If comp.AddNone Then
                    cmb.Properties.Items.Add(New TextToValue(comp.NoneValue, comp.NoneDescription))

                End If
                If comp.AddAll Then
                    cmb.Properties.Items.Add(New TextToValue(comp.AllValue, comp.AllDescription))
                End If
                ' Each row adds one entry; a row that throws, for example on a missing column, is
                ' skipped silently and the remaining rows are still added.
                For Each dr As DataRow In ds.Tables(data.dataTableName).Rows
                    Try
                        ' With no description column only the code is shown, using the {v} format;
                        ' otherwise the code is paired with a description and the component's
                        ' OutputFormatString.
                        If data.descriptionName = "" Then
                            cmb.Properties.Items.Add(New TextToValue(dr(data.codeName), "", "{v}"))
                        ElseIf data.TranslationLinkAvailable AndAlso Not String.IsNullOrEmpty(data.TranslationLinkFieldName) Then
                            ' A DBNull link becomes -1. Any id other than 0, that -1 included,
                            ' replaces the row's description with the result of tlFensavo.Tl for
                            ' that id; an id of 0 keeps the description from the row.
                            Dim intTranslation_id As Integer = IIf(IsDBNull(dr(data.TranslationLinkFieldName)), -1, dr(data.TranslationLinkFieldName))
                            Dim strText As String = dr(data.descriptionName)
                            If intTranslation_id <> 0 Then
                                strText = tlFensavo.Tl(intTranslation_id)
                            End If
                            cmb.Properties.Items.Add(New TextToValue(dr(data.codeName), strText, comp.OutputFormatString))
                        Else
                            cmb.Properties.Items.Add(New TextToValue(dr(data.codeName), dr(data.descriptionName), comp.OutputFormatString))
                        End If
                    Catch ex As Exception

                    End Try
                Next
                ' Default selection runs only when at least one entry exists, so an empty table
                ' with no None or All entry leaves the box without a selection.
                If cmb.Properties.Items.Count > 0 Then
                    ' For the shift-from box the first entry whose value is above 0 is chosen:
                    ' values 0, 1, 2 end at index 1. If no value is above 0 the last entry stays
                    ' selected and a message is logged; a value CDbl cannot convert stops the
                    ' search with a logged exception.
                    If comp.SkipShift0And999 Then
                        If cmb.Name = "cmbShift_from_ttv" Then
                            cmb.SelectedIndex = 0
                            Try
                                While CDbl(DirectCast(cmb.SelectedItem, TextToValue).value) <= 0
                                    If cmb.SelectedIndex < cmb.Properties.Items.Count - 1 Then
                                        cmb.SelectedIndex += 1
                                    Else
                                        logg("could not find clsReportSelectionFactory - loadComboBoxData, could not find a shift code above 0")
                                        Exit While
                                    End If
                                End While
                            Catch ex As Exception
                                logg("Exception occured in clsReportSelectionFactory - loadComboBoxData, when finding shift > 0, message: " & ex.Message)
                            End Try
                        ElseIf cmb.Name = "cmbShift_to_ttv" Then
                            ' For the shift-to box the last entry is chosen, unless its value is
                            ' 999, then the one before it: values 1, 2, 999 select 2.
                            cmb.SelectedIndex = cmb.Properties.Items.Count - 1
                            If CDbl(DirectCast(cmb.SelectedItem, TextToValue).value) = 999 Then
                                cmb.SelectedIndex = cmb.Properties.Items.Count - 2
                            End If
                        End If
                    Else
                        ' Names marking an upper bound (containing _to, starting with cmbTo_,
                        ' ending in _end or _end_ttv) default to the last entry and all others to
                        ' the first, so a from and to pair starts at the first and last entries.
                        If cmb.Name.Contains("_to") OrElse cmb.Name.StartsWith("cmbTo_") OrElse cmb.Name.EndsWith("_end") OrElse cmb.Name.EndsWith("_end_ttv") Then
                            cmb.SelectedIndex = cmb.Properties.Items.Count - 1
                        Else
                            cmb.SelectedIndex = 0
                        End If
                    End If
                End If
                ' Department, category and zone combo boxes then override the defaults with shared
                ' standard bounds from clsReports when those are set. The name test decides which
                ' bound applies: for departments a name without to gets the minimum, while for
                ' categories and zones the minimum needs from in the name.
                If data.getDataType = clsData.enmDataType.Department AndAlso comp.getContainerType = clsDataObjectContainer.enmContainerType.ComboBox Then

                    If Not cmb.Name.Contains("to") AndAlso Not String.IsNullOrEmpty(clsReports.standardMinDepartment) Then
                        cmb.SelectedItem = clsReports.standardMinDepartment
                    End If
                    If cmb.Name.Contains("to") AndAlso Not String.IsNullOrEmpty(clsReports.standardMaxDepartment) Then
                        cmb.SelectedItem = clsReports.standardMaxDepartment
                    End If
                End If
                If data.getDataType = clsData.enmDataType.Category AndAlso comp.getContainerType = clsDataObjectContainer.enmContainerType.ComboBox Then

                    If cmb.Name.Contains("from") AndAlso Not String.IsNullOrEmpty(clsReports.standardMinCategory) Then
                        cmb.SelectedItem = clsReports.standardMinCategory
                    End If
                    If cmb.Name.Contains("to") AndAlso Not String.IsNullOrEmpty(clsReports.standardMaxCategory) Then
                        cmb.SelectedItem = clsReports.standardMaxCategory
                    End If
                End If
                If data.getDataType = clsData.enmDataType.Zone AndAlso comp.getContainerType = clsDataObjectContainer.enmContainerType.ComboBox Then
                    If cmb.Name.Contains("from") AndAlso Not String.IsNullOrEmpty(clsReports.standardMinZone) Then
                        cmb.SelectedItem = clsReports.standardMinZone
                    End If
                    If cmb.Name.Contains("to") AndAlso Not String.IsNullOrEmpty(clsReports.standardMaxZone) Then
                        cmb.SelectedItem = clsReports.standardMaxZone
                    End If
                End If

                ' Reselecting the remembered code last means an earlier user choice wins over
                ' every default above when it matches; a failure is ignored and keeps the default.
                Try
                    If Not String.IsNullOrEmpty(strValue) Then
                        cmb.SelectedItem = strValue
                    End If
                Catch ex As Exception

                End Try

                ' Stamped only after the rebuild, so the next event carrying the same update time
                ' skips this editor.
                cmb.Tag = dt.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Tag rule as loadComboBoxData, but for a multi-select box: the checked codes are
    ''' collected first without duplicates, the items are rebuilt, and every new item whose code was
    ''' checked is checked again. Example: with A and C checked, new rows A, B, C leave A and C
    ''' checked; if C is gone, only A stays. No translation link or default selection is applied
    ''' here.
    ''' </summary>
    Private Sub loadCheckedComboBoxData(comp As clsDataObjectContainer, data As clsData, ds As DataSet)
        Dim cmb As DevExpress.XtraEditors.CheckedComboBoxEdit = TryCast(comp.component, DevExpress.XtraEditors.CheckedComboBoxEdit)
        If cmb IsNot Nothing Then
            Dim dt As DateTime = dataManager.getLastUpdate(data.getDataType)
            If cmb.Tag <> dt.ToString("yyyy-MM-dd HH:mm:ss") Then
                Dim st As List(Of String) = New List(Of String)
                Try
                    If cmb.Properties.Items.Count > 0 Then
                        ' Only items whose value is a TextToValue can be remembered; a failed cast
                        ' ends the collecting, but the rebuild still goes on with the codes
                        ' gathered so far.
                        For Each value As CheckedListBoxItem In cmb.Properties.Items
                            If value.CheckState = CheckState.Checked Then
                                If value.Value IsNot Nothing Then
                                    Dim strValue As String = DirectCast(value.Value, TextToValue).value
                                    If Not st.Contains(strValue) Then
                                        st.Add(strValue)
                                    End If
                                End If
                            End If
                        Next
                    End If
                Catch ex As Exception

                End Try

                cmb.Properties.Items.Clear()
                If comp.AddNone Then
                    cmb.Properties.Items.Add(New TextToValue(comp.NoneValue, comp.NoneDescription))
                End If
                If comp.AddAll Then
                    cmb.Properties.Items.Add(New TextToValue(comp.AllValue, comp.AllDescription))
                End If
                ' A missing data set or table leaves only the None and All entries; the Tag is
                ' still stamped, so the box is not rebuilt until the update time changes.
                If (ds IsNot Nothing) AndAlso (ds.Tables.Contains(data.dataTableName)) Then
                    For Each dr As DataRow In ds.Tables(data.dataTableName).Rows
                        Try
                            If data.descriptionName = "" Then
                                cmb.Properties.Items.Add(New TextToValue(dr(data.codeName), "", "{v}"))
                            Else
                                cmb.Properties.Items.Add(New TextToValue(dr(data.codeName), dr(data.descriptionName), comp.OutputFormatString))
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End If
                Try
                    For Each value As CheckedListBoxItem In cmb.Properties.Items
                        If value.Value IsNot Nothing Then
                            Dim strValue As String = DirectCast(value.Value, TextToValue).value
                            If st.Contains(strValue) Then
                                value.CheckState = CheckState.Checked
                            End If
                        End If
                    Next
                Catch ex As Exception

                End Try
                cmb.Tag = dt.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Binds the table directly as the data source, with part_no as both the shown and the stored
    ''' value, and replaces the popup grid columns with part_no and part_description, captioned
    ''' through tlFensavo.Tl with fixed ids. As with the other loaders, a missing table still stamps
    ''' the Tag.
    ''' </summary>
    Private Sub loadSearchLookUpEditData(comp As clsDataObjectContainer, data As clsData, ds As DataSet)

        Dim cmb As DevExpress.XtraEditors.GridLookUpEdit = TryCast(comp.component, DevExpress.XtraEditors.GridLookUpEdit)
        If cmb IsNot Nothing Then

            Dim dt As DateTime = dataManager.getLastUpdate(data.getDataType)
            If cmb.Tag <> dt.ToString("yyyy-MM-dd HH:mm:ss") Then
                Dim st As List(Of String) = New List(Of String)
                If (ds IsNot Nothing) AndAlso (ds.Tables.Contains(data.dataTableName)) Then
                    cmb.Properties.DataSource = ds.Tables(data.dataTableName)
                    cmb.Properties.DisplayMember = "part_no"
                    cmb.Properties.ValueMember = "part_no"
                    cmb.Properties.PopupView.Columns.Clear()
                    Dim part_no_column As DevExpress.XtraGrid.Columns.GridColumn = cmb.Properties.PopupView.Columns.AddField("part_no")
                    part_no_column.VisibleIndex = 0
                    part_no_column.Caption = tlFensavo.Tl(107)
                    Dim part_description_column As DevExpress.XtraGrid.Columns.GridColumn = cmb.Properties.PopupView.Columns.AddField("part_description")
                    part_description_column.VisibleIndex = 1
                    part_description_column.Caption = tlFensavo.Tl(19)
                End If
                cmb.Tag = dt.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hands the whole clsData to the control's AddData when the named table exists, leaving the
    ''' building of items to ucPopupContainerEdit. The Tag check and stamp follow the same
    ''' update-time rule as the other loaders.
    ''' </summary>
    Private Sub loadPopupContainerEditData(ByVal comp As clsDataObjectContainer, ByVal data As clsData, ByVal ds As DataSet)
        Dim popupContainer As ucPopupContainerEdit = TryCast(comp.component, ucPopupContainerEdit)

        If popupContainer IsNot Nothing Then
            Dim dt As DateTime = dataManager.getLastUpdate(data.getDataType)
            If popupContainer.Tag <> dt.ToString("yyyy-MM-dd HH:mm:ss") Then
                Dim st As List(Of String) = New List(Of String)
                If Not (ds Is Nothing) AndAlso (ds.Tables.Contains(data.dataTableName)) Then
                    popupContainer.AddData(data)
                End If
                popupContainer.Tag = dt.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the current values of the given controls into one XML string with a Root element and
    ''' one child per value, named after the control. Controls are read at three levels: the editors
    ''' inside the master grid's cell panels, the direct children of the xscReport_scroll container,
    ''' and the listed controls themselves. A TextToID or TextToValue gives two elements, the code
    ''' under the control's name and the text under that name plus _description. Any exception, such
    ''' as two controls with the same name, is logged and the result is Nothing.
    ''' </summary>
    Public Function generateReportSettingsXml(lstControls As List(Of Control)) As String
        Dim strReportSettingsXml As String = ""
        Try
            Dim objCurrentDateTimeUtc As DateTime = DateTime.UtcNow
            Dim timeSpan As TimeSpan = objCurrentDateTimeUtc.Subtract(New DateTime(1970, 1, 1))
            Dim miliSeconds = CLng(timeSpan.TotalMilliseconds)

            Dim objValue As Object
            Dim dicProperties As New Dictionary(Of String, String)

            For Each ctrl In lstControls
                If ctrl.Name = "xscReport_scroll" Then
                    For Each childControl As Control In ctrl.Controls
                        ' The master grid holds one cell panel per component, so its editors are
                        ' grandchildren here; labels and other controls get_control_value cannot
                        ' read give Nothing and are left out.
                        If childControl.Name = tableLayoutPanelHeadName Then
                            Dim tlp As TableLayoutPanel = TryCast(childControl, TableLayoutPanel)
                            If tlp IsNot Nothing Then
                                For Each tlpMainControls As Control In tlp.Controls
                                    For Each tlpMainControlChild As Control In tlpMainControls.Controls
                                        objValue = get_control_value(tlpMainControlChild)
                                        If objValue IsNot Nothing AndAlso ctrl.Name <> "lstReports" Then
                                            ' Example: a combo box named cmbShift_from_ttv holding
                                            ' a TextToValue with value 1 and text Early yields
                                            ' <cmbShift_from_ttv>1</cmbShift_from_ttv> and
                                            ' <cmbShift_from_ttv_description>Early</cmbShift_from_ttv_description>.
                                            If TypeOf objValue Is String Then
                                                dicProperties.Add(tlpMainControlChild.Name, objValue)
                                            ElseIf TypeOf objValue Is TextToID Then
                                                dicProperties.Add(tlpMainControlChild.Name, DirectCast(objValue, TextToID).ID)
                                                dicProperties.Add(tlpMainControlChild.Name & "_description", DirectCast(objValue, TextToID).text)
                                            ElseIf TypeOf objValue Is TextToValue Then
                                                dicProperties.Add(tlpMainControlChild.Name, DirectCast(objValue, TextToValue).value)
                                                dicProperties.Add(tlpMainControlChild.Name & "_description", DirectCast(objValue, TextToValue).text)
                                            End If
                                        End If
                                    Next
                                Next
                            End If
                        Else
                            objValue = get_control_value(childControl)
                            If objValue IsNot Nothing AndAlso ctrl.Name <> "lstReports" Then
                                If TypeOf objValue Is String Then
                                    dicProperties.Add(childControl.Name, objValue)
                                ElseIf TypeOf objValue Is TextToID Then
                                    dicProperties.Add(childControl.Name, DirectCast(objValue, TextToID).ID)
                                    dicProperties.Add(childControl.Name & "_description", DirectCast(objValue, TextToID).text)
                                ElseIf TypeOf objValue Is TextToValue Then
                                    dicProperties.Add(childControl.Name, DirectCast(objValue, TextToValue).value)
                                    dicProperties.Add(childControl.Name & "_description", DirectCast(objValue, TextToValue).text)
                                End If
                            End If
                        End If
                    Next
                Else
                    ' When the master grid is itself in the list, its cell panels are walked the
                    ' same way as inside the scroll container.
                    If ctrl.Name = tableLayoutPanelHeadName Then
                        Dim tlp As TableLayoutPanel = TryCast(ctrl, TableLayoutPanel)
                        If tlp IsNot Nothing Then
                            For Each tlpMainControls As Control In tlp.Controls
                                For Each tlpMainControlChild As Control In tlpMainControls.Controls
                                    objValue = get_control_value(tlpMainControlChild)
                                    If objValue IsNot Nothing AndAlso tlpMainControlChild.Name <> "lstReports" Then
                                        If TypeOf objValue Is String Then
                                            dicProperties.Add(tlpMainControlChild.Name, objValue)
                                        ElseIf TypeOf objValue Is TextToID Then
                                            dicProperties.Add(tlpMainControlChild.Name, DirectCast(objValue, TextToID).ID)
                                            dicProperties.Add(tlpMainControlChild.Name & "_description", DirectCast(objValue, TextToID).text)
                                        ElseIf TypeOf objValue Is TextToValue Then
                                            dicProperties.Add(tlpMainControlChild.Name, DirectCast(objValue, TextToValue).value)
                                            dicProperties.Add(tlpMainControlChild.Name & "_description", DirectCast(objValue, TextToValue).text)
                                        End If
                                    End If
                                Next
                            Next
                        End If
                    Else
                        ' Any other listed control is read as one value under its own name.
                        objValue = get_control_value(ctrl)

                        If objValue IsNot Nothing AndAlso ctrl.Name <> "lstReports" Then
                            If TypeOf objValue Is String Then
                                dicProperties.Add(ctrl.Name, objValue)
                            ElseIf TypeOf objValue Is TextToID Then
                                dicProperties.Add(ctrl.Name, DirectCast(objValue, TextToID).ID)
                                dicProperties.Add(ctrl.Name & "_description", DirectCast(objValue, TextToID).text)
                            ElseIf TypeOf objValue Is TextToValue Then
                                dicProperties.Add(ctrl.Name, DirectCast(objValue, TextToValue).value)
                                dicProperties.Add(ctrl.Name & "_description", DirectCast(objValue, TextToValue).text)
                            End If
                        End If
                    End If
                End If
            Next

            objCurrentDateTimeUtc = DateTime.UtcNow
            timeSpan = objCurrentDateTimeUtc.Subtract(New DateTime(1970, 1, 1))
            miliSeconds = CLng(timeSpan.TotalMilliseconds)
            ' An element name must be a valid XML name, so a read control with an empty or invalid
            ' name makes XElement throw and the method return Nothing.
            Dim xmlLayout = New XElement("Root", From keyValue In dicProperties
                Select New XElement(keyValue.Key, keyValue.Value))
            objCurrentDateTimeUtc = DateTime.UtcNow
            timeSpan = objCurrentDateTimeUtc.Subtract(New DateTime(1970, 1, 1))
            miliSeconds = CLng(timeSpan.TotalMilliseconds)
            Return xmlLayout.ToString
        Catch ex As Exception
            logg(ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Fetches a saved settings record through the objws web service with the company id and key,
    ''' parses the first cell of its first table as XML, and sets every control whose name matches
    ''' an element. It also returns True when ds_is_valid rejects the result and nothing is set;
    ''' False only follows an exception, shown in a message box, such as malformed XML or a repeated
    ''' element name.
    ''' </summary>
    Public Function loadReportSettingsFromXml(ByRef lstControls As List(Of Control),
                                              ByVal report_setting_record_no As Integer) As Boolean
        Try
            Dim ds As DataSet
            ds = objws.fensavo_get_report_settings_data_by_record_no(
                StrCompany_id,
                StrCompany_key,
                report_setting_record_no)
            If ds_is_valid(ds) Then
                ' Each element becomes one entry keyed by its local name, the control name
                ' generateReportSettingsXml wrote it under; the _description elements are loaded
                ' too and are only used if a control carries that name.
                Dim xml As XElement = XElement.Parse(ds.Tables(0).Rows(0)(0).ToString)
                Dim dicProperties As New Dictionary(Of String, String)
                For Each itm In xml.Elements
                    dicProperties.Add(itm.Name.LocalName, itm.Value)
                Next

                For Each ctrl In lstControls
                    ' Editors inside the master grid's cells are matched by exact name first, then
                    ' by their name without a _ttv ending, then with a _date_time ending turned
                    ' into _time.
                    If ctrl.Name = tableLayoutPanelHeadName Then
                        Dim tlp As TableLayoutPanel = CType(ctrl, TableLayoutPanel)
                        If tlp IsNot Nothing Then
                            For Each tlpMainControls As Control In tlp.Controls
                                For Each tlpMainControlChild As Control In tlpMainControls.Controls
                                    If dicProperties.ContainsKey(tlpMainControlChild.Name) Then
                                        set_control_value(tlpMainControlChild, dicProperties(tlpMainControlChild.Name))
                                    ElseIf tlpMainControlChild.Name.EndsWith("_ttv") Then
                                        ' Removes the last four characters, so cmbShift_from_ttv
                                        ' looks up cmbShift_from.
                                        Dim strNameWithoutTTV As String = tlpMainControlChild.Name.Remove(tlpMainControlChild.Name.Length - 4)
                                        If dicProperties.ContainsKey(strNameWithoutTTV) Then
                                            set_control_value(tlpMainControlChild, dicProperties(strNameWithoutTTV))
                                        End If
                                    ElseIf tlpMainControlChild.Name.EndsWith("_date_time") Then
                                        ' Removes the five characters date_ before time:
                                        ' start_date_time is 15 characters, 15 - 9 = 6, and
                                        ' removing five characters from index 6 gives start_time.
                                        Dim strNameWithoutTTV As String = tlpMainControlChild.Name.Remove(tlpMainControlChild.Name.Length - 9, 5)
                                        If dicProperties.ContainsKey(strNameWithoutTTV) Then
                                            set_control_value(tlpMainControlChild, dicProperties(strNameWithoutTTV))
                                        End If
                                    End If
                                Next
                            Next
                        End If
                    End If
                    ' Only the scroll container's direct children are set here; a master grid
                    ' inside it has its cells restored only when the grid itself appears in
                    ' lstControls.
                    If ctrl.Name = "xscReport_scroll" Then
                        For Each subCtrl As Control In CType(ctrl, DevExpress.XtraEditors.XtraScrollableControl).Controls
                            ' cmbReport_add_tag is never restored from settings, neither here nor
                            ' in the direct check below.
                            If subCtrl.Name <> "cmbReport_add_tag" Then
                                If dicProperties.ContainsKey(subCtrl.Name) Then
                                    set_control_value(subCtrl, dicProperties(subCtrl.Name))
                                End If
                            End If
                        Next
                    End If
                    ' This also runs for the two containers handled above, which only has an
                    ' effect if their names are keys in the XML.
                    If ctrl.Name <> "cmbReport_add_tag" Then
                        If dicProperties.ContainsKey(ctrl.Name) Then
                            set_control_value(ctrl, dicProperties(ctrl.Name))
                        End If
                    End If
                Next
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        Return False

    End Function

    ''' <summary>
    ''' Runs when a combo box marked shouldUpdateXmlSchema changes its selection. It needs at least
    ''' one component wanting a schema, one marked for updating and a report; it then starts from
    ''' the report's data set, adds the header tables of each selected SQL query, and hands the
    ''' resulting schema text to every component that needs it.
    ''' </summary>
    Private Sub recreateAndUpdateXmlSchema()
        Try
            If lstComponents IsNot Nothing Then
                Dim listOfComponentsNeedingXmlSchema As List(Of clsDataObjectContainer) = New List(Of clsDataObjectContainer)
                Dim listOfComponentsUsedForNeedingXmlSchemaUpdate As List(Of clsDataObjectContainer) = New List(Of clsDataObjectContainer)

                For Each component In lstComponents
                    If component.needXmlSchema Then
                        listOfComponentsNeedingXmlSchema.Add(component)
                    End If
                    If component.shouldUpdateXmlSchema Then
                        listOfComponentsUsedForNeedingXmlSchemaUpdate.Add(component)
                    End If
                Next

                If listOfComponentsNeedingXmlSchema.Count > 0 AndAlso
                    listOfComponentsUsedForNeedingXmlSchemaUpdate.Count > 0 Then
                    Dim ds As DataSet = getReportXmlSchema()
                    If ds IsNot Nothing Then
                        For Each component In listOfComponentsUsedForNeedingXmlSchemaUpdate
                            ' Only SQL query combo boxes contribute tables; other marked
                            ' components were counted above but add nothing here.
                            If component.getContainerType = clsDataObjectContainer.enmContainerType.ComboBox AndAlso
                                    component.dataType = clsData.enmDataType.SqlQueries Then
                                Try
                                    Dim cmbQueries As DevExpress.XtraEditors.ComboBoxEdit = component.getContainer
                                    If cmbQueries.SelectedItem IsNot Nothing Then
                                        ' The selected entry's value is taken as the query id; an
                                        ' entry that is not a TextToValue or not numeric throws
                                        ' and is logged for this component only.
                                        Dim queryID As Integer = DirectCast(cmbQueries.SelectedItem, TextToValue).value
                                        ' An id equal to Integer.MinValue is not executed, so such
                                        ' an entry adds no tables.
                                        If queryID > Integer.MinValue Then
                                            Dim dsQuery As DataSet =
                                                    objws.fensavo_execute_sql_query_for_headers(
                                                        StrCompany_id, StrCompany_key, queryID)
                                            If dsQuery IsNot Nothing AndAlso dsQuery.Tables.Count > 0 Then
                                                Dim currentTable As Integer = 1
                                                For Each dtQuery As DataTable In dsQuery.Tables
                                                    ' The first table returned for the query is named after
                                                    ' the component, and later tables add their position,
                                                    ' so the schema shows the query's columns under that
                                                    ' component's name.
                                                    If currentTable = 1 Then dtQuery.TableName = component.name Else dtQuery.TableName = component.name & currentTable.ToString
                                                    ' A copy is added because a DataTable can belong to
                                                    ' only one DataSet and dsQuery still owns the
                                                    ' original. A table name already present in ds makes
                                                    ' Add throw; the Catch below logs it, and tables
                                                    ' added before it stay.
                                                    ds.Tables.Add(dtQuery.Copy())
                                                    currentTable += 1
                                                Next
                                            End If

                                        End If
                                    End If

                                Catch ex As Exception
                                    logg(
                                        "Exception occured when creating xml for query in component " & component.name &
                                        vbCrLf & "message: " & ex.Message)
                                End Try
                            End If
                        Next

                        ' The schema is taken once, after all query tables are in, so every
                        ' component receives the same schema text.
                        Dim strXmlSchema As String = ds.GetXmlSchema
                        For Each component In listOfComponentsNeedingXmlSchema
                            component.updateXmlSchema(strXmlSchema)
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in clsReportSelectionFactory - updateXmlSchema, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing when no report is set, which makes recreateAndUpdateXmlSchema end without changes.
    ''' </summary>
    Private Function getReportXmlSchema() As DataSet
        If report IsNot Nothing Then
            Return report.GetDsWithXmlSchema()
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies a ControlCollection, such as a tab page's Controls, into a list and serializes it
    ''' with the list version. Only top-level controls are listed; deeper ones are reached through
    ''' the container names that method knows.
    ''' </summary>
    Public Function generateReportSettingsXml(ByRef tabpControls As Control.ControlCollection) As String
        Return generateReportSettingsXml(createListFromControlCollection(tabpControls))
    End Function

    ''' <summary>
    ''' Same list conversion as the generate overload, then restores the given record into those
    ''' controls.
    ''' </summary>
    Public Function loadReportSettingsFromXml(ByRef tabpControls As Control.ControlCollection, ByVal report_settings_record_no As Integer) As Boolean
        Dim lstControls As List(Of Control) = createListFromControlCollection(tabpControls)
        Return loadReportSettingsFromXml(lstControls, report_settings_record_no)
    End Function

    ''' <summary>
    ''' Copies only the direct children of the collection; an exception while enumerating is logged
    ''' and the controls copied so far are returned.
    ''' </summary>
    Private Function createListFromControlCollection(ByRef tabpControls As Control.ControlCollection) As List(Of Control)
        Dim lstControls As New List(Of Control)
        Try
            For Each c As Control In tabpControls
                lstControls.Add(c)
            Next
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - createListFromTabPageControlCollection, message: " & ex.Message)
        End Try
        Return lstControls
    End Function

    ''' <summary>
    ''' Tries each typed setter in turn and stops at the first that returns True. A setter returns
    ''' False both for another type and for a value it fails to convert, so a control whose value
    ''' throws falls through to later setters: a DevExpress DateEdit given unparseable text, for
    ''' instance, can end in the TextEdit setter, which just sets its text. The first type test that
    ''' accepts a control decides, so where one editor type derives from another, the order of these
    ''' calls matters.
    ''' </summary>
    Private Sub set_control_value(ByVal control As Control, ByVal value As String)
        Try
            If control_to_CheckBox_set_value(control, value) Then Exit Sub
            If control_to_ComboBox_set_value(control, value) Then Exit Sub
            If control_to_DateTimePicker_set_value(control, value) Then Exit Sub
            If control_to_ListBox_set_value(control, value) Then Exit Sub
            If control_to_TextBox_set_value(control, value) Then Exit Sub
            If control_to_TimeIntervalPicker_set_value(control, value) Then Exit Sub
            If controlToTimeIntervalPickerSetValue(control, value) Then Exit Sub
            If control_to_ReportViewerlayoutChooser_set_value(control, value) Then Exit Sub
            If control_to_SpinEdit_set_value(control, value) Then Exit Sub
            If control_to_CheckedComboBox_set_value(control, value) Then Exit Sub
            If control_to_ucReport_layout_selector_set_value(control, value) Then Exit Sub
            If controlToTitleSetValue(control, value) Then Exit Sub
            If controlToDevexpressDateEditSetValue(control, value) Then Exit Sub
            If controlToDevexpressTimeEditSetValue(control, value) Then Exit Sub
            If controlToDevexpressComboBoxSetValue(control, value) Then Exit Sub
            If controlToDevexpressCheckEditSetValue(control, value) Then Exit Sub
            If controlToDevexpressTextEditSetValue(control, value) Then Exit Sub
            If controlToCardNoPickerSetValue(control, value) Then Exit Sub
            If controlToSearchLookupEditSetValue(control, value) Then Exit Sub
            If controlToucPopupContainerEdit(control, value) Then Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the box only for True or true, the form the getter's Boolean.ToString writes and its
    ''' lower-case variant; any other text, an empty value included, unchecks it.
    ''' </summary>
    Private Function control_to_CheckBox_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is System.Windows.Forms.CheckBox Then
                Dim c As CheckBox = CType(control, CheckBox)
                If c IsNot Nothing Then
                    c.Checked = (True.ToString.Equals(value) Or True.ToString.ToLower.Equals(value))
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Selects the first item whose TextToValue value, TextToID ID or plain text equals the stored
    ''' value; with no match nothing changes and False lets the chain continue.
    ''' </summary>
    Private Function control_to_ComboBox_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is System.Windows.Forms.ComboBox Then
                Dim c As ComboBox = CType(control, ComboBox)
                If c IsNot Nothing Then
                    For i As Integer = 0 To c.Items.Count - 1
                        Dim t2v As TextToValue = TryCast(c.Items.Item(i), TextToValue)
                        Dim t2id As TextToID = TryCast(c.Items.Item(i), TextToID)
                        If t2v IsNot Nothing Then
                            If t2v.value = value Then
                                c.SelectedIndex = i
                                Return True
                            End If
                        ElseIf t2id IsNot Nothing Then
                            If t2id.ID = value Then
                                c.SelectedIndex = i
                                Return True
                            End If
                        Else
                            If c.Items.Item(i).ToString.Equals(value) Then
                                c.SelectedIndex = i
                                Return True
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Parses with DateTime.Parse the text that control_to_DateTimePicker_get_value wrote as
    ''' yyyy-MM-dd HH:mm:ss; a parse failure returns False.
    ''' </summary>
    Private Function control_to_DateTimePicker_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is System.Windows.Forms.DateTimePicker Then
                Dim c As DateTimePicker = CType(control, DateTimePicker)
                If c IsNot Nothing Then
                    c.Value = DateTime.Parse(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The stored interval text goes through Time_span_converter.get_value before it is assigned;
    ''' the getter saves selected_time_interval as it stands.
    ''' </summary>
    Private Function control_to_TimeIntervalPicker_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is ucTime_interval_picker Then
                Dim c As ucTime_interval_picker = CType(control, ucTime_interval_picker)
                If c IsNot Nothing Then
                    Dim interval_converter As New Time_span_converter
                    c.selected_time_interval = interval_converter.get_value(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Same conversion as control_to_TimeIntervalPicker_set_value, applied to ucTimeIntervalPicker,
    ''' which has its own TypeOf test.
    ''' </summary>
    Private Function controlToTimeIntervalPickerSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is ucTimeIntervalPicker Then
                Dim c As ucTimeIntervalPicker = CType(control, ucTimeIntervalPicker)
                If c IsNot Nothing Then
                    Dim interval_converter As New Time_span_converter
                    c.selected_time_interval = interval_converter.get_value(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    Private Function control_to_TextBox_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is System.Windows.Forms.TextBox Then
                Dim c As TextBox = CType(control, TextBox)
                If c IsNot Nothing Then
                    c.Text = value
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Splits on % and appends each piece as a string item without clearing the list first, so
    ''' 12%15 adds the items 12 and 15 after any existing ones. The restored items are plain
    ''' strings, which the getter later saves through their ToString.
    ''' </summary>
    Private Function control_to_ListBox_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is System.Windows.Forms.ListBox Then
                Dim c As ListBox = CType(control, ListBox)
                If c IsNot Nothing Then
                    Dim strKeys As String() = value.Split("%"c)
                    For Each strKey In strKeys
                        c.Items.Add(strKey)
                    Next
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' CInt throws on non-numeric text, which the Catch turns into False.
    ''' </summary>
    Private Function control_to_ReportViewerlayoutChooser_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is ucReportViewerLayoutChooser Then
                Dim c As ucReportViewerLayoutChooser = CType(control, ucReportViewerLayoutChooser)
                If c IsNot Nothing Then
                    c.SelectedId = CInt(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The stored text is read back with CInt, matching the number
    ''' control_to_Report_layout_get_value saved; non-numeric text returns False.
    ''' </summary>
    Private Function control_to_ucReport_layout_selector_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is ucReport_layout_selector Then
                Dim c As ucReport_layout_selector = CType(control, ucReport_layout_selector)
                If c IsNot Nothing Then
                    c.SelectedItem = CInt(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' CDec converts the text the getter produced from the Decimal value; non-numeric text returns
    ''' False.
    ''' </summary>
    Private Function control_to_SpinEdit_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is DevExpress.XtraEditors.SpinEdit Then
                Dim c As DevExpress.XtraEditors.SpinEdit = CType(control, DevExpress.XtraEditors.SpinEdit)
                If c IsNot Nothing Then
                    c.Value = CDec(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Clears every check, then checks the item found for each non-empty code in the
    ''' strString_separator-joined list. Empty pieces are skipped because the getter ends the list
    ''' with a separator: A, separator, B, separator splits into A, B and an empty piece. An
    ''' exception on any code returns False with the earlier codes already checked.
    ''' </summary>
    Private Function control_to_CheckedComboBox_set_value(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf (control) Is DevExpress.XtraEditors.CheckedComboBoxEdit Then
                Dim c As DevExpress.XtraEditors.CheckedComboBoxEdit = CType(control, DevExpress.XtraEditors.CheckedComboBoxEdit)
                If c IsNot Nothing Then
                    For Each checked_item In c.Properties.Items
                        CType(checked_item, DevExpress.XtraEditors.Controls.CheckedListBoxItem).CheckState = CheckState.Unchecked
                    Next
                    Dim selected_codes As String() = Split(value, strString_separator)
                    For Each selected_code In selected_codes
                        If selected_code <> "" Then
                            c.Properties.Items(selected_code).CheckState = CheckState.Checked
                        End If
                    Next
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    Private Function controlToTitleSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf control Is ucReport_title_adder Then
                Dim c As ucReport_title_adder = TryCast(control, ucReport_title_adder)
                If c IsNot Nothing Then
                    c.title = value
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Assigns the stored text as the selected item; if that leaves a TextToValue whose value
    ''' differs and the text contains a colon, the text is passed through get_value_in_string and
    ''' assigned again. It returns True whether or not anything matched, so no later setter runs for
    ''' a ComboBoxEdit.
    ''' </summary>
    Private Function controlToDevexpressComboBoxSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf control Is DevExpress.XtraEditors.ComboBoxEdit Then
                Dim cmbControl As DevExpress.XtraEditors.ComboBoxEdit = TryCast(control, DevExpress.XtraEditors.ComboBoxEdit)
                If cmbControl IsNot Nothing Then
                    cmbControl.SelectedItem = value
                    If TypeOf cmbControl.SelectedItem Is TextToValue AndAlso DirectCast(cmbControl.SelectedItem, TextToValue).value <> value AndAlso value.Contains(":") Then
                        Dim strValue As String = get_value_in_string(value)
                        cmbControl.SelectedItem = strValue
                    End If
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Convert.ToDateTime reads the yyyy-MM-dd text written by controlToDevexpressDateEditGetValue,
    ''' so the restored editor holds that date at midnight.
    ''' </summary>
    Private Function controlToDevexpressDateEditSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf control Is DevExpress.XtraEditors.DateEdit Then
                Dim c As DevExpress.XtraEditors.DateEdit = TryCast(control, DevExpress.XtraEditors.DateEdit)
                If c IsNot Nothing Then
                    c.DateTime = Convert.ToDateTime(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Convert.ToDateTime on HH:mm:ss text yields that time on the current date, and only Time is
    ''' assigned.
    ''' </summary>
    Private Function controlToDevexpressTimeEditSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf control Is DevExpress.XtraEditors.TimeEdit Then
                Dim c As DevExpress.XtraEditors.TimeEdit = TryCast(control, DevExpress.XtraEditors.TimeEdit)
                If c IsNot Nothing Then
                    c.Time = Convert.ToDateTime(value)
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Lower-cases before comparing, so True, true and TRUE all check the editor and any other text
    ''' unchecks it.
    ''' </summary>
    Private Function controlToDevexpressCheckEditSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf control Is DevExpress.XtraEditors.CheckEdit Then
                Dim c As DevExpress.XtraEditors.CheckEdit = TryCast(control, DevExpress.XtraEditors.CheckEdit)
                If c IsNot Nothing Then
                    c.Checked = value.ToLower = "true"
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object; the If tests in set_control_value
    ''' still read the boxed True or False.
    ''' </summary>
    Private Function controlToCardNoPickerSetValue(ByVal control As Control, ByVal value As String)
        Try
            If TypeOf control Is ucCardNoPicker Then
                Dim c As ucCardNoPicker = TryCast(control, ucCardNoPicker)
                If c IsNot Nothing Then
                    c.CardNo = value
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Sets EditValue to the stored text, the same EditValue that
    ''' controlToDevexpressSearchLookupEditGetValue saved.
    ''' </summary>
    Private Function controlToSearchLookupEditSetValue(ByVal control As Control, ByVal value As String)
        Try
            If TypeOf control Is DevExpress.XtraEditors.SearchLookUpEdit Then
                Dim c As DevExpress.XtraEditors.SearchLookUpEdit = TryCast(control, DevExpress.XtraEditors.SearchLookUpEdit)
                If c IsNot Nothing Then
                    c.EditValue = value
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Hands the stored text to the control's own Value property, the counterpart of
    ''' controlToDevexpressPopupContainerEditGetValue.
    ''' </summary>
    Private Function controlToucPopupContainerEdit(ByVal control As Control, ByVal value As String)
        Try
            If TypeOf control Is ucPopupContainerEdit Then
                Dim c As ucPopupContainerEdit = TryCast(control, ucPopupContainerEdit)
                If c IsNot Nothing Then
                    c.Value = value
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Many DevExpress editors derive from TextEdit, so this test accepts any of them not claimed
    ''' by an earlier setter and sets its raw text.
    ''' </summary>
    Private Function controlToDevexpressTextEditSetValue(ByVal control As Control, ByVal value As String) As Boolean
        Try
            If TypeOf control Is DevExpress.XtraEditors.TextEdit Then
                Dim c As DevExpress.XtraEditors.TextEdit = TryCast(control, DevExpress.XtraEditors.TextEdit)
                If c IsNot Nothing Then
                    c.Text = value
                    Return True
                End If
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the value to save for a control, or Nothing to leave it out. Only the first branch
    ''' whose type test matches runs, and if its getter returns Nothing no other getter is tried;
    ''' labels and unlisted types give Nothing. Most getters return text, but the combo box getters
    ''' can return the selected TextToValue or TextToID object, which generateReportSettingsXml
    ''' splits into code and description.
    ''' </summary>
    Public Function get_control_value(ByVal control As Control) As Object
        Dim objValue As Object
        If TypeOf (control) Is Label Then
            'dont save labels in xml settings
        ElseIf TypeOf (control) Is ucReportViewerLayoutChooser Then
            objValue = control_to_ReportViewerlayoutChooser_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is ComboBox Then
            objValue = control_to_ComboBox_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is DateTimePicker Then
            objValue = control_to_DateTimePicker_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is ucTime_interval_picker Then
            objValue = control_to_TimeIntervalPicker_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is ucTimeIntervalPicker Then
            objValue = controlToTimeIntervalPickerGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is TextBox Then
            objValue = control_to_TextBox_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is CheckBox Then
            objValue = control_to_CheckBox_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is ListBox Then
            objValue = control_to_ListBox_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is DevExpress.XtraEditors.SpinEdit Then
            objValue = control_to_SpinEdit_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is DevExpress.XtraEditors.CheckedComboBoxEdit Then
            objValue = control_to_CheckedComboBox_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf (control) Is ucReport_layout_selector Then
            objValue = control_to_Report_layout_get_value(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is DevExpress.XtraEditors.ComboBoxEdit Then
            objValue = controlToDevexpressComboBoxGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is DevExpress.XtraEditors.DateEdit Then
            objValue = controlToDevexpressDateEditGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is DevExpress.XtraEditors.TimeEdit Then
            objValue = controlToDevexpressTimeEditGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is ucReport_title_adder Then
            objValue = controlToTitleGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is DevExpress.XtraEditors.CheckEdit Then
            objValue = controlToDevexpressCheckEditGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is DevExpress.XtraEditors.TextEdit Then
            objValue = controlToDevexpressTextEditGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is ucCardNoPicker Then
            objValue = controlToCardNoPickerGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is DevExpress.XtraEditors.SearchLookUpEdit Then
            objValue = controlToDevexpressSearchLookupEditGetValue(control) : If objValue IsNot Nothing Then Return objValue
        ElseIf TypeOf control Is ucPopupContainerEdit Then
            objValue = controlToDevexpressPopupContainerEditGetValue(control) : If objValue IsNot Nothing Then Return objValue
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' SelectedItem is saved as text and read back through CInt in
    ''' control_to_ucReport_layout_selector_set_value.
    ''' </summary>
    Private Function control_to_Report_layout_get_value(ByVal control As Control) As String
        Try
            Dim c As ucReport_layout_selector = CType(control, ucReport_layout_selector)
            If c IsNot Nothing Then
                Return c.SelectedItem
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the selected TextToValue or TextToID itself so both code and text can be saved; any
    ''' other item gives its text, and no selection gives an empty string, which is still saved as
    ''' an empty element.
    ''' </summary>
    Private Function control_to_ComboBox_get_value(ByVal control As Control) As Object
        Try
            Dim c As ComboBox = CType(control, ComboBox)
            If c IsNot Nothing Then
                Dim selected_index As Integer = c.SelectedIndex
                If selected_index >= 0 And selected_index < c.Items.Count Then
                    If TypeOf c.SelectedItem Is TextToValue Then
                        Return c.SelectedItem
                    ElseIf TypeOf c.SelectedItem Is TextToID Then
                        Return c.SelectedItem
                    Else
                        Return c.Items(selected_index).ToString
                    End If
                Else
                    Return ""
                End If
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Works like control_to_ComboBox_get_value, but without a selection it returns the typed Text,
    ''' so free text in the editor is saved too.
    ''' </summary>
    Private Function controlToDevexpressComboBoxGetValue(ByVal control As Control) As Object
        Try
            Dim c As DevExpress.XtraEditors.ComboBoxEdit = CType(control, DevExpress.XtraEditors.ComboBoxEdit)
            If c IsNot Nothing Then
                Dim selected_index As Integer = c.SelectedIndex
                If selected_index >= 0 And selected_index < c.Properties.Items.Count Then
                    If TypeOf c.SelectedItem Is TextToValue Then
                        Return c.SelectedItem
                    ElseIf TypeOf c.SelectedItem Is TextToID Then
                        Return c.SelectedItem
                    Else
                        Return c.Properties.Items(selected_index).ToString
                    End If
                Else
                    Return c.Text
                End If
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves date and time to the second, the format control_to_DateTimePicker_set_value parses
    ''' back.
    ''' </summary>
    Private Function control_to_DateTimePicker_get_value(ByVal control As Control) As String
        Try
            Dim c As DateTimePicker = CType(control, DateTimePicker)
            If c IsNot Nothing Then
                Return c.Value.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Only the date part is saved, so a restored DateEdit loses any time of day.
    ''' </summary>
    Private Function controlToDevexpressDateEditGetValue(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.DateEdit = CType(control, DevExpress.XtraEditors.DateEdit)
            If c IsNot Nothing Then
                Return c.DateTime.ToString("yyyy-MM-dd")
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves selected_time_interval as text; the setters convert it back through
    ''' Time_span_converter.
    ''' </summary>
    Private Function control_to_TimeIntervalPicker_get_value(ByVal control As Control) As String
        Try
            Dim c As ucTime_interval_picker = CType(control, ucTime_interval_picker)
            If c IsNot Nothing Then
                Return c.selected_time_interval
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    Private Function controlToTimeIntervalPickerGetValue(ByVal control As Control) As String
        Try
            Dim c As ucTimeIntervalPicker = CType(control, ucTimeIntervalPicker)
            If c IsNot Nothing Then
                Return c.selected_time_interval
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Only the time of day is saved; restoring places it on the current date.
    ''' </summary>
    Private Function controlToDevexpressTimeEditGetValue(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.TimeEdit = CType(control, DevExpress.XtraEditors.TimeEdit)
            If c IsNot Nothing Then
                Return c.Time.ToString("HH:mm:ss")
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    Private Function control_to_TextBox_get_value(ByVal control As Control) As String
        Try
            Dim c As TextBox = CType(control, TextBox)
            If c IsNot Nothing Then
                Return c.Text
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Boolean.ToString gives True or False, which control_to_CheckBox_set_value reads back.
    ''' </summary>
    Private Function control_to_CheckBox_get_value(ByVal control As Control) As String
        Try
            Dim c As CheckBox = CType(control, CheckBox)
            If c IsNot Nothing Then
                Return c.Checked.ToString
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    Private Function controlToDevexpressCheckEditGetValue(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.CheckEdit = CType(control, DevExpress.XtraEditors.CheckEdit)
            If c IsNot Nothing Then
                Return c.Checked.ToString
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    Private Function controlToDevexpressTextEditGetValue(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.TextEdit = CType(control, DevExpress.XtraEditors.TextEdit)
            If c IsNot Nothing Then
                Return c.Text
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' SelectedId is saved as text and read back with CInt by
    ''' control_to_ReportViewerlayoutChooser_set_value.
    ''' </summary>
    Private Function control_to_ReportViewerlayoutChooser_get_value(ByVal control As Control) As String
        Try
            Dim c As ucReportViewerLayoutChooser = CType(control, ucReportViewerLayoutChooser)
            If c IsNot Nothing Then
                Return c.SelectedId.ToString
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Joins the items with %: a KeyText contributes its Record_no, and any item the cast rejects
    ''' contributes its ToString. Example: KeyText items with record numbers 12 and 15 give 12%15%,
    ''' trimmed to 12%15. With no items str_data stays Nothing, Remove throws, and the Catch returns
    ''' Nothing, so an empty list box is not saved.
    ''' </summary>
    Private Function control_to_ListBox_get_value(ByVal control As Control) As String
        Try
            Dim c As ListBox = CType(control, ListBox)
            If c IsNot Nothing Then
                Dim str_data As String
                For Each itm In c.Items
                    Try
                        str_data &= CType(itm, KeyText).Record_no.ToString & "%"
                    Catch ex As Exception
                        str_data &= itm.ToString & "%"
                    End Try

                Next
                str_data = str_data.Remove(str_data.Length - 1)
                Return str_data
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The Decimal Value is turned into text by the String return type.
    ''' </summary>
    Private Function control_to_SpinEdit_get_value(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.SpinEdit = TryCast(control, DevExpress.XtraEditors.SpinEdit)
            If c IsNot Nothing Then
                Return c.Value
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Joins the values of the checked items, each followed by strString_separator, using the
    ''' TextToValue value when an item holds one and the raw item value otherwise. With nothing
    ''' checked it falls back to the editor's EditValue.
    ''' </summary>
    Private Function control_to_CheckedComboBox_get_value(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.CheckedComboBoxEdit = TryCast(control, DevExpress.XtraEditors.CheckedComboBoxEdit)
            If c IsNot Nothing Then
                Dim str_data As String = ""
                Dim has_checked_values As Boolean = False
                Dim strValue As String = ""
                For Each checked_item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In c.Properties.Items
                    If checked_item.CheckState = CheckState.Checked Then
                        has_checked_values = True
                        If TypeOf checked_item.Value Is TextToValue Then
                            strValue = DirectCast(checked_item.Value, TextToValue).value
                        Else
                            strValue = checked_item.Value
                        End If
                        str_data &= strValue & strString_separator
                    End If
                Next
                If has_checked_values = False Then
                    str_data = c.EditValue
                End If
                Return str_data
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    Private Function controlToTitleGetValue(ByVal control As Control) As String
        Try
            Dim c As ucReport_title_adder = CType(control, ucReport_title_adder)
            If c IsNot Nothing Then
                Return c.title
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    Private Function controlToCardNoPickerGetValue(ByVal control As Control) As String
        Try
            Dim c As ucCardNoPicker = CType(control, ucCardNoPicker)
            If c IsNot Nothing Then
                Return c.CardNo
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' EditValue is turned into text by the String return type; an exception is swallowed and
    ''' yields Nothing, so the control is left out.
    ''' </summary>
    Private Function controlToDevexpressSearchLookupEditGetValue(ByVal control As Control) As String
        Try
            Dim c As DevExpress.XtraEditors.SearchLookUpEdit = CType(control, DevExpress.XtraEditors.SearchLookUpEdit)
            If c IsNot Nothing Then
                Return c.EditValue
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    Private Function controlToDevexpressPopupContainerEditGetValue(ByVal control As Control) As String
        Try
            Dim c As ucPopupContainerEdit = CType(control, ucPopupContainerEdit)
            If c IsNot Nothing Then
                Return c.Value
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

End Class
