''' <summary>
''' A data set's tables, one tab per table, each read-only in a grid, as a plain IFensavoUserControl
''' (no buttons, header and title as set). ucClientWorkOrderDetails and ucMachineList fill it.
''' </summary>
Public Class ucDataSetTabs
    Implements IFensavoUserControl

    ''' <summary>
    ''' One tab per table, each showing the table read-only in a grid.
    ''' </summary>
    Protected Sub show_tables(ds As DataSet)
        tabTables.TabPages.Clear()
        If ds Is Nothing Then Exit Sub
        For Each dt As DataTable In ds.Tables
            Dim tp As New TabPage(dt.TableName)
            Dim dgv As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .DataSource = dt}
            tp.Controls.Add(dgv)
            tabTables.TabPages.Add(tp)
        Next
    End Sub

#Region "IFensavoUserControl"
    Public Event MainButtonChanged() Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged() Implements IFensavoUserControlButtons.BottomButtonsChanged
    Public Event CloseForm() Implements IFensavoUserControlFormEvents.CloseForm
    Public Event HeaderChanged() Implements IFensavoUserControlHeader.HeaderChanged
    Public Event TitleChanged() Implements IFensavoUserControlHeader.TitleChanged

    ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            Return New FensavoButtonCollection
        End Get
    End Property

    ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Return New FensavoButtonCollection
        End Get
    End Property

    Sub ButtonClick(tag As String) Implements IFensavoUserControlButtons.ButtonClick
    End Sub

    Sub ButtonChecked(tag As String) Implements IFensavoUserControlButtons.ButtonChecked
    End Sub

    Sub ButtonUnchecked(tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked
    End Sub

    Private strHeader As String = ""
    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return strHeader
        End Get
        Set(ByVal Value As String)
            strHeader = Value
            RaiseEvent HeaderChanged()
        End Set
    End Property

    Private strTitle As String = ""
    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            Return strTitle
        End Get
        Set(ByVal Value As String)
            strTitle = Value
            RaiseEvent TitleChanged()
        End Set
    End Property

    Public ReadOnly Property Control() As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

    ReadOnly Property FensavoFormSize() As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            Return New FensavoFormSize()
        End Get
    End Property

    ReadOnly Property ButtonMenuLocation() As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            Return IFensavoUserControlLayout.ButtonLocation.Left
        End Get
    End Property

    Sub FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing
    End Sub

    Sub FormShown(sender As Object, e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormShown
    End Sub

    Sub FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormLoad
    End Sub

    Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont
    End Sub

    Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont
    End Sub

    Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont
    End Sub

    Sub Translate() Implements IFensavoUserControlTranslate.Translate
    End Sub
#End Region
End Class
