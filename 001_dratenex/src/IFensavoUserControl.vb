' Contracts that a hosted user control fulfils. IFensavoUserControl combines a header and title,
' two button collections with click and check callbacks, form lifecycle hooks, translation, form
' size, button placement and three font sizes, and it also exposes the control itself. A creator
' builds instances on demand. The host forwards form events and button tags into the control. The
' control raises change events back so the host can refresh the header, title or buttons, or close
' the form.
Imports System.Drawing.Font
Public Interface IFensavoUserControl
    Inherits IFensavoUserControlHeader, IFensavoUserControlButtons, IFensavoUserControlFormEvents, IFensavoUserControlTranslate, IFensavoUserControlFormSize, IFensavoUserControlLayout, IFensavoUserControlFont
    ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl
End Interface

Public Interface IFensavoUserControlButtons
    ReadOnly Property MainButtons As FensavoButtonCollection
    ReadOnly Property BottomButtons As FensavoButtonCollection
    Sub ButtonClick(tag As String)
    Sub ButtonChecked(tag As String)
    Sub ButtonUnchecked(tag As String)
    Event MainButtonChanged()
    Event BottomButtonsChanged()
End Interface

Public Interface IFensavoUserControlCreator
    Function CreateUserControl() As IFensavoUserControl
End Interface

Public Interface IFensavoUserControlFormEvents
    Sub FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
    Sub FormShown(sender As Object, e As EventArgs)
    Sub FormLoad(sender As Object, e As EventArgs)
    Event CloseForm()

End Interface

Public Interface IFensavoUserControlFont
    Sub SetSmallFont(font As Font)
    Sub SetMediumFont(font As Font)
    Sub SetLargeFont(font As Font)
End Interface

Public Interface IFensavoUserControlFormSize
    ReadOnly Property FensavoFormSize As FensavoFormSize
End Interface

Public Interface IFensavoUserControlHeader
    Property Header As String
    Property Title As String
    Event HeaderChanged()
    Event TitleChanged()
End Interface

Public Interface IFensavoUserControlLayout
    ''' <summary>
    ''' This enum is nested, so outside code writes IFensavoUserControlLayout.ButtonLocation.
    ''' </summary>
    Enum ButtonLocation
        Right
        Left
        Top
        Bottom
    End Enum

    ''' <summary>
    ''' Tells the host which side to put the button menu on, using one of the four nested
    ''' ButtonLocation values.
    ''' </summary>
    ReadOnly Property ButtonMenuLocation As ButtonLocation
End Interface

Public Interface IFensavoUserControlTranslate
    Sub Translate()
End Interface
