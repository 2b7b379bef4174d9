' Applies settings pushed from a menu or a settings form to this dashboard viewer, and passes them
' on to the hosted ucObject when one exists. It also rewrites a row's stored report XML. The XML
' is parsed into a name-to-text dictionary, start and stop dates are recomputed from the
' time-interval picker, day-first dates are normalised, and the dictionary is saved back into
' strReport_xml. A status data set given to the viewer is cut down to this viewer's machine_id
' before it reaches the hosted object. Most steps catch and log their own exceptions instead of
' raising them.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardStatusViewClient


    Private Delegate Sub UpdateObjectDelegate()
    Public Delegate Sub evtUseStatusViewClientEventHandler(status As Boolean)
    Public Delegate Sub object_updatedEventHandler()
    Public Delegate Sub remove_object_from_dashboardEventHandler(object_id As Integer)
    Public Delegate Sub splitter_position_updatedEventHandler()

    ''' <summary>
    ''' Copies each argument into the form's own fields first, so the settings stay on the form even
    ''' when no hosted object exists yet. The type argument is not stored here and is only passed
    ''' on. If an assignment throws, the fields already set keep their new values and the error is
    ''' only logged.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, ByVal location As Point, ByVal size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try

            strName = name
            Me.description = description

            Me.Location = location
            Me.Size = size

            Me.update_frequency = update_frequency
            Me.machine_id = machine_id

            Me.header_text_active = header_text_active
            Me.header_text = header_text

            Me.header_text_font = header_text_font
            Me.header_text_size = header_text_size

            Me.header_text_color = header_text_color
            Me.background_color = background_color

            Me.borderless = borderless

            Me.splitter_position = splitter_position

            If Me.ucObject IsNot Nothing Then
                Me.ucObject.updateObjectFromMenu(name, description, type, location, size, update_frequency, machine_id, header_text_active, header_text, header_text_font, header_text_size, header_text_color, background_color, borderless, splitter_position)
            End If
        Catch ex As Exception
            logg("exception occured in frmDashboard_object_viewer - updateObject, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Stores the new position and then calls the resize handler directly with Nothing for both
    ''' arguments to recompute the layout, so that handler must not depend on its sender or event
    ''' arguments.
    ''' </summary>
    Private Sub split_text_splitter_position_updated(ByVal splitter_position As Integer)
        Try
            Me.splitter_position = splitter_position
            frmDashboard_object_viewer_Resize(Nothing, Nothing)
        Catch ex As Exception
            logg("exception occured in frmDashboard_object_viewer - split_text_splitter_position_updated, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Only records the five layer flags. Nothing here shows, hides or redraws the form.
    ''' </summary>
    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu
        Try
            Me.bolVisibleInLayer1 = layer1
            Me.bolVisibleInLayer2 = layer2

            Me.bolVisibleInLayer3 = layer3
            Me.bolVisibleInLayer4 = layer4

            Me.bolVisibleInLayer5 = layer5

        Catch ex As Exception
            logg("exception occured in frmDashboard_object_viewer - updateObject, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Only updates the stored flag when the value differs. No grid is refreshed here.
    ''' </summary>
    Private Sub updateShowGridColumnHeaders(showColumnHeaders As Boolean) Handles frmSettings2.grid_show_column_header_changed
        If showGridColumnHeaders <> showColumnHeaders Then
            showGridColumnHeaders = showColumnHeaders
        End If
    End Sub

    ''' <summary>
    ''' Get tipTime_interval from the row's xml data and update the report settings
    ''' </summary>
    Public Sub update_time_interval(dtRow As DataRow)
        ' Nothing changes when the row is Nothing or its XML cannot be loaded, because
        ' load_report_settings_from_xml returns Nothing on any failure. The interval is recomputed
        ' before the dates are normalised, so freshly computed dates also pass through
        ' normalisation.
        If dtRow Is Nothing = False Then
            Dim dictXml As Dictionary(Of String, String) = load_report_settings_from_xml(dtRow)
            If dictXml Is Nothing = False Then
                update_time_interval(dictXml)
                update_time_to_yyyy_MM_hh(dictXml)

                ' The rebuilt document always has a root named Root, whatever the original root
                ' was called, and holds one flat element per dictionary entry. Attributes and
                ' nested structure from the original XML are lost.
                Dim root As New XElement("Root")
                root.Add(dictXml.Select(Function(keyValue) _
                                 New XElement(keyValue.Key, keyValue.Value)))
                Me.strReport_xml = root.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Update time interval // Calculate dtpStart_date and dtpStop_date based on tipTime_interval
    ''' </summary>
    Private Sub update_time_interval(ByVal dictXml As Dictionary(Of String, String))
        ' Runs only when a non-empty tipTime_interval_picker entry exists, otherwise any stored
        ' dates are left as they were. The converter's start and stop values are written with
        ' default ToString, which uses the current culture's format.
        Try
            If dictXml.ContainsKey("tipTime_interval_picker") AndAlso String.IsNullOrEmpty(dictXml("tipTime_interval_picker")) = False Then
                Dim timeConverter As New Time_span_converter
                timeConverter.update_time_interval(dictXml("tipTime_interval_picker"))
                dictXml("dtpStart_date") = timeConverter.start_date.ToString
                dictXml("dtpStop_date") = timeConverter.stop_date.ToString
            End If

        Catch ex As Exception
            logg("Exception in frmScheduler update_time_interval, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Function load_report_settings_from_xml(dtRow As DataRow) As Dictionary(Of String, String)
        Try
            ' A DBNull or malformed xml_data throws here and the catch returns Nothing. Only
            ' direct children of the root are read, and elem.Value joins the text of all their
            ' descendants.
            Dim root As XElement = XElement.Parse(dtRow("xml_data"))
            Dim dictXml As New Dictionary(Of String, String)
            For Each elem In root.Elements()
                ' A repeated element name makes Add throw, which discards the whole dictionary and
                ' returns Nothing.
                dictXml.Add(elem.Name.LocalName, elem.Value)
            Next

            Return dictXml
        Catch ex As Exception
            logg("Exception in frmScheduler - load_report_settings_from_xml, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Handles four keys the same way. A value the current culture already parses is kept
    ''' unchanged, even if it is day-first. Only a value that fails that parse but matches the exact
    ''' invariant pattern dd/MM/yyyy HH:mm:ss is rewritten as yyyy-MM-dd HH:mm:ss. For example, a
    ''' string whose first field is 25 fails a month-first culture, matches the pattern and is
    ''' reordered to year-month-day. Values that fail both parses stay as they are.
    ''' </summary>
    Private Sub update_time_to_yyyy_MM_hh(ByVal dictXml As Dictionary(Of String, String))
        Try
            If dictXml.ContainsKey("dtpStart_date") AndAlso String.IsNullOrEmpty(dictXml("dtpStart_date")) = False Then
                Dim dtTime As DateTime
                If DateTime.TryParse(dictXml("dtpStart_date"), dtTime) = False Then
                    If DateTime.TryParseExact(dictXml("dtpStart_date"), "dd/MM/yyyy HH:mm:ss", System.Globalization.DateTimeFormatInfo.InvariantInfo, System.Globalization.DateTimeStyles.None, dtTime) = True Then
                        dictXml("dtpStart_date") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

            If dictXml.ContainsKey("dtpStop_date") AndAlso String.IsNullOrEmpty(dictXml("dtpStop_date")) = False Then
                Dim dtTime As DateTime
                If DateTime.TryParse(dictXml("dtpStop_date"), dtTime) = False Then
                    If DateTime.TryParseExact(dictXml("dtpStop_date"), "dd/MM/yyyy HH:mm:ss", System.Globalization.DateTimeFormatInfo.InvariantInfo, System.Globalization.DateTimeStyles.None, dtTime) = True Then
                        dictXml("dtpStop_date") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

            If dictXml.ContainsKey("dtpStart_time") AndAlso String.IsNullOrEmpty(dictXml("dtpStart_time")) = False Then
                Dim dtTime As DateTime
                If DateTime.TryParse(dictXml("dtpStart_time"), dtTime) = False Then
                    If DateTime.TryParseExact(dictXml("dtpStart_time"), "dd/MM/yyyy HH:mm:ss", System.Globalization.DateTimeFormatInfo.InvariantInfo, System.Globalization.DateTimeStyles.None, dtTime) = True Then
                        dictXml("dtpStart_time") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

            If dictXml.ContainsKey("dtpStop_time") AndAlso String.IsNullOrEmpty(dictXml("dtpStop_time")) = False Then
                Dim dtTime As DateTime
                If DateTime.TryParse(dictXml("dtpStop_time"), dtTime) = False Then
                    If DateTime.TryParseExact(dictXml("dtpStop_time"), "dd/MM/yyyy HH:mm:ss", System.Globalization.DateTimeFormatInfo.InvariantInfo, System.Globalization.DateTimeStyles.None, dtTime) = True Then
                        dictXml("dtpStop_time") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler update_time_to_yyyy_MM_hh, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The getter always returns Nothing, so this property is effectively write-only.
    ''' </summary>
    Public Property StatusViewClient As DataSet Implements IDashboardStatusViewClient.StatusViewClient
        Get
            Return Nothing
        End Get
        Set(value As DataSet)
            ' Acts only when the hosted object implements the same interface and machine_id is
            ' non-empty. In every other case the value is silently dropped.
            If Me.ucObject IsNot Nothing AndAlso TypeOf Me.ucObject Is IDashboardStatusViewClient AndAlso String.IsNullOrEmpty(Me.machine_id) = False Then
                Dim u As IDashboardStatusViewClient = CType(Me.ucObject, IDashboardStatusViewClient)
                ' The hosted object first receives the full data set and is then overwritten by
                ' the filtered copy below, so its final value is the filtered one.
                u.StatusViewClient = value
                ' Only the first table is used. A value of Nothing or a data set with no tables
                ' throws here, and this setter has no catch.
                Dim statusView As New DataView(value.Tables(0))

                If Me.machine_id <> "" Then
                    ' Doubling apostrophes keeps them literal inside the RowFilter string, so an
                    ' id of A'1 becomes the filter 'A''1'. The table must have a machine_id
                    ' column.
                    statusView.RowFilter = "machine_id = '" & Me.machine_id.Replace("'", "''") & "'"
                End If

                ' ToTable copies the matching rows into a new table that is not attached to any
                ' data set, so it can be added to the new data set.
                Dim dtView As DataTable = statusView.ToTable()
                Dim newDS As New DataSet
                newDS.Tables.Add(dtView)
                u.StatusViewClient = newDS
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only stores the colour string. Nothing is repainted here.
    ''' </summary>
    Private Sub update_color_when_no_production(col As String) Handles frmSettings2.color_when_no_production_changed
        strColorWhenNoProduction = col
    End Sub
End Class
