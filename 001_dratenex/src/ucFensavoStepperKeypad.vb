''' <summary>
''' A touch keypad that turns button presses into events for whatever listens through
''' IFensavoStepperInput. The digit, comma and negative-toggle buttons share one handler that raises
''' EnterValue with the pressed button's caption. The erase and clear buttons raise EraseValue and
''' ClearAll. Each handler logs an exception instead of letting it escape the click.
''' </summary>
Public Class ucFensavoStepperKeypad
    Implements IFensavoStepperInput


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Must follow InitializeComponent, since it sets captions on buttons created there.
        Me.Translate()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub Translate()
        ' Only these two captions are translated, because the value buttons' captions are sent as
        ' the entered value.
        btnErase.Text = tlFensavo.tl(281)
        btnClear.Text = tlFensavo.tl(836)
    End Sub

    Public Event EnterValue As IFensavoStepperInput.EnterValueEventHandler Implements IFensavoStepperInput.EnterValue

    Public Event EraseValue As IFensavoStepperInput.EraseValueEventHandler Implements IFensavoStepperInput.EraseValue

    Public Event ClearAll As IFensavoStepperInput.ClearAllEventHandler Implements IFensavoStepperInput.ClearAll

    Private Sub btnValue_Click(sender As Object, e As EventArgs) Handles btnSeven.Click, btnSix.Click, btnZero.Click, btnNine.Click, btnOne.Click, btnFour.Click, btnTwo.Click, btnFive.Click, btnThree.Click, btnEight.Click, btnComma.Click, btnToggle_negative.Click
        Try
            Dim btn As DevExpress.XtraEditors.SimpleButton
            btn = DirectCast(sender, DevExpress.XtraEditors.SimpleButton)
            ' The caption itself is the payload, so editing a value button's Text changes what
            ' listeners receive.
            RaiseEvent EnterValue(btn.Text)


        Catch ex As Exception
            logg("Exception occured in ucStepperKeypad - btnValue_click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnErase_Click(sender As Object, e As EventArgs) Handles btnErase.Click
        Try
            RaiseEvent EraseValue()


        Catch ex As Exception
            logg("Exception occured in ucStepperKeypad - btnErase_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            RaiseEvent ClearAll()


        Catch ex As Exception
            logg("Exception occured in ucStepperKeypad - btnClear_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
