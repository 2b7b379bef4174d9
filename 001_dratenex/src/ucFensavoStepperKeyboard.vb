''' <summary>
''' An on-screen keyboard control that turns button presses into the events of IFensavoStepperInput.
''' Every character key raises EnterValue with its current caption, the delete key raises EraseValue
''' and the clear key raises ClearAll, so the host decides what each of these does. A shift key
''' toggles all letter captions between upper and lower case, and one flag records the current case.
''' Because the value sent is the caption itself, the text that is entered always matches what the
''' key shows.
''' </summary>
Public Class ucFensavoStepperKeyboard
    Implements IFensavoStepperInput

    Public Event EnterValue(strValue As String) Implements IFensavoStepperInput.EnterValue
    Public Event EraseValue() Implements IFensavoStepperInput.EraseValue
    Public Event ClearAll() Implements IFensavoStepperInput.ClearAll

    ''' <summary>
    ''' Holds the current case of the letter captions. It starts as True and is changed only by
    ''' btnShift_Click, which picks the direction from this flag and not from the captions.
    ''' </summary>
    Dim bolUpperCase As Boolean = True

    ''' <summary>
    ''' Translate must come after InitializeComponent, because the buttons it relabels exist only
    ''' once that call has run.
    ''' </summary>
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie nach dem InitializeComponent()-Aufruf Initialisierungen hinzu.
        Translate()
    End Sub


    ''' <summary>
    ''' One handler serves all character keys. Sending the button's Text means shift needs no extra
    ''' logic here. The cast expects each listed control to be a DevExpress SimpleButton.
    ''' </summary>
    Private Sub btnC_Click(sender As Object, e As EventArgs) Handles btnDot.Click, btnComma.Click, btnMinus.Click, btnPlus.Click, btn0.Click,
        btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnA.Click, btnB.Click, btnC.Click,
        btnD.Click, btnE.Click, btnF.Click, btnG.Click, btnH.Click, btnI.Click, btnJ.Click, btnK.Click, btnL.Click, btnM.Click, btnN.Click, btnO.Click,
        btnP.Click, btnQ.Click, btnR.Click, btnS.Click, btnT.Click, btnU.Click, btnV.Click, btnW.Click, btnX.Click, btnY.Click, btnZ.Click, btnÄ.Click,
        btnÖ.Click, btnÅ.Click
        RaiseEvent EnterValue(CType(sender, DevExpress.XtraEditors.SimpleButton).Text)
    End Sub

    Private Sub btnShift_Click(sender As Object, e As EventArgs) Handles btnShift.Click
        ' Only the letter keys change case; digits, signs and punctuation stay the same. For
        ' example, "Ä" becomes "ä", and the next press turns it back to "Ä".
        If bolUpperCase = True Then
            bolUpperCase = False
            btnA.Text = LCase(btnA.Text)
            btnB.Text = LCase(btnB.Text)
            btnC.Text = LCase(btnC.Text)
            btnD.Text = LCase(btnD.Text)
            btnE.Text = LCase(btnE.Text)
            btnF.Text = LCase(btnF.Text)
            btnG.Text = LCase(btnG.Text)
            btnH.Text = LCase(btnH.Text)
            btnI.Text = LCase(btnI.Text)
            btnJ.Text = LCase(btnJ.Text)
            btnK.Text = LCase(btnK.Text)
            btnL.Text = LCase(btnL.Text)
            btnM.Text = LCase(btnM.Text)
            btnN.Text = LCase(btnN.Text)
            btnO.Text = LCase(btnO.Text)
            btnP.Text = LCase(btnP.Text)
            btnQ.Text = LCase(btnQ.Text)
            btnR.Text = LCase(btnR.Text)
            btnS.Text = LCase(btnS.Text)
            btnT.Text = LCase(btnT.Text)
            btnU.Text = LCase(btnU.Text)
            btnV.Text = LCase(btnV.Text)
            btnW.Text = LCase(btnW.Text)
            btnX.Text = LCase(btnX.Text)
            btnY.Text = LCase(btnY.Text)
            btnZ.Text = LCase(btnZ.Text)
            btnÅ.Text = LCase(btnÅ.Text)
            btnÄ.Text = LCase(btnÄ.Text)
            btnÖ.Text = LCase(btnÖ.Text)
        Else
            bolUpperCase = True
            btnA.Text = UCase(btnA.Text)
            btnB.Text = UCase(btnB.Text)
            btnC.Text = UCase(btnC.Text)
            btnD.Text = UCase(btnD.Text)
            btnE.Text = UCase(btnE.Text)
            btnF.Text = UCase(btnF.Text)
            btnG.Text = UCase(btnG.Text)
            btnH.Text = UCase(btnH.Text)
            btnI.Text = UCase(btnI.Text)
            btnJ.Text = UCase(btnJ.Text)
            btnK.Text = UCase(btnK.Text)
            btnL.Text = UCase(btnL.Text)
            btnM.Text = UCase(btnM.Text)
            btnN.Text = UCase(btnN.Text)
            btnO.Text = UCase(btnO.Text)
            btnP.Text = UCase(btnP.Text)
            btnQ.Text = UCase(btnQ.Text)
            btnR.Text = UCase(btnR.Text)
            btnS.Text = UCase(btnS.Text)
            btnT.Text = UCase(btnT.Text)
            btnU.Text = UCase(btnU.Text)
            btnV.Text = UCase(btnV.Text)
            btnW.Text = UCase(btnW.Text)
            btnX.Text = UCase(btnX.Text)
            btnY.Text = UCase(btnY.Text)
            btnZ.Text = UCase(btnZ.Text)
            btnÅ.Text = UCase(btnÅ.Text)
            btnÄ.Text = UCase(btnÄ.Text)
            btnÖ.Text = UCase(btnÖ.Text)
        End If
    End Sub

    ''' <summary>
    ''' Sets the delete and clear captions from tlFensavo.Tl by text number. Calling it again
    ''' overwrites them.
    ''' </summary>
    Public Sub Translate()
        btnDelete.Text = tlFensavo.Tl(281)
        btnClear.Text = tlFensavo.Tl(836)
    End Sub

    ''' <summary>
    ''' Carries no value, so the listener decides what clearing all input means.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        RaiseEvent ClearAll()
    End Sub

    ''' <summary>
    ''' Also carries no value; how much text to erase is left to the listener.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        RaiseEvent EraseValue()
    End Sub
End Class
