' Holds one saved report layout (an integer id, a name, a data source and two XML strings for a
' grid and a chart) and loads, saves or deletes it through calls on objws, passing the company id
' and key each time. An id of -1 marks a layout that has not been stored yet. For such a layout,
' load and delete refuse to run, save creates a new record and keeps the returned id, and ToString
' shows "<Standard>". Each remote method catches exceptions, logs the message and returns False. A
' small holder class follows that pairs a name with a time editor and a date editor.
Imports DevExpress.XtraRichEdit.Layout

Public Class ReportViewerLayout
    Public ChartXmlLayout As String
    Public GridXmlLayout As String
    ''' <summary>
    ''' -1 means there is no stored layout; only the id-taking constructors and a successful create
    ''' in save replace it.
    ''' </summary>
    Private intLayout_id As Integer = -1
    Private strLayout_name As String
    Private strData_source As String

    Public Property Data_Source As String
        Get
            Return strData_source
        End Get
        Set(value As String)
            strData_source = value
        End Set
    End Property

    ReadOnly Property ID As Integer
        Get
            Return intLayout_id
        End Get
    End Property

    ''' <summary>
    ''' Builds a layout known only by its id; call load afterwards to fill in the name, data source
    ''' and both XML strings.
    ''' </summary>
    Public Sub New(ByVal intLayout_id As Integer)
        Me.intLayout_id = intLayout_id
    End Sub
    ''' <summary>
    ''' The id stays -1, so the first save creates a new record instead of updating one.
    ''' </summary>
    Public Sub New(ByVal strLayout_name As String, ByVal strData_source As String)
        Me.strLayout_name = strLayout_name
        Me.strData_source = strData_source
    End Sub
    Public Sub New(ByVal intLayout_id As Integer, ByVal strLayout_name As String, ByVal strData_source As String)
        Me.strLayout_name = strLayout_name
        Me.strData_source = strData_source
        Me.intLayout_id = intLayout_id

    End Sub


    ''' <summary>
    ''' With only a name set, save returns False until Data_Source is assigned, because save
    ''' requires both values.
    ''' </summary>
    Public Sub New(ByVal strLayout_name As String)
        Me.strLayout_name = strLayout_name
    End Sub


    ''' <summary>
    ''' Reads the first row of the first table returned for this id and turns each DBNull column
    ''' into an empty string. Returns False for id -1, for a result that ds_is_valid rejects, or
    ''' when the call or a column lookup throws.
    ''' </summary>
    Public Function load() As Boolean
        Try
            If intLayout_id = -1 Then
                Return False
            Else
                Dim ds As DataSet = objws.fensavo_load_report_layout(StrCompany_id, StrCompany_key, intLayout_id)
                If ds_is_valid(ds) Then

                    ' IIf evaluates both branches, so the column is always read; the IsDBNull test
                    ' only decides whether the empty string or the row value is assigned.
                    Me.strLayout_name = IIf(IsDBNull(ds.Tables(0).Rows(0)("name")), "", ds.Tables(0).Rows(0)("name"))
                    Me.strData_source = IIf(IsDBNull(ds.Tables(0).Rows(0)("data_source")), "", ds.Tables(0).Rows(0)("data_source"))
                    Me.GridXmlLayout = IIf(IsDBNull(ds.Tables(0).Rows(0)("xml1")), "", ds.Tables(0).Rows(0)("xml1"))
                    Me.ChartXmlLayout = IIf(IsDBNull(ds.Tables(0).Rows(0)("xml2")), "", ds.Tables(0).Rows(0)("xml2"))
                    Return True
                End If
            End If
        Catch ex As Exception
            logg("Exception in ReportViewerLayout - load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the remote call's own result for the stored id; a layout with id -1 is never sent.
    ''' </summary>
    Public Function delete() As Boolean
        Try
            If intLayout_id = -1 Then
                Return False
            Else
                Return objws.fensavo_delete_report_layout(StrCompany_id, StrCompany_key, intLayout_id)
            End If
        Catch ex As Exception
            logg("Exception in ReportViewerLayout - delete, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Saves the data in gridview or chart control to the table fensavo2_report_layout in remote database.
    ''' </summary>
    ''' <param name="only_save_chart_layout">If True, only the chart control's specific parameters will be saved and not the gridview's.</param>
    ''' <returns>True if save operation was succcessful, False if it was not.</returns>
    ''' <remarks></remarks>
    Public Function save(ByVal only_save_chart_layout As Boolean) As Boolean
        Try
            ' Both the name and the data source must be non-empty; if either is missing, the
            ' method returns False before any remote call is made.
            If String.IsNullOrEmpty(strData_source) Or String.IsNullOrEmpty(strLayout_name) Then ' The report name can be saved but if data source is empty, then something went wrong in the chart parameters
                Return False
            ElseIf intLayout_id = -1 Then ' create a new layout
                ' When only the chart layout is saved, an empty string is sent in place of the
                ' grid XML; the update branch below does the same.
                If only_save_chart_layout Then
                    intLayout_id = objws.fensavo_save_new_report_layout(StrCompany_id, StrCompany_key, strData_source, strLayout_name, "", Me.ChartXmlLayout)
                Else
                    intLayout_id = objws.fensavo_save_new_report_layout(StrCompany_id, StrCompany_key, strData_source, strLayout_name, Me.GridXmlLayout, Me.ChartXmlLayout)
                End If
                Return Not (intLayout_id = -1)
            Else ' update the layout
                If only_save_chart_layout Then
                    Return objws.fensavo_update_report_layout(StrCompany_id, StrCompany_key, intLayout_id, strData_source, strLayout_name, "", Me.ChartXmlLayout)
                Else
                    Return objws.fensavo_update_report_layout(StrCompany_id, StrCompany_key, intLayout_id, strData_source, strLayout_name, Me.GridXmlLayout, Me.ChartXmlLayout)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ReportViewerLayout - save, message:" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return False
    End Function


    ''' <summary>
    ''' A plain Integer is compared with the layout id, so a layout with id 5 equals the boxed value
    ''' 5. Any other object falls back to Object.Equals, which is reference equality for this class.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean

        If (TypeOf obj Is Integer) Then
            Return CInt(obj) = intLayout_id
        Else
            Return MyBase.Equals(obj)
        End If
    End Function
    ''' <summary>
    ''' For a stored layout this returns the name, which is Nothing until a name-taking constructor
    ''' or load sets it.
    ''' </summary>
    Public Overrides Function ToString() As String
        If intLayout_id = -1 Then
            Return "<Standard>"
        Else
            Return strLayout_name
        End If
    End Function
End Class

''' <summary>
''' A plain container with public fields only; the name and both DevExpress editors start as
''' Nothing.
''' </summary>
Public Class clsDateAndTimeEdit
    Public name As String
    Public timeEdit As DevExpress.XtraEditors.TimeEdit
    Public dateEdit As DevExpress.XtraEditors.DateEdit

    Public Sub New()

    End Sub

End Class
