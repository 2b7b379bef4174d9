' Describes the buttons a Fensavo form can show: a list type that carries the buttons plus a flag
' choosing default or custom buttons, an abstract base with caption, style, tag and image, and one
' subclass per action. Each subclass constructor fills all four fields. The caption comes from
' tlFensavo.tl with a fixed numeric key, and the tag comes from one of the base's shared strings.
' The style is a push button, or a check button for close-when-done, and the image is a 32x32
' grayscale picture fetched from the DevExpress image cache by path. Code reading a button should
' identify it by Tag, since several buttons share a caption or an image.
Imports DevExpress.XtraBars.Docking2010

''' <summary>
''' Inherits List, so adding, removing and ordering buttons are plain list operations; the class
''' adds only the Type flag and never compares it with its contents.
''' </summary>
Public Class FensavoButtonCollection
    Inherits List(Of FensavoButton)


    Public Enum ButtonType

        DefaultButtons
        CustomButtons

    End Enum



    ''' <summary>
    ''' Starts as DefaultButtons; adding or removing buttons does not change it, so the caller sets
    ''' the flag and the list contents independently.
    ''' </summary>
    Public Type As ButtonType = ButtonType.DefaultButtons



End Class

''' <summary>
''' MustInherit, so a button is always one of the subclasses below, and each of them sets every
''' field in its constructor; the fields stay public and can be overwritten afterwards.
''' </summary>
Public MustInherit Class FensavoButton

    Public Caption As String
    Public ButtonStyle As DevExpress.XtraBars.Docking2010.ButtonStyle
    ''' <summary>
    ''' Set from one of the shared strings below; comparing this string is how one button is told
    ''' apart from another that shows the same caption or image.
    ''' </summary>
    Public Tag As String
    Public Image As Image

    ''' <summary>
    ''' Plain Shared fields rather than constants: a subclass copies whatever value the field holds
    ''' at construction time into Tag, so a button made before a reassignment keeps the older
    ''' string.
    ''' </summary>
    Public Shared [Next] As String = "next"
    Public Shared DoubleNext As String = "double_next"
    Public Shared Previous As String = "previous"
    Public Shared DoublePrevious As String = "double_previous"
    Public Shared Up As String = "up"
    Public Shared Down As String = "down"
    Public Shared Start As String = "start"
    Public Shared PageUp As String = "page_up"
    Public Shared PageDown As String = "page_down"
    Public Shared CloseWhenDone As String = "close_when_done"
    Public Shared Maximize As String = "maximize"
    Public Shared Minimize As String = "minimize"
    Public Shared [Exit] As String = "exit"
    Public Shared [Select] As String = "select"
    Public Shared Cancel As String = "cancel"
    Public Shared Department As String = "department"
    Public Shared Category As String = "category"
    Public Shared Zone As String = "zone"
    Public Shared Print As String = "print"
    Public Shared ShowDocument As String = "show_document"
    Public Shared ListDocuments As String = "list_documents"
End Class

''' <summary>
''' The caption comes from tlFensavo.tl once, when the button is constructed. An existing button
''' never picks up a later lookup result.
''' </summary>
Public Class FensavoButtonNext
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(2942) 'Nästa
        ' The tag "next" is what separates this button from FensavoButtonDoubleNext, which uses
        ' the same caption key 2942 and differs only in tag and image.
        Tag = FensavoButton.[Next]
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/navigation/forward_32x32.png")

    End Sub

End Class

Public Class FensavoButtonDoubleNext
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(2942) 'Nästa
        Tag = FensavoButton.DoubleNext
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/arrows/doublenext_32x32.png")

    End Sub

End Class

Public Class FensavoButtonPrevious
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(823) 'Föregående
        Tag = FensavoButton.Previous
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/navigation/backward_32x32.png")


    End Sub

End Class

Public Class FensavoButtonDoublePrevious
    Inherits FensavoButton

    Public Sub New()

        ' Reuses caption key 823 from FensavoButtonPrevious; only the tag "double_previous" and
        ' the image differ.
        Caption = tlFensavo.tl(823) 'Föregående
        Tag = FensavoButton.DoublePrevious
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/arrows/doubleprev_32x32.png")


    End Sub

End Class

Public Class FensavoButtonUp
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(4133) 'Uppgång
        Tag = FensavoButton.Up
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/navigation/previous_32x32.png")


    End Sub

End Class

Public Class FensavoButtonDown
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(4134) 'Nedgång
        Tag = FensavoButton.Down
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/navigation/next_32x32.png")


    End Sub

End Class


Public Class FensavoButtonStart
    Inherits FensavoButton

    Public Sub New()


        Caption = tlFensavo.tl(611) 'Start
        Tag = FensavoButton.Start
        ButtonStyle = ButtonStyle.PushButton
        ' Start uses the arrows/next image, not the navigation/forward image that
        ' FensavoButtonNext uses.
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/arrows/next_32x32.png")

    End Sub

End Class


Public Class FensavoButtonPageUp
    Inherits FensavoButton

    Public Sub New()


        Caption = tlFensavo.tl(6173) 'Sidan upp
        Tag = FensavoButton.PageUp
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/other/alignment_center-top_32x32.png")

    End Sub

End Class

Public Class FensavoButtonPageDown
    Inherits FensavoButton

    Public Sub New()


        Caption = tlFensavo.tl(6174) 'Sidan ned
        Tag = FensavoButton.PageDown
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/other/alignment_center-bottom_32x32.png")

    End Sub

End Class

Public Class FensavoButtonCloseWhenDone
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(6176) 'Stäng när klar
        Tag = FensavoButton.CloseWhenDone
        ' The only CheckButton in this file, while every other button is a PushButton, so this one
        ' keeps a checked state between clicks.
        ButtonStyle = ButtonStyle.CheckButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/actions/apply_32x32.png")


    End Sub

End Class

Public Class FensavoButtonMaximize
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(1673) 'Maximera
        Tag = FensavoButton.Maximize
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/edit/insertimage_32x32.png")


    End Sub

End Class

Public Class FensavoButtonMinimize
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(1092) 'Minimera
        Tag = FensavoButton.Minimize
        ButtonStyle = ButtonStyle.PushButton
        ' Same image path as FensavoButtonMaximize, so on screen the two differ only by caption.
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/edit/insertimage_32x32.png")

    End Sub

End Class

Public Class FensavoButtonExit
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(792) 'Avsluta
        Tag = FensavoButton.[Exit]
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/edit/delete_32x32.png")

    End Sub

End Class

Public Class FensavoButtonSelect
    Inherits FensavoButton

    Public Sub New()


        Caption = tlFensavo.tl(6244) 'Välj
        Tag = FensavoButton.[Select]
        ButtonStyle = ButtonStyle.PushButton
        ' Same apply image as FensavoButtonCloseWhenDone, but this one is a push button with the
        ' tag "select".
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/actions/apply_32x32.png")

    End Sub

End Class

Public Class FensavoButtonCancel
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(484) 'Avbryt
        Tag = FensavoButton.Cancel
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/actions/delete_32x32.png")

    End Sub

End Class

Public Class FensavoButtonDepartment
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(2) 'Avdelning
        Tag = FensavoButton.Department
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/format/listnumbers_32x32.png")

    End Sub

End Class

Public Class FensavoButtonCategory
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(332) 'Etikettgörp
        Tag = FensavoButton.Category
        ButtonStyle = ButtonStyle.PushButton
        ' Department, Category and Zone all use the list-numbers image; their captions come from
        ' keys 2, 332 and 331, and their tags come from the matching shared strings.
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/format/listnumbers_32x32.png")

    End Sub

End Class

Public Class FensavoButtonZone
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(331) 'Kategori
        Tag = FensavoButton.Zone
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/format/listnumbers_32x32.png")

    End Sub

End Class

Public Class FensavoButtonPrintDocument
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(426) 'Skriv ut
        ' The tag is "print", taken from FensavoButton.Print, although the class name says
        ' PrintDocument.
        Tag = FensavoButton.Print
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/print/print_32x32.png")

    End Sub

End Class

Public Class FensavoButtonShowDocument
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(6313) 'Visa dokument
        Tag = FensavoButton.ShowDocument
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/other/columnsone_32x32.png")

    End Sub

End Class

Public Class FensavoButtonListDocument
    Inherits FensavoButton

    Public Sub New()

        Caption = tlFensavo.tl(871) 'Välj dokument
        ' Shares the columns image with FensavoButtonShowDocument; the tag "list_documents" comes
        ' from the plural shared field ListDocuments.
        Tag = FensavoButton.ListDocuments
        ButtonStyle = ButtonStyle.PushButton
        Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/other/columnsone_32x32.png")

    End Sub

End Class
