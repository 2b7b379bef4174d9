' Lets the user pick one saved report viewer layout for a fixed data source from a drop-down that
' cannot be typed into. The data source is set at construction, and LoadLayouts must be called to
' fill the list. The list always starts with a placeholder layout of ID -1, followed by one entry
' per returned row carrying its grid and chart XML. SelectedId reads back the ID of the chosen
' entry.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports dratenex.modShared
Public Class ucReportViewerLayoutChooser

    Public Property SelectedId() As Integer
        Get
            ' With nothing selected the cast yields Nothing, and reading ID then throws.
            Return CType(cbxLayouts.SelectedItem, ReportViewerLayout).ID
        End Get
        Set(value As Integer)
            Try
                ' The integer itself is assigned as the selected item, and any exception from the
                ' assignment is swallowed.
                cbxLayouts.SelectedItem = value
            Catch ex As Exception
            End Try

        End Set
    End Property
    Private strData_source As String

    Public Sub New(ByVal strData_source As String)
        InitializeComponent()
        Me.strData_source = strData_source

        ' The cast requires the editor's properties to be a RepositoryItemButtonEdit; the setting
        ' stops free typing so only listed entries can be chosen.
        CType(cbxLayouts.Properties, RepositoryItemButtonEdit).TextEditStyle = TextEditStyles.DisableTextEditor
    End Sub

    Public Sub LoadLayouts()
        Try
            Dim ds = objws.fensavo_load_all_report_layout(StrCompany_id, StrCompany_key, strData_source)
            cbxLayouts.Properties.Items.Clear()
            ' The placeholder goes in before the service result is checked, so the list has one
            ' entry even when no rows come back.
            cbxLayouts.Properties.Items.Add(New ReportViewerLayout(-1))

            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim rvl As New ReportViewerLayout(dr("record_no"), dr("name"), dr("data_source"))
                    ' DBNull XML columns become empty strings.
                    rvl.GridXmlLayout = IIf(IsDBNull(dr("xml1")), "", dr("xml1"))
                    rvl.ChartXmlLayout = IIf(IsDBNull(dr("xml2")), "", dr("xml2"))
                    cbxLayouts.Properties.Items.Add(rvl)
                Next
            End If
            cbxLayouts.SelectedItem = -1
        Catch ex As Exception
            logg("Exceptino in ucReprotViewerLayoutChooser - load_data, message: " & ex.Message)
        End Try
    End Sub

    Public Sub updateMargin()
        Try
            Me.Margin = New Padding(0)
            Me.Padding = New Padding(0)
            Me.cbxLayouts.Dock = DockStyle.Fill
            Me.cbxLayouts.Margin = New Padding(0)
            Me.cbxLayouts.Padding = New Padding(0)
        Catch ex As Exception
            logg("Exception in ucReport_layout_selector - updateMargin, message: " & ex.Message)
        End Try

    End Sub


#Region " Event Handlers "

    Private Sub cbxLayouts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxLayouts.SelectedIndexChanged
    End Sub

#End Region


End Class
