' Describes one input control on a selection form and builds it on demand. The constructor fixes
' the name, container type and data type, and the properties carry the rest of the settings.
' setContainer(reportName) picks a builder by containerType, which creates a DevExpress editor or
' user control, stores it in objContainer and returns it. Each builder reads the fields when it
' runs, so set the properties before calling setContainer. getLabel builds the matching caption, a
' ComboBox can raise eventComboBoxSelectedIndexChanged, and updateXmlSchema pushes a schema into a
' built layout selector; every public method logs exceptions through logg instead of rethrowing
' them.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports dratenex.clsData

Public Class clsDataObjectContainer

    '*********************************************************
    ' Variables
    '*********************************************************
    Private strName As String
    ''' <summary>
    ''' Stored for the caller's layout; no builder in this class reads it.
    ''' </summary>
    Private pntLocation As Point
    ''' <summary>
    ''' Defaults to one column; only stored and returned here.
    ''' </summary>
    Private intColumnSpan As Integer = 1
    Private strLabelText As String
    ''' <summary>
    ''' Holds the most recently built or injected control; setContainer clears it before each build,
    ''' so a failed build leaves Nothing rather than the previous control.
    ''' </summary>
    Private objContainer As Object
    ''' <summary>
    ''' Only stored and returned here; no builder branches on the data type.
    ''' </summary>
    Private enmDataType As clsData.enmDataType
    ''' <summary>
    ''' Set only by the constructor and has no setter, so the kind of control a given instance
    ''' builds cannot change after creation.
    ''' </summary>
    Private containerType As enmContainerType
    Private bolAddNone As Boolean = False
    Private bolAddAll As Boolean = False
    Private strNone As String = "<none>"
    ''' <summary>
    ''' The description text comes from tlFensavo.Tl when the object is created; the none and all
    ''' values and descriptions are only stored and exposed here.
    ''' </summary>
    Private strNoneDescription As String = tlFensavo.Tl(4996)
    Private strAll As String = "<all>"
    Private strAllDescription As String = tlFensavo.Tl(4998)
    ''' <summary>
    ''' The show-shift and show-tools flags are passed to the ucReport_title_adder constructor, so
    ''' they must be set before setContainer builds a TitleAdder.
    ''' </summary>
    Private bolShowShift As Boolean = False
    Private bolShowTools As Boolean = False
    ''' <summary>
    ''' Read once by getCheckEdit as the initial checked state; later changes do not reach a control
    ''' that is already built.
    ''' </summary>
    Private bolCheckEditChecked As Boolean
    Private bolSkipSelection As Boolean = False
    Private bolSkipShift0And999 As Boolean = False
    ''' <summary>
    ''' Overwritten in the constructor with 1/1/0001, the smallest Date, before any caller can read
    ''' it.
    ''' </summary>
    Private dteDataTimeStamp As Date
    ''' <summary>
    ''' Only stored and exposed; no builder here fills a control from this list.
    ''' </summary>
    Private lstData As List(Of TextToValue)
    ''' <summary>
    ''' Only stored here; the default has a {v} placeholder and a {t} placeholder.
    ''' </summary>
    Private strOutputFormatString As String = "{v}: {t}"
    Private bolAllowTextEditor As Boolean = False
    ''' <summary>
    ''' Min and max start at the opposite integer extremes and act as "not set" markers, which
    ''' getSpinEdit tests. Explicitly assigning Integer.MaxValue as a minimum, or Integer.MinValue
    ''' as a maximum, therefore looks the same as leaving it unset.
    ''' </summary>
    Private intSpinEditMinValue As Object = Integer.MaxValue
    Private intSpinEditMaxValue As Object = Integer.MinValue
    ''' <summary>
    ''' Zero means "no start value" to getSpinEdit, which then blanks the editor's text instead of
    ''' showing 0.
    ''' </summary>
    Private intSpinEditStartValue As Integer = 0
    ''' <summary>
    ''' Used as the initial text of a TextEdit and as the initial CardNo of a card number picker.
    ''' </summary>
    Private strTextStartValue As String = ""
    ''' <summary>
    ''' When true at build time, a ComboBox gets the handler that raises
    ''' eventComboBoxSelectedIndexChanged.
    ''' </summary>
    Private bolShouldUpdateXmlSchema As Boolean = False
    Private bolNeedUpdatedXmlSchema As Boolean = False
    ''' <summary>
    ''' Carries the value part of the TextToValue item selected in a built ComboBox.
    ''' </summary>
    Public Event eventComboBoxSelectedIndexChanged(ByVal strSelectedItem As String)
    Private bolOnlyShowValue As Boolean = False
    Private strFilter As String = ""

    '*********************************************************
    ' Properties
    '*********************************************************
    Public Property columnSpan() As Integer
        Get
            Return intColumnSpan
        End Get
        Set(value As Integer)
            intColumnSpan = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return strName
        End Get
        Set(value As String)
            strName = value
        End Set
    End Property

    Public Property location() As Point
        Get
            Return pntLocation
        End Get
        Set(value As Point)
            pntLocation = value
        End Set
    End Property

    Public Property component() As Object
        Get
            Return objContainer
        End Get
        Set(value As Object)
            objContainer = value
        End Set
    End Property

    Public Property dataType() As clsData.enmDataType
        Get
            Return enmDataType
        End Get
        Set(value As clsData.enmDataType)
            enmDataType = value
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return strLabelText
        End Get
        Set(value As String)
            strLabelText = value
        End Set
    End Property

    Public Property AddNone() As Boolean
        Get
            Return bolAddNone
        End Get
        Set(value As Boolean)
            bolAddNone = value
        End Set
    End Property

    Public Property AddAll() As Boolean
        Get
            Return bolAddAll
        End Get
        Set(value As Boolean)
            bolAddAll = value
        End Set
    End Property

    Public Property showShift() As Boolean
        Get
            Return bolShowShift
        End Get
        Set(value As Boolean)
            bolShowShift = value
        End Set
    End Property

    Public Property showTools() As Boolean
        Get
            Return bolShowTools
        End Get
        Set(value As Boolean)
            bolShowTools = value
        End Set
    End Property

    Public Property skipSelection() As Boolean
        Get
            Return bolSkipSelection
        End Get
        Set(value As Boolean)
            bolSkipSelection = value
        End Set
    End Property

    Public Property SkipShift0And999() As Boolean
        Get
            Return bolSkipShift0And999
        End Get
        Set(value As Boolean)
            bolSkipShift0And999 = value
        End Set
    End Property

    Public Property DataTimeStamp() As Date
        Get
            Return dteDataTimeStamp
        End Get
        Set(value As Date)
            dteDataTimeStamp = value
        End Set
    End Property

    Public Property checkEditChecked() As Boolean
        Get
            Return bolCheckEditChecked
        End Get
        Set(value As Boolean)
            bolCheckEditChecked = value
        End Set
    End Property

    Public Property NoneValue() As String
        Get
            Return strNone
        End Get
        Set(value As String)
            strNone = value
        End Set
    End Property

    Public Property NoneDescription() As String
        Get
            Return strNoneDescription
        End Get
        Set(value As String)
            strNoneDescription = value
        End Set
    End Property

    Public Property AllValue() As String
        Get
            Return strAll
        End Get
        Set(value As String)
            strAll = value
        End Set
    End Property

    Public Property AllDescription() As String
        Get
            Return strAllDescription
        End Get
        Set(value As String)
            strAllDescription = value
        End Set
    End Property

    Public Property listOfData() As List(Of TextToValue)
        Get
            Return lstData
        End Get
        Set(value As List(Of TextToValue))
            lstData = value
        End Set
    End Property

    Public Property OutputFormatString() As String
        Get
            Return strOutputFormatString
        End Get
        Set(value As String)
            strOutputFormatString = value
        End Set
    End Property

    ''' <summary>
    ''' The backing field is typed As Object, so the getter converts the boxed integer back with
    ''' CInt. On a fresh instance it returns Integer.MaxValue, the "not set" marker.
    ''' </summary>
    Public Property spinEditMinValue() As Integer
        Get
            Return CInt(intSpinEditMinValue)
        End Get
        Set(value As Integer)
            intSpinEditMinValue = value
        End Set
    End Property

    ''' <summary>
    ''' On a fresh instance the getter returns Integer.MinValue, which getSpinEdit treats as "no
    ''' maximum".
    ''' </summary>
    Public Property spinEditMaxValue() As Integer
        Get
            Return CInt(intSpinEditMaxValue)
        End Get
        Set(value As Integer)
            intSpinEditMaxValue = value
        End Set
    End Property

    Public Property spinEditStartValue() As Integer
        Get
            Return intSpinEditStartValue
        End Get
        Set(value As Integer)
            intSpinEditStartValue = value
        End Set
    End Property

    Public Property TextStartValue() As String
        Get
            Return strTextStartValue
        End Get
        Set(value As String)
            strTextStartValue = value
        End Set
    End Property

    ''' <summary>
    ''' Only takes effect if set before setContainer, because getComboBoxEdit reads the backing
    ''' field when it wires the handler.
    ''' </summary>
    Public Property shouldUpdateXmlSchema() As Boolean
        Get
            Return bolShouldUpdateXmlSchema
        End Get
        Set(value As Boolean)
            bolShouldUpdateXmlSchema = value
        End Set
    End Property

    Public Property needXmlSchema() As Boolean
        Get
            Return bolNeedUpdatedXmlSchema
        End Get
        Set(value As Boolean)
            bolNeedUpdatedXmlSchema = value
        End Set
    End Property

    Public Property allowTextEditor() As Boolean
        Get
            Return bolAllowTextEditor
        End Get
        Set(value As Boolean)
            bolAllowTextEditor = value
        End Set
    End Property

    Public Property OnlyShowValue() As Boolean
        Get
            Return bolOnlyShowValue
        End Get
        Set(ByVal value As Boolean)
            bolOnlyShowValue = value
        End Set
    End Property

    Public Property Filter() As String
        Get
            Return strFilter
        End Get
        Set(ByVal value As String)
            strFilter = value
        End Set
    End Property

    '*********************************************************
    ' Enumerator
    '*********************************************************
    Public Enum enmContainerType

        'Nothing
        None

        'DevExpress
        Button
        ''' <summary>
        ''' setContainer has a Case for each member from here through TitleAdder except GridControl,
        ''' so the None and GridControl types build nothing and return Nothing.
        ''' </summary>
        CardNoPicker
        CheckedComboBoxEdit
        CheckEdit
        ComboBox
        DateEdit
        DateAndTimeEdit
        GridControl
        PopupContainerEdit
        ReportLayoutSelectorPivotGraph
        ReportLayoutSelector
        SearchLookUpEdit
        SpinEdit
        TextEdit
        TimeIntervalPicker
        TitleAdder

    End Enum

    '*********************************************************
    ' Public
    '*********************************************************
    Public Sub New(strName As String, pntLocation As Point, containerType As enmContainerType, dataType As clsData.enmDataType, text As String)
        ' The data type and label are assigned through their properties and the others directly;
        ' the result is the same because those setters only copy the value.
        Me.strName = strName
        Me.pntLocation = pntLocation
        Me.dataType = dataType
        Me.LabelText = text
        Me.containerType = containerType
        ' New Date(1, 1, 1) equals Date.MinValue, so callers can compare against it to tell that
        ' no data time stamp was ever assigned.
        Me.dteDataTimeStamp = New Date(1, 1, 1)
    End Sub

    Public Sub New(strName As String, containerType As enmContainerType, dataType As clsData.enmDataType)
        ' Convenience overload that places the control at the origin with an empty label text.
        MyClass.New(strName, New Point(0, 0), containerType, dataType, "")
    End Sub

    ''' <summary>
    ''' reportName is not reassigned here, despite ByRef, and only the two layout selectors, the
    ''' time interval picker and the title adder receive it. Each call builds a new control and
    ''' drops the reference to the previous one. If a builder throws outside its own Try, for
    ''' example in a user control constructor, the exception is logged below and Nothing is
    ''' returned.
    ''' </summary>
    Public Function setContainer(ByRef reportName As String) As Object

        objContainer = Nothing

        Try

            ' The Case order does not matter; each container type maps to exactly one builder.
            Select Case containerType
                Case enmContainerType.Button
                    objContainer = getButton()
                Case enmContainerType.CardNoPicker
                    objContainer = getCardNoPicker()
                Case enmContainerType.ComboBox
                    objContainer = getComboBoxEdit()
                Case enmContainerType.CheckedComboBoxEdit
                    objContainer = getCheckedComboBoxEdit()
                Case enmContainerType.CheckEdit
                    objContainer = getCheckEdit()
                Case enmContainerType.DateEdit
                    objContainer = getDateEdit()
                Case enmContainerType.DateAndTimeEdit
                    objContainer = getDateAndTimeEdit()
                Case enmContainerType.PopupContainerEdit
                    objContainer = getPopupContainerEdit()
                Case enmContainerType.ReportLayoutSelector
                    objContainer = getucReportLayoutSelector(reportName)
                Case enmContainerType.ReportLayoutSelectorPivotGraph
                    objContainer = getucReportLayoutSelectorPivotGraph(reportName)

                Case enmContainerType.SearchLookUpEdit
                    objContainer = getSearchLookUpEdit()
                Case enmContainerType.SpinEdit
                    objContainer = getSpinEdit()
                Case enmContainerType.TextEdit
                    objContainer = getTextEdit()
                Case enmContainerType.TimeIntervalPicker
                    objContainer = getucTimeIntervalPicker(reportName)
                Case enmContainerType.TitleAdder
                    objContainer = getucReportTitleAdder(reportName)
            End Select

        Catch ex As Exception
            logg("Exception in clsReportSelectionObject - getContainer, message: " & ex.Message)
        End Try

        Return objContainer

    End Function
    ''' <summary>
    ''' Returns the stored control without building anything, so it is Nothing until setContainer
    ''' has run or a control has been injected.
    ''' </summary>
    Public Function getContainer() As Object
        Return objContainer
    End Function

    ''' <summary>
    ''' Lets a caller inject a control built elsewhere. containerType is not changed, which is why
    ''' updateXmlSchema also checks the control's runtime type.
    ''' </summary>
    Public Sub setContainer(objContainer As Object)
        Me.objContainer = objContainer
    End Sub

    Public Function getContainerType() As enmContainerType
        Return containerType
    End Function

    ''' <summary>
    ''' Attached only by getComboBoxEdit, and only when shouldUpdateXmlSchema was true at build
    ''' time. The selected item must be a TextToValue. If nothing is selected, the null item makes
    ''' the .value access throw; the exception is logged and no event is raised.
    ''' </summary>
    Private Sub comboBoxSelectedIndexChanged(sender As Object, e As EventArgs)

        Try

            ' This guard stops the event for any other container type, even if the handler was
            ' attached to such a control from outside.
            If containerType = enmContainerType.ComboBox Then

                Dim strSelectedItem As String

                strSelectedItem = CType(CType(sender, DevExpress.XtraEditors.ComboBoxEdit).SelectedItem, TextToValue).value

                RaiseEvent eventComboBoxSelectedIndexChanged(strSelectedItem)

            End If

        Catch ex As Exception
            logg("Exception in clsReportSelectionObject - comboBoxSelectedIndexChanged, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Acts only when the type is ReportLayoutSelector and the stored control really is a
    ''' ucReport_layout_selector. In every other case, including ReportLayoutSelectorPivotGraph or
    ''' an unbuilt control, the call does nothing.
    ''' </summary>
    Public Sub updateXmlSchema(xmlSchema As String)

        Try

            If containerType = enmContainerType.ReportLayoutSelector AndAlso objContainer IsNot Nothing AndAlso TypeOf objContainer Is ucReport_layout_selector Then
                CType(objContainer, ucReport_layout_selector).xml = xmlSchema
            End If

        Catch ex As Exception
            logg("Exception in clsReportSelectionObject - updateXmlSchema, message: " & ex.Message)
        End Try

    End Sub

    '*********************************************************
    ' Private
    '*********************************************************
    Private Function getButton() As DevExpress.XtraEditors.SimpleButton

        ' The label text goes on the button itself, which is why getLabel gives a Button type an
        ' empty caption.
        Dim cmbButton As New DevExpress.XtraEditors.SimpleButton

        Try

            cmbButton.Dock = DockStyle.Fill
            cmbButton.AutoSize = False
            cmbButton.Margin = New Padding(0)
            cmbButton.Name = name
            cmbButton.Text = LabelText


        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return cmbButton

    End Function

    Private Function getComboBoxEdit() As DevExpress.XtraEditors.ComboBoxEdit

        Dim cmbComboboxEdit As New DevExpress.XtraEditors.ComboBoxEdit

        Try

            cmbComboboxEdit.Dock = DockStyle.Fill
            cmbComboboxEdit.Properties.AutoHeight = False
            cmbComboboxEdit.Margin = New Padding(0)
            cmbComboboxEdit.Name = name
            ' The empty Then branch keeps the editor's default style, so typing is allowed only
            ' when allowTextEditor is true. Otherwise the user can only pick from the list.
            If allowTextEditor Then
            Else
                cmbComboboxEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            End If

            If bolShouldUpdateXmlSchema Then
                ' The handler is wired once at creation, so changing shouldUpdateXmlSchema
                ' afterwards does not add or remove it on an existing control.
                AddHandler cmbComboboxEdit.SelectedIndexChanged, AddressOf comboBoxSelectedIndexChanged
            End If

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return cmbComboboxEdit

    End Function

    Private Function getCheckEdit() As DevExpress.XtraEditors.CheckEdit

        Dim cmbCheckEdit As New DevExpress.XtraEditors.CheckEdit

        Try

            cmbCheckEdit.Dock = DockStyle.Fill
            cmbCheckEdit.Properties.AutoHeight = False
            cmbCheckEdit.Margin = New Padding(0)
            cmbCheckEdit.Name = name
            ' The caption is cleared because the separate label from getLabel describes the check
            ' box.
            cmbCheckEdit.Text = ""
            cmbCheckEdit.Checked = bolCheckEditChecked

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return cmbCheckEdit

    End Function

    Private Function getCheckedComboBoxEdit() As DevExpress.XtraEditors.CheckedComboBoxEdit

        Dim checkedComboBox As New DevExpress.XtraEditors.CheckedComboBoxEdit

        Try

            checkedComboBox.Name = name
            checkedComboBox.Properties.AutoHeight = False
            checkedComboBox.Margin = New Padding(0)
            checkedComboBox.Dock = DockStyle.Fill
            ' Lets typed characters jump to a matching item in the drop-down list.
            checkedComboBox.Properties.IncrementalSearch = True


        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getCheckedComboBoxEdit, message: " & ex.Message)
        End Try

        Return checkedComboBox

    End Function

    Private Function getTextEdit() As DevExpress.XtraEditors.TextEdit

        Dim txtTextEdit As New DevExpress.XtraEditors.TextEdit

        Try

            txtTextEdit.Dock = DockStyle.Fill
            txtTextEdit.Properties.AutoHeight = False
            txtTextEdit.Margin = New Padding(0)
            txtTextEdit.Name = name
            ' An empty TextStartValue, the default, leaves the editor blank.
            txtTextEdit.Text = TextStartValue

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return txtTextEdit

    End Function

    Private Function getCardNoPicker() As ucCardNoPicker

        Dim ucCardNoPicker As New ucCardNoPicker

        Try

            ucCardNoPicker.Dock = DockStyle.Fill
            ucCardNoPicker.Margin = New Padding(0)
            ucCardNoPicker.Name = name
            ' The card number starts from the same TextStartValue that a TextEdit would use.
            ucCardNoPicker.CardNo = TextStartValue

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getCardNoPicker, message: " & ex.Message)
        End Try

        Return ucCardNoPicker

    End Function

    Private Function getDateEdit() As DevExpress.XtraEditors.DateEdit

        Dim dtpDateEdit As New DevExpress.XtraEditors.DateEdit

        Try

            dtpDateEdit.Dock = DockStyle.Fill
            dtpDateEdit.Properties.AutoHeight = False
            dtpDateEdit.Margin = New Padding(0)
            dtpDateEdit.Name = name
            ' Today is the current date at midnight, so the date editor opens on the current day.
            dtpDateEdit.DateTime = Today

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return dtpDateEdit

    End Function

    Private Function getTimeEdit() As DevExpress.XtraEditors.TimeEdit

        Dim tpkTimeEdit As New DevExpress.XtraEditors.TimeEdit

        Try

            tpkTimeEdit.Dock = DockStyle.Fill
            tpkTimeEdit.Properties.AutoHeight = False
            tpkTimeEdit.Margin = New Padding(0)
            tpkTimeEdit.Name = name

            ' The time starts at today's midnight. The names are compared case-sensitively: a name
            ' containing "Stop" or "End" moves the time forward to 23:59:59, so the range covers
            ' the whole day. For example, "dteEnd" gives today 23:59:59, while "dteStart" stays at
            ' 00:00:00.
            tpkTimeEdit.Time = Today

            If tpkTimeEdit.Name.Contains("Stop") Or tpkTimeEdit.Name.Contains("End") Then

                tpkTimeEdit.Time = tpkTimeEdit.Time.AddHours(23)
                tpkTimeEdit.Time = tpkTimeEdit.Time.AddMinutes(59)
                tpkTimeEdit.Time = tpkTimeEdit.Time.AddSeconds(59)

            End If

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return tpkTimeEdit

    End Function

    Private Function getDateAndTimeEdit() As clsDateAndTimeEdit

        Dim dateAndTimeEdit As New clsDateAndTimeEdit

        Try

            dateAndTimeEdit.name = name
            ' Both sub-editors are built by the normal builders, so both receive the container's
            ' name. The time editor's name is then suffixed so the two controls differ. For
            ' example, "dteStop" gives date "dteStop" and time "dteStop_time" at 23:59:59, because
            ' the suffix is added after getTimeEdit has already checked the name.
            dateAndTimeEdit.dateEdit = getDateEdit()
            dateAndTimeEdit.timeEdit = getTimeEdit()
            dateAndTimeEdit.timeEdit.Name &= "_time"

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getDateAndTimeEdit, message: " & ex.Message)
        End Try

        Return dateAndTimeEdit

    End Function

    Private Function getPopupContainerEdit() As ucPopupContainerEdit
        ' This builder has no Try of its own, so a constructor exception reaches setContainer's
        ' handler and the result is Nothing.
        Return New ucPopupContainerEdit(name) With {.Dock = DockStyle.Fill}
    End Function

    ''' <summary>
    ''' For each value in order, this scans every row and collects the indexes of rows whose cell
    ''' text in fieldName equals the value. For example, values {"A","B"} over rows A, B, A give [0,
    ''' 2, 1]. A repeated value adds its rows twice, and a null cell throws out of the method.
    ''' </summary>
    Private Function GetSelection(ByVal values As String(), fieldName As String, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView) As List(Of Integer)
        Dim sels As New List(Of Integer)()
        For Each value As String In values
            For i As Integer = 0 To view.RowCount - 1
                If Object.Equals(view.GetRowCellValue(i, fieldName).ToString(), value) Then
                    sels.Add(i)
                End If
            Next
        Next
        Return sels
    End Function

    Private Function getucReportLayoutSelector(reportName As String) As ucReport_layout_selector

        ' The constructor runs outside the Try, so its exceptions reach setContainer's handler
        ' rather than the log line below.
        Dim ucReportLayoutForm As New ucReport_layout_selector(reportName)

        Try

            ucReportLayoutForm.Name = name
            ucReportLayoutForm.Dock = DockStyle.Fill
            ' Layouts are loaded before the margins are updated, and the name and dock are set
            ' before either call.
            ucReportLayoutForm.LoadLayouts()

            'Set margins
            ucReportLayoutForm.updateMargin()

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getucReportLayoutSelector, message: " & ex.Message)
        End Try

        Return ucReportLayoutForm

    End Function

    Private Function getucReportLayoutSelectorPivotGraph(reportName As String) As ucReportViewerLayoutChooser

        ' This is the same sequence as getucReportLayoutSelector, applied to a different user
        ' control type. updateXmlSchema does not act on this type.
        Dim ucReportLayoutForm As New ucReportViewerLayoutChooser(reportName)

        Try

            ucReportLayoutForm.Name = name
            ucReportLayoutForm.Dock = DockStyle.Fill
            ucReportLayoutForm.LoadLayouts()

            'Set margins
            ucReportLayoutForm.updateMargin()

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getucReportLayoutSelector, message: " & ex.Message)
        End Try

        Return ucReportLayoutForm

    End Function

    Private Function getucTimeIntervalPicker(reportName As String) As ucTimeIntervalPicker

        Dim dteStartingDate As DevExpress.XtraEditors.DateEdit = Nothing
        Dim dteEndingDate As DevExpress.XtraEditors.DateEdit = Nothing
        ' Both date editor arguments are passed as Nothing.
        Dim ucTimeIntervalPicker As New ucTimeIntervalPicker(dteStartingDate, dteEndingDate)

        Try

            ucTimeIntervalPicker.Name = name
            ucTimeIntervalPicker.Dock = DockStyle.Fill

            'Set margins
            ucTimeIntervalPicker.updateMargin()

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return ucTimeIntervalPicker

    End Function

    Private Function getucReportTitleAdder(reportName As String) As ucReport_title_adder

        ' The tools and shift flags are read here, at construction time, so later property changes
        ' do not affect the built control.
        Dim ucReportTitleAdder As New ucReport_title_adder(bolShowTools, bolShowShift)

        Try

            ucReportTitleAdder.Dock = DockStyle.Fill
            ucReportTitleAdder.Name = name

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return ucReportTitleAdder

    End Function

    Private Function getSearchLookUpEdit() As DevExpress.XtraEditors.SearchLookUpEdit

        Dim searchLookUpEdit As New DevExpress.XtraEditors.SearchLookUpEdit

        Try

            searchLookUpEdit.Dock = DockStyle.Fill
            searchLookUpEdit.Properties.AutoHeight = False
            searchLookUpEdit.Margin = New Padding(0)
            searchLookUpEdit.Name = name

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return searchLookUpEdit

    End Function

    Private Function getSpinEdit() As DevExpress.XtraEditors.SpinEdit

        Dim intSpinEdit As New DevExpress.XtraEditors.SpinEdit

        Try

            intSpinEdit.Dock = DockStyle.Fill
            intSpinEdit.Properties.AutoHeight = False
            intSpinEdit.Margin = New Padding(0)
            intSpinEdit.Name = name

            ' Example: min 1 and max 10 give the range 1..10; only min 5 gives 5..Int32.MaxValue;
            ' only max 20 gives Int32.MinValue..20. If neither is set, no branch runs and the
            ' editor keeps its own default limits. The first test reads the properties while the
            ' later tests read the raw fields; both compare against the same "not set" markers.
            If spinEditMaxValue <> Integer.MinValue AndAlso spinEditMinValue <> Integer.MaxValue Then

                'Both mins and max are set
                intSpinEdit.Properties.MinValue = spinEditMinValue
                intSpinEdit.Properties.MaxValue = spinEditMaxValue

            ElseIf intSpinEditMinValue <> Integer.MaxValue Then

                'Max wasn't set
                intSpinEdit.Properties.MinValue = CDec(intSpinEditMinValue)
                intSpinEdit.Properties.MaxValue = Int32.MaxValue

            ElseIf intSpinEditMaxValue <> Integer.MinValue Then

                'Min wasn't set
                intSpinEdit.Properties.MinValue = Int32.MinValue
                intSpinEdit.Properties.MaxValue = CDec(intSpinEditMaxValue)

            End If

            'Default starting value
            If spinEditStartValue <> 0 Then
                ' This assignment happens after the limits are applied, so the start value is
                ' evaluated against the range already in place.
                intSpinEdit.Value = spinEditStartValue
            Else
                ' A start value of 0 is treated as "unset", so the editor opens empty and cannot
                ' show an explicit 0 at start.
                intSpinEdit.Text = ""
            End If

        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getComboboxEdit, message: " & ex.Message)
        End Try

        Return intSpinEdit

    End Function

    ''' <summary>
    ''' Builds a caption docked to fill its cell. It is named after the container with "_label"
    ''' appended, so it does not clash with the editor's name.
    ''' </summary>
    Public Function getLabel() As DevExpress.XtraEditors.LabelControl

        Dim labelControl As New DevExpress.XtraEditors.LabelControl

        Try

            labelControl.Dock = DockStyle.Fill
            labelControl.Name = strName & "_label"
            labelControl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
            labelControl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            ' Text sits at the bottom-left of the label's cell, so it lines up just above an
            ' editor placed in the cell below.
            labelControl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom

            ' A Button already shows LabelText as its own text, so its label stays empty to avoid
            ' showing the text twice.
            If containerType <> enmContainerType.Button Then
                labelControl.Text = LabelText
            Else
                labelControl.Text = ""
            End If

        Catch ex As Exception
            logg("Exception in clsReportSelectionObject - setLabel, message: " & ex.Message)
        End Try

        Return labelControl

    End Function

End Class
