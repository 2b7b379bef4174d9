''' <summary>
''' Message window that shows a text and records in res which of four buttons closed it. The
''' constructor fills txtInfo, and Load then hides the control box and applies fntSize to it, so
''' fntSize must be set before the form loads.
''' </summary>
Public Class frmSF363_msgbox
    Public Enum SF363_msgboxAnswer
        FirstPiece
        OK
        AbortOrder
        CloseWindow
    End Enum
    Public Property strText As String
    Public Property fntSize As Single = 12

    Public Property res As SF363_msgboxAnswer

    Private Sub frmSF363_msgbox_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.ControlBox = False
        txtInfo.Font = New Font(txtInfo.Font.FontFamily, fntSize, txtInfo.Font.Style)
    End Sub

    Public Sub New(strText As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.strText = strText
        txtInfo.Text = strText

    End Sub
    Private Sub button_click(sender As Object, e As EventArgs) Handles _
        btnOk.Click,
        btnEnd_order.Click,
        btnClose_window.Click,
        btnFirst_piece.Click
        Try
            ' The upper-cased control name picks the answer. A name not listed here leaves res
            ' unchanged, which is FirstPiece (the enum's zero value) unless res was set
            ' beforehand.
            Select Case UCase(CType(sender, DevExpress.XtraEditors.SimpleButton).Name)
                Case "BTNCLOSE_WINDOW"
                    res = SF363_msgboxAnswer.CloseWindow
                Case "BTNFIRST_PIECE"
                    res = SF363_msgboxAnswer.FirstPiece
                Case "BTNEND_ORDER"
                    res = SF363_msgboxAnswer.AbortOrder
                Case "BTNOK"
                    res = SF363_msgboxAnswer.OK
            End Select
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
