' Stand-in for DevExpress DevExpress.XtraSplashScreen and DevExpress.XtraWaitForm (not served by any registry):
' SplashScreenManager shows a small modeless wait window (the given WaitForm type, else a plain one) with a
' caption and description that SetWaitFormCaption/SetWaitFormDescription change, and closes it again;
' overlay forms over a control are handles with nothing drawn; the skin splash screen is a plain window
' with the given texts. ProgressPanel is a panel showing caption and description.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraWaitForm

    ' A wait window: caption over description.
    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private ReadOnly _caption As New Label() With {.Dock = DockStyle.Top, .Height = 28, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 11, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly _description As New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedSingle
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            TopMost = True
            ClientSize = New Size(260, 80)
            Controls.Add(_description)
            Controls.Add(_caption)
        End Sub

        Public Overridable Sub SetCaption(caption As String)
            _caption.Text = caption
        End Sub

        Public Overridable Sub SetDescription(description As String)
            _description.Text = description
        End Sub

        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

    Public Class ProgressPanel
        Inherits Panel

        Private ReadOnly _caption As New Label() With {.Dock = DockStyle.Top, .Height = 22, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        Private ReadOnly _description As New Label() With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(_description)
            Controls.Add(_caption)
            Caption = "Please Wait"
            Description = "Loading ..."
            AddHandler AppearanceCaption.Changed, Sub(s, e)
                                                      If AppearanceCaption.FontIfSet IsNot Nothing Then _caption.Font = AppearanceCaption.FontIfSet
                                                  End Sub
            AddHandler AppearanceDescription.Changed, Sub(s, e)
                                                          If AppearanceDescription.FontIfSet IsNot Nothing Then _description.Font = AppearanceDescription.FontIfSet
                                                      End Sub
            AddHandler Appearance.Changed, Sub(s, e)
                                               If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
                                           End Sub
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property AppearanceDescription As New AppearanceObject()

        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value
            End Set
        End Property

        Public Property ShowDescription As Boolean
            Get
                Return _description.Visible
            End Get
            Set(value As Boolean)
                _description.Visible = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    Public Interface IOverlaySplashScreenHandle
        Sub Close()
    End Interface

    Friend Class OverlayHandle
        Implements IOverlaySplashScreenHandle
        Public Sub New(owner As Control)
            Me.Owner = owner
        End Sub
        Public ReadOnly Property Owner As Control
        Public Property IsClosed As Boolean
        Public Sub Close() Implements IOverlaySplashScreenHandle.Close
            IsClosed = True
        End Sub
    End Class

    Public Class SplashScreenManager
        Inherits Component

        Private ReadOnly _parent As Object
        Private ReadOnly _formType As Type
        Private _form As Form
        Private Shared _default As SplashScreenManager
        Private Shared _splash As Form

        Public Sub New()
        End Sub

        Public Sub New(parentForm As Object, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _parent = parentForm : _formType = waitFormType
        End Sub

        Public Sub New(parentForm As Object, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean, parentType As Type)
            Me.New(parentForm, waitFormType, useFadeIn, useFadeOut)
        End Sub

        Public Property ClosingDelay As Integer

        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property

        Public Sub ShowWaitForm()
            If IsSplashFormVisible Then Return
            If _formType IsNot Nothing AndAlso GetType(Form).IsAssignableFrom(_formType) Then
                _form = DirectCast(Activator.CreateInstance(_formType), Form)
            Else
                _form = New DevExpress.XtraWaitForm.WaitForm()
                SetWaitFormCaption("Please Wait")
                SetWaitFormDescription("Loading ...")
            End If
            _form.StartPosition = FormStartPosition.CenterScreen
            _form.TopMost = True
            _form.Show()
            _form.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            If _form Is Nothing Then Return
            If Not _form.IsDisposed Then _form.Close()
            _form = Nothing
        End Sub

        Public Sub SetWaitFormCaption(caption As String)
            Dim wf = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If wf IsNot Nothing Then wf.SetCaption(caption) : wf.Refresh()
        End Sub

        Public Sub SetWaitFormDescription(description As String)
            Dim wf = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If wf IsNot Nothing Then wf.SetDescription(description) : wf.Refresh()
        End Sub

        Public Sub SendCommand(cmd As [Enum], arg As Object)
            Dim wf = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If wf IsNot Nothing Then wf.ProcessCommand(cmd, arg)
        End Sub

        Public Shared ReadOnly Property [Default] As SplashScreenManager
            Get
                Return _default
            End Get
        End Property

        Public Shared Sub ShowDefaultWaitForm()
            If _default Is Nothing Then _default = New SplashScreenManager()
            _default.ShowWaitForm()
        End Sub

        Public Shared Sub ShowDefaultWaitForm(caption As String, description As String)
            ShowDefaultWaitForm()
            _default.SetWaitFormCaption(caption)
            _default.SetWaitFormDescription(description)
        End Sub

        Public Shared Sub CloseDefaultWaitForm()
            If _default IsNot Nothing Then _default.CloseWaitForm()
        End Sub

        ' An overlay over a control while it loads; nothing is drawn.
        Public Shared Function ShowOverlayForm(owner As Control) As IOverlaySplashScreenHandle
            Return New OverlayHandle(owner)
        End Function

        Public Shared Sub CloseOverlayForm(handle As IOverlaySplashScreenHandle)
            If handle IsNot Nothing Then handle.Close()
        End Sub

        ' A start-up window with a logo and the given texts.
        Public Shared Sub ShowSkinSplashScreen(logoImage As Image, title As String, subtitle As String, footer As String, loading As String,
                                               parentForm As Form, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            CloseForm()
            Dim f As New Form() With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(420, 240),
                                      .ShowInTaskbar = False, .TopMost = True, .BackColor = Color.White}
            Dim pb As New PictureBox() With {.Image = logoImage, .SizeMode = PictureBoxSizeMode.Zoom, .Bounds = New Rectangle(10, 10, 80, 80)}
            Dim t As New Label() With {.Text = title, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 18, FontStyle.Bold), .Bounds = New Rectangle(100, 20, 310, 36)}
            Dim st As New Label() With {.Text = subtitle, .Bounds = New Rectangle(100, 58, 310, 24)}
            Dim ld As New Label() With {.Text = loading, .Bounds = New Rectangle(10, 150, 400, 24)}
            Dim ft As New Label() With {.Text = footer, .Bounds = New Rectangle(10, 180, 400, 50)}
            f.Controls.AddRange(New Control() {pb, t, st, ld, ft})
            _splash = f
            f.Show()
            f.Refresh()
        End Sub

        Public Shared Sub ShowForm(formType As Type)
            CloseForm()
            _splash = DirectCast(Activator.CreateInstance(formType), Form)
            _splash.Show()
        End Sub

        Public Shared Sub CloseForm()
            If _splash IsNot Nothing AndAlso Not _splash.IsDisposed Then _splash.Close()
            _splash = Nothing
        End Sub

        Public Shared Sub CloseForm(throwException As Boolean)
            CloseForm()
        End Sub
    End Class

End Namespace
