' A user control that loads a list of special characters from a backend call and shows one button
' per non-empty character in a flow panel. It stores the picked character for the hosting form to
' read through res. The constructor translates the labels first, then loads the characters and
' builds the buttons. Picking a character closes the parent form, while OK and Cancel only hide
' it.
Imports DevExpress.XtraEditors

Public Class ucSpecial_characters
    Private strSpecial_characters As String()
    Private ctrlArr As Control()
    Private strReturn_value As String

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translate_form()
        init_component()
    End Sub

    Private Sub translate_form()
        Try
            lblHeader.Text = tlFensavo.Tl(5662)
            btnCancel.Text = tlFensavo.Tl(484)
            btnOK.Text = tlFensavo.Tl(3272)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub init_component()
        Dim ds As New DataSet
        Dim itr As Integer = 0
        Dim bjs As FensavoJsonSendData
        Dim bjr As FensavoReturnData
        Dim row As DataRow
        Dim ctrl As Control
        Try
            bjs = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_etouch_special_characters)
            bjr = bjs.Execute()
            If bjr.call_code = 0 Then
                ds = bjr.GetReturnValue()
                If ds_is_valid(ds) Then
                    ' ReDim takes an upper bound, so with 3 rows the array gets 4 slots. The extra
                    ' slot and any slot for an empty value stay Nothing, and the button loop skips
                    ' them because Nothing = "" is True in VB.
                    ReDim strSpecial_characters(ds.Tables(0).Rows.Count)
                    For Each row In ds.Tables(0).Rows
                        If Not row("value").ToString = "" Then
                            strSpecial_characters(itr) = row("value").ToString()
                        End If
                        ' Counts every row, empty or not, so each character stays at its row's
                        ' index.
                        itr += 1
                    Next
                Else
                    Dim message As String = tlFensavo.Tl(5663)
                    message = message.Replace("[X]", vbNewLine)
                    ctrl = ParentForm
                    show_three_second_message(message, ctrl, Nothing, 3)
                End If
            Else
                Dim message2 As String = tlFensavo.Tl(5663)
                message2 = message2.Replace("[X]", vbNewLine)
                ctrl = ParentForm
                show_three_second_message(message2, ctrl, Nothing, 3)
            End If
            ' Runs whether or not the load succeeded. With no data the array is still Nothing, the
            ' loop there throws into its empty Catch, and the panel stays without buttons.
            create_special_character_buttons()
        Catch ex As Exception
            Dim message As String = tlFensavo.Tl(469) & vbNewLine & tlFensavo.Tl(5664)
            ctrl = ParentForm
            show_three_second_message(message, ctrl, Nothing, 3)
        End Try
    End Sub

    Private Sub create_special_character_buttons()
        Dim itr As Integer = 1
        Try
            For Each s In strSpecial_characters
                If Not s = "" Then
                    Dim btn As New SimpleButton
                    ' A single ampersand in button text marks a mnemonic, so it is doubled to be
                    ' shown. The click handler's Substring(0, 1) turns "&&" back into "&".
                    If s = "&" Then
                        btn.Text = "&&"
                    Else
                        btn.Text = s
                    End If
                    btn.Size = New Drawing.Size(New Point(50, 50))
                    ' itr rises only for created buttons, so names run ctrlSpecial_1,
                    ' ctrlSpecial_2 and on without gaps.
                    btn.Name = "ctrlSpecial_" & itr.ToString
                    AddHandler btn.Click, AddressOf ctrlSpecial_button_clicked
                    flpLayout_panel.Controls.Add(btn)
                    itr += 1
                End If
            Next
            Me.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ctrlSpecial_button_clicked(sender As Object, e As EventArgs)
        Try
            strReturn_value = CType(sender, SimpleButton).Text.Substring(0, 1)
        Catch ex As Exception
            logg("Errors occurred in ucSpecial_characters, ctrlSpecial_button_clicked, message : " & ex.Message)
        Finally
            ' Runs even when reading the text failed, and res then keeps its earlier value.
            Me.ParentForm.Close()
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' Leaves strReturn_value unchanged, so res is Nothing unless a value was set before.
            Me.ParentForm.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            strReturn_value = ""
            Me.ParentForm.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Holds the picked character, "" after Cancel, or Nothing if no value was set.
    ''' </summary>
    Public ReadOnly Property res As String
        Get
            Return strReturn_value
        End Get
    End Property
End Class
