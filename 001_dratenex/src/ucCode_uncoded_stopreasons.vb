''' <summary>
''' User control tied to one machine: the constructor stores the machine id, then calls
''' objws.fensavo_active_SF_affecting_stopreason_coding and turns each returned SF code into one of
''' five Boolean flags.
''' </summary>
Public Class ucCode_uncoded_stopreasons

#Region "declaraties"
    Private strMachine_id As String
    Private bolSF55_status As Boolean = False
    Private bolSF66_status As Boolean = False
    Private bolSF85_status As Boolean = False
    Private bolSF95_status As Boolean = False
    Private bolSF126_status As Boolean = False

    Dim dsUncoded_stops As New DataSet
#End Region

#Region "properties"
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' machine_id must be set before download_settings runs, because the service call sends
    ''' Me.machine_id.
    ''' </summary>
    Public Sub New(ByVal machine As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.machine_id = machine

        'controleer welke sf geactiveerd zijn
        download_settings()
    End Sub
    Private Sub download_settings()
        ' Any exception is swallowed, so flags not yet set keep their False default.
        Try
            Dim split() As String = divide(objws.fensavo_active_SF_affecting_stopreason_coding(StrCompany_id, StrCompany_key, Me.machine_id), ";")
            For i As Integer = 0 To split.Length - 1
                Dim machine_id = split(i)
                ' The local named machine_id holds an SF code, matched exactly as text: "55;126"
                ' sets bolSF55_status and bolSF126_status, while unknown or repeated codes change
                ' nothing further.
                Select Case machine_id
                    Case "55"
                        bolSF55_status = True
                    Case "66"
                        bolSF66_status = True
                    Case "85"
                        bolSF85_status = True
                    Case "95"
                        bolSF95_status = True
                    Case "126"
                        bolSF126_status = True
                End Select
            Next
        Catch ex As Exception

        End Try

    End Sub

End Class
