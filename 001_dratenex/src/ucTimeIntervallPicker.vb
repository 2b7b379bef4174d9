''' <summary>
''' A date-range picker that a form shell hosts through the IFensavoUserControl interfaces. The
''' constructor starts the range at one day before now and ends it now. The two date editors' change
''' handlers keep From no later than To by clamping whichever editor was just changed. The shell
''' gets its Select and Exit buttons from BottomButtons and passes clicks to ButtonClick. Select
''' sets Selected and raises CloseForm, so a caller can then read Selected, FromDate and ToDate.
''' </summary>
Public Class ucTimeIntervallPicker
    Implements IFensavoUserControl

#Region "Properties"
    Private strHeader As String = "Pick date intervall"
    Private strTitle As String = "Date intervall"

    ''' <summary>
    ''' Only ButtonClick with the Select tag sets this to True, and nothing here sets it back to
    ''' False.
    ''' </summary>
    Public Selected As Boolean = False
#End Region

#Region "Constructor"
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ToDate = Now
        ' From is set after To, so the clamp in deFrom_EditValueChanged compares against the new
        ' To. Now minus one day is earlier than To, so it is kept, and the range starts as the
        ' last 24 hours.
        FromDate = Now.AddDays(-1)

    End Sub
#End Region


#Region "Custom Properties"
    Public Property FromDate() As Date
        Get
            ' EditValue is an Object and is converted to Date on return.
            Return deFrom.EditValue
        End Get
        Set(ByVal value As Date)
            deFrom.EditValue = value
        End Set
    End Property


    Public Property ToDate() As Date
        Get
            Return deTo.EditValue
        End Get
        Set(ByVal value As Date)
            deTo.EditValue = value
        End Set
    End Property

#End Region

#Region "IFensavoUserControlHeader"
    Public Event HeaderChanged() Implements IFensavoUserControlHeader.HeaderChanged

    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return strHeader
        End Get
        Set(value As String)
            strHeader = value
            ' Raising the event lets anything bound to the header refresh after the change.
            RaiseEvent HeaderChanged()
        End Set
    End Property

    Public Event TitleChanged() Implements IFensavoUserControlHeader.TitleChanged

    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            Return strTitle
        End Get
        Set(value As String)
            strTitle = value
            RaiseEvent TitleChanged()
        End Set
    End Property

#End Region

#Region "IFensavoUserControlButtons"
    Public Event MainButtonChanged() Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged() Implements IFensavoUserControlButtons.BottomButtonsChanged

    Public Sub ButtonClick(tag As String) Implements IFensavoUserControlButtons.ButtonClick
        ' Tags are compared as strings, and only the Select tag is acted on here.
        If tag = FensavoButton.Select Then
            Selected = True
            RaiseEvent CloseForm()
        End If
    End Sub

    Public Sub ButtonChecked(tag As String) Implements IFensavoUserControlButtons.ButtonChecked

    End Sub

    Public Sub ButtonUnchecked(tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked

    End Sub
#End Region

#Region "IFensavoUserControlFormEvents"
    Public Sub FormClosing(sender As Object, e As FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing

    End Sub

    Public Sub FormShown(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormShown

    End Sub

    Public Sub FormLoad(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormLoad

    End Sub

    Public Event CloseForm() Implements IFensavoUserControlFormEvents.CloseForm
#End Region

#Region "IFensavoUserControl"
    Public Sub Translate() Implements IFensavoUserControlTranslate.Translate
        ' Label texts come from tlFensavo.Tl by numeric text id.
        lblTo.Text = tlFensavo.Tl(4010)
        lblFrom_time.Text = tlFensavo.Tl(4009)
    End Sub

    Public Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont
    End Sub

    Public Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont

    End Sub

    Public Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont
    End Sub

    Public ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            ' A new empty collection is returned on every read, so there are no main buttons.
            Return New FensavoButtonCollection
        End Get
    End Property

    Public ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Dim btnCol As New FensavoButtonCollection
            ' Custom buttons: Select and Exit are the only bottom buttons. A Select click comes
            ' back to ButtonClick with its tag.
            btnCol.Type = FensavoButtonCollection.ButtonType.CustomButtons
            btnCol.Add(New FensavoButtonSelect)
            btnCol.Add(New FensavoButtonExit)
            Return btnCol
        End Get
    End Property

    Public ReadOnly Property FensavoFormSize As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            ' Fixed 550 by 209 size, and the user cannot resize it.
            Dim f As New FensavoFormSize(550, 209)
            f.Type = dratenex.FensavoFormSize.SizeType.CustomSize
            f.Resizeable = False
            Return f
        End Get
    End Property

    Public ReadOnly Property ButtonMenuLocation As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            Return IFensavoUserControlLayout.ButtonLocation.Right
        End Get
    End Property
#End Region

#Region "Events"
    Private Sub deFrom_EditValueChanged(sender As Object, e As EventArgs) Handles deFrom.EditValueChanged
        ' If From moves past To, it is pulled back to To. For example, with To at 10:00, setting
        ' From to 12:00 leaves From at 10:00. Setting it raises this event again, but the two
        ' values are then equal, so the handler stops.
        If deFrom.DateTime > deTo.DateTime Then
            deFrom.DateTime = deTo.DateTime
        End If
    End Sub

    Private Sub deTo_DateTimeChanged(sender As Object, e As EventArgs) Handles deTo.DateTimeChanged
        ' This mirrors the From handler: a To earlier than From is pushed up to From. It is wired
        ' to DateTimeChanged rather than EditValueChanged.
        If deTo.DateTime < deFrom.DateTime Then
            deTo.DateTime = deFrom.DateTime
        End If
    End Sub
#End Region
End Class
