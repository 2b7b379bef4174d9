''' <summary>
''' A form that hosts one IFensavoUserControl inside a ucFactory_user_control docked to fill it. The
''' constructor turns on touch UI when the lower-cased StrApp equals "fensavo_etouch" or
''' StrCompany_id is "1001", then adds the host and registers its handlers with this form.
''' AddFensavoUserControl hands the control to the host and closes the form when the control raises
''' CloseForm. On Load, the form is centred against its owner.
''' </summary>
Public Class frmFactory_form

    Private FactoryUserControl As ucFactory_user_control

    Public ReadOnly Property FensavoUserControl As IFensavoUserControl
        Get
            If FactoryUserControl IsNot Nothing Then
                Return FactoryUserControl.UserControl
            Else
                Return Nothing
            End If

        End Get
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        If StrApp.ToLower = "fensavo_etouch" Or StrCompany_id = "1001" Then

            Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True

        End If

        FactoryUserControl = New ucFactory_user_control
        FactoryUserControl.Dock = DockStyle.Fill
        Me.Controls.Add(FactoryUserControl)

        'handle events in FactoryUserControl
        FactoryUserControl.RegisterHandlers(Me)

    End Sub

    Public Sub AddFensavoUserControl(ByRef ucControl As IFensavoUserControl)


        FactoryUserControl.SetFensavoUserControl(ucControl)
        AddHandler ucControl.CloseForm, AddressOf Me.CloseForm

    End Sub

    Private Sub CloseForm()

        Me.Close()

    End Sub

    Private Sub frmFactory_form_Load(sender As Object, e As EventArgs) Handles Me.Load

        CenterForm(Me, Owner)

    End Sub

End Class
