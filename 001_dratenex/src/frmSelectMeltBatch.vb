''' <summary>
''' Presents a list of melt batches for the user to choose from before an order starts. On Load, a
''' web service supplies the batches, and each "melt_batch" value is added to the list box. The
''' select button copies the chosen entry into the shared strSelectedMeltBatch variable and closes
''' the form. The cancel button asks for confirmation, then asks the service to set an empty melt
''' batch for CardNo, and closes the form only if the service answers "ok". translate_form sets the
''' form's captions from tlFensavo and loads the texts first if they are missing.
''' </summary>
Public Class frmSelectMeltBatch
    Private strMeltBatch As String
    Private strProdBatch As String
    Private company_id As String
    Private company_key As String
    Private strMachine_id As String
    Private strCardNo As String
    Private strLangCode As String

    ''' <summary>
    ''' Only stores the context passed in; nothing is read from the service until the Load event
    ''' fires.
    ''' </summary>
    Public Sub New(ByVal strMeltBatch As String,
                   ByVal strProdBatch As String,
                   ByVal strcompany_id As String,
                   ByVal strcompany_key As String,
                   ByVal strMachine_id As String,
                   ByVal strCardNo As String,
                   ByVal strLangCode As String)
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.MeltBatch = strMeltBatch
        Me.ProdBatch = strProdBatch
        Me.CompanyKey = strcompany_key
        company_id = strcompany_id
        Me.Machine_Id = strMachine_id
        Me.CardNo = strCardNo
        Me.LangCode = strLangCode
    End Sub
    Property LangCode As String
        Get
            Return strLangCode
        End Get
        Set(value As String)
            strLangCode = value
        End Set
    End Property
    Property CardNo() As String
        Get
            Return strCardNo
        End Get
        Set(value As String)
            strCardNo = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a type, so the property is Object and its setter accepts any value.
    ''' </summary>
    Property CompanyKey
        Get
            Return company_key
        End Get
        Set(value)
            company_key = value
        End Set
    End Property
    Property CompanyId() As String
        Get
            Return company_id
        End Get
        Set(value As String)
            company_id = value
        End Set
    End Property
    Private Property Machine_Id() As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    Private Property ProdBatch() As String
        Get
            Return strProdBatch
        End Get
        Set(value As String)
            strProdBatch = value
        End Set
    End Property

    Private Property MeltBatch() As String
        Get
            Return strMeltBatch
        End Get
        Set(value As String)
            strMeltBatch = value
        End Set
    End Property

    Private Sub frmSelectMeltBatch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When BolProxy is set, objws is replaced by the proxy client before the service is
        ' called.
        If BolProxy Then objws = webservicelocal_proxy()
        ' Queries with StrCompany_id and StrCompany_key, not with the company fields set by the
        ' constructor.
        Dim select_ds As DataSet = objws.fensavo_ex_select_Meltbatch_at_Start_order(StrCompany_id, StrCompany_key)
        Dim i As Integer
        ' The list is filled only when the first table has rows; an empty result leaves the list
        ' empty, and pressing select then shows text 1362.
        If select_ds.IsInitialized And select_ds.Tables(0).Rows.Count > 0 Then
            ' i starts at 0 as an Integer default, so rows are added in the order the service
            ' returns them.
            While i < select_ds.Tables(0).Rows.Count
                lbSelectMeltBatch.Items.Add(select_ds.Tables(0).Rows(i).Item("melt_batch"))
                i = i + 1
            End While
        End If
    End Sub

    Private Sub btnSelectMeltBatch_Click(sender As Object, e As EventArgs) Handles btnSelectMeltBatch.Click
        Dim strOk As String
        Dim rsTb As New DataSet
        strOk = ""
        ' SelectedIndex is -1 when no entry is selected.
        If lbSelectMeltBatch.SelectedIndex <> -1 Then
            Try
                ' The choice is returned to the caller through strSelectedMeltBatch; the form
                ' closes only after this assignment succeeds.
                strSelectedMeltBatch = lbSelectMeltBatch.Items(lbSelectMeltBatch.SelectedIndex).ToString
                strOk = "ok"
            Catch ex As Exception
                logg("error occurred in btnSelectMeltBatch_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox(tlFensavo.Tl(1362))
        End If

        If strOk = "ok" Then Me.Close()


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dim strOk As String = ""
        ' Any answer other than Cancel counts as consent to start without a batch.
        If MsgBox("Ok att starta order utan att ange batch?", MsgBoxStyle.OkCancel, "Bekräfta") <> MsgBoxResult.Cancel Then

            Try
                ' Sends an empty batch for this card; any reply other than "ok" is raised, logged
                ' and shown, and the form stays open.
                strOk = objws.fensavo_set_MeltBatch(StrCompany_id, StrCompany_key, "", CardNo)
                If strOk <> "ok" Then
                    Throw New Exception(tlFensavo.Tl(1361) & "''.")
                End If
            Catch ex As Exception
                logg("Error occurred in btnCancel_Click, error : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                MsgBox("Misslyckades sätta batchnummer till ''.Kontakta systemansvarig.", MsgBoxStyle.OkOnly, tlFensavo.Tl(1361) & "''.")
            End Try

            If strOk = "ok" Then Me.Close()
        End If

    End Sub
    Sub translate_form()

        ' Texts are loaded only when Tl(0) is still Nothing, using this form's language and
        ' company fields.
        If tlFensavo.Tl(0) Is Nothing Then
            tlFensavo.Lang_code = LangCode
            tlFensavo.translate_texts(company_id, company_key, False)
        End If

        ' The window title and the select button share text 1360.
        Text = tlFensavo.Tl(1360)

        btnSelectMeltBatch.Text = tlFensavo.Tl(1360)
        btnCancel.Text = tlFensavo.Tl(484)

    End Sub
End Class
