' Stand-in for DevExpress DevExpress.XtraEditors forms and dialogs (not served by any registry):
' XtraForm is a Form and XtraUserControl a UserControl with the look-and-feel settings kept only;
' XtraMessageBox.Show shows a WinForms MessageBox and returns its result; XtraInputBox.Show asks for a
' line of text in a small dialog and returns it (Nothing when cancelled); the Xtra file and folder dialogs
' are the WinForms dialogs.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        [Default] = 0
        None = 1
        Shadow = 2
        Glow = 3
    End Enum

    ' The icon of a form: Icon sets the form's icon; Image is kept.
    Public Class FormIconOptions
        Private ReadOnly _form As Form

        Public Sub New(form As Form)
            _form = form
        End Sub

        Public Property Icon As Icon
            Get
                Return _form.Icon
            End Get
            Set(value As Icon)
                If value IsNot Nothing Then _form.Icon = value
            End Set
        End Property

        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property ShowIcon As Boolean = True
    End Class

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
            IconOptions = New FormIconOptions(Me)
            AddHandler Appearance.Changed, Sub(s, e)
                                               If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
                                               If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
                                           End Sub
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property IconOptions As FormIconOptions
        Public Property FormBorderEffect As FormBorderEffect
        Public Property HtmlText As String
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
            AddHandler Appearance.Changed, Sub(s, e)
                                               If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
                                               If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
                                               If Appearance.Options.UseFont AndAlso Appearance.FontIfSet IsNot Nothing Then Font = Appearance.FontIfSet
                                           End Sub
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
    End Class

    Public Class XtraMessageBox
        Public Shared Property AllowHtmlText As Boolean

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, allowHtmlText As DefaultBoolean) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String) As DialogResult
            Return MessageBox.Show(owner, text, caption)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

    Public Class XtraInputBox
        ' Asks for a line of text; returns it, or Nothing when cancelled.
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Using f As New Form() With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                        .MinimizeBox = False, .MaximizeBox = False, .ClientSize = New Size(360, 110), .ShowInTaskbar = False}
                Dim lbl As New Label() With {.Text = prompt, .Location = New Point(10, 10), .Size = New Size(340, 30)}
                Dim tb As New TextBox() With {.Text = defaultResponse, .Location = New Point(10, 44), .Width = 340}
                Dim ok As New Button() With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(194, 76)}
                Dim cancel As New Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(275, 76)}
                f.Controls.AddRange(New Control() {lbl, tb, ok, cancel})
                f.AcceptButton = ok : f.CancelButton = cancel
                If f.ShowDialog() = DialogResult.OK Then Return tb.Text
                Return Nothing
            End Using
        End Function
    End Class

    Public Class XtraOpenFileDialog
        Inherits Component

        Private ReadOnly _dlg As New OpenFileDialog()

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property FileName As String
            Get
                Return _dlg.FileName
            End Get
            Set(value As String)
                _dlg.FileName = value
            End Set
        End Property

        Public ReadOnly Property FileNames As String()
            Get
                Return _dlg.FileNames
            End Get
        End Property

        Public Property Filter As String
            Get
                Return _dlg.Filter
            End Get
            Set(value As String)
                _dlg.Filter = value
            End Set
        End Property

        Public Property RestoreDirectory As Boolean
            Get
                Return _dlg.RestoreDirectory
            End Get
            Set(value As Boolean)
                _dlg.RestoreDirectory = value
            End Set
        End Property

        Public Property InitialDirectory As String
            Get
                Return _dlg.InitialDirectory
            End Get
            Set(value As String)
                _dlg.InitialDirectory = value
            End Set
        End Property

        Public Property Title As String
            Get
                Return _dlg.Title
            End Get
            Set(value As String)
                _dlg.Title = value
            End Set
        End Property

        Public Property Multiselect As Boolean
            Get
                Return _dlg.Multiselect
            End Get
            Set(value As Boolean)
                _dlg.Multiselect = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            Return _dlg.ShowDialog()
        End Function

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Return _dlg.ShowDialog(owner)
        End Function
    End Class

    Public Class XtraFolderBrowserDialog
        Inherits Component

        Private ReadOnly _dlg As New FolderBrowserDialog()

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property SelectedPath As String
            Get
                Return _dlg.SelectedPath
            End Get
            Set(value As String)
                _dlg.SelectedPath = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _dlg.Description
            End Get
            Set(value As String)
                _dlg.Description = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            Return _dlg.ShowDialog()
        End Function

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Return _dlg.ShowDialog(owner)
        End Function
    End Class

End Namespace
