' Builds an on-screen touch keyboard as a GroupBox full of fixed-position buttons, tracks which of
' the form's letter buttons belong together, and later releases those controls again.
' create_keyboard must run first: it assigns every button field and the gpbKeyboard field that
' add_colButton_keyboard and delete_keyboard read. The keys share the fntKeyboard font and, for
' backspace, the imgBackspace image, both of which must already be set when create_keyboard runs.
' Two GotFocus handlers record in strFokus which batch text box last took focus, so shared form
' state tells other code where typed input belongs.
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports dorvario
Imports System.Web.Services
Imports MQTTnet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

#Region "Private functions"
    ''' <summary>
    ''' Creates gpbKeyboard with its top-left corner at (gpbX, gpbY) and fills it with five rows of
    ''' keys. Button Location values are offsets inside the group box, so the two arguments move the
    ''' whole keyboard at once. The method does not add gpbKeyboard to the form and attaches no
    ''' Click handlers; the caller must do both. Each call replaces the field references with new
    ''' controls, so any earlier keyboard should go through delete_keyboard first.
    ''' </summary>
    Private Sub create_keyboard(ByVal gpbX As Integer, ByVal gpbY As Integer)
        ' Fields are assigned one at a time, so an exception part way through leaves the earlier
        ' buttons created. Buttons created but not yet added to gpbKeyboard are then held only by
        ' their fields, and delete_keyboard disposes them through those fields.
        Try
            gpbKeyboard = New GroupBox()
            gpbKeyboard.Name = "gpbKeyboard"
            ' The 795 by 315 size fits the outermost keys. The rightmost is btnKeyboard_empty_all
            ' at x 710 plus width 78, which gives 788. The lowest is the space bar at y 244 plus
            ' height 50, which gives 294.
            gpbKeyboard.Width = 795
            gpbKeyboard.Height = 315
            gpbKeyboard.Location = New Point(gpbX, gpbY)

            ' The first row is at y 20. Keys are 50 by 50, and from the 2 key onward each key
            ' starts 56 to the right of the one before it (50 wide plus a 6 gap): 65, 121, 177 and
            ' so on. The 1 key at x 8 sits 57 before 2.
            btnKeyboard1 = New Button()
            btnKeyboard1.Name = "btnKeyboard1"
            ' Every key shares this single Font object; it is assigned, not created here, so
            ' fntKeyboard must hold the intended font before this method runs.
            btnKeyboard1.Font = fntKeyboard
            btnKeyboard1.Text = "1"
            btnKeyboard1.Width = 50
            btnKeyboard1.Height = 50
            btnKeyboard1.Location = New Point(8, 20)

            btnKeyboard2 = New Button()
            btnKeyboard2.Name = "btnKeyboard2"
            btnKeyboard2.Font = fntKeyboard
            btnKeyboard2.Text = "2"
            btnKeyboard2.Width = 50
            btnKeyboard2.Height = 50
            btnKeyboard2.Location = New Point(65, 20)

            btnKeyboard3 = New Button()
            btnKeyboard3.Name = "btnKeyboard3"
            btnKeyboard3.Font = fntKeyboard
            btnKeyboard3.Text = "3"
            btnKeyboard3.Width = 50
            btnKeyboard3.Height = 50
            btnKeyboard3.Location = New Point(121, 20)

            btnKeyboard4 = New Button()
            btnKeyboard4.Name = "btnKeyboard4"
            btnKeyboard4.Font = fntKeyboard
            btnKeyboard4.Text = "4"
            btnKeyboard4.Width = 50
            btnKeyboard4.Height = 50
            btnKeyboard4.Location = New Point(177, 20)

            btnKeyboard5 = New Button()
            btnKeyboard5.Name = "btnKeyboard5"
            btnKeyboard5.Font = fntKeyboard
            btnKeyboard5.Text = "5"
            btnKeyboard5.Width = 50
            btnKeyboard5.Height = 50
            btnKeyboard5.Location = New Point(233, 20)

            btnKeyboard6 = New Button()
            btnKeyboard6.Name = "btnKeyboard6"
            btnKeyboard6.Font = fntKeyboard
            btnKeyboard6.Text = "6"
            btnKeyboard6.Width = 50
            btnKeyboard6.Height = 50
            btnKeyboard6.Location = New Point(289, 20)

            btnKeyboard7 = New Button()
            btnKeyboard7.Name = "btnKeyboard7"
            btnKeyboard7.Font = fntKeyboard
            btnKeyboard7.Text = "7"
            btnKeyboard7.Width = 50
            btnKeyboard7.Height = 50
            btnKeyboard7.Location = New Point(345, 20)

            btnKeyboard8 = New Button()
            btnKeyboard8.Name = "btnKeyboard8"
            btnKeyboard8.Font = fntKeyboard
            btnKeyboard8.Text = "8"
            btnKeyboard8.Width = 50
            btnKeyboard8.Height = 50
            btnKeyboard8.Location = New Point(401, 20)

            btnKeyboard9 = New Button()
            btnKeyboard9.Name = "btnKeyboard9"
            btnKeyboard9.Font = fntKeyboard
            btnKeyboard9.Text = "9"
            btnKeyboard9.Width = 50
            btnKeyboard9.Height = 50
            btnKeyboard9.Location = New Point(457, 20)

            btnKeyboard0 = New Button()
            btnKeyboard0.Name = "btnKeyboard0"
            btnKeyboard0.Font = fntKeyboard
            btnKeyboard0.Text = "0"
            btnKeyboard0.Width = 50
            btnKeyboard0.Height = 50
            btnKeyboard0.Location = New Point(513, 20)

            ' "+" continues the 56 step after 0: 513 + 56 = 569.
            btnKeyboard_plus = New Button()
            btnKeyboard_plus.Name = "btnKeyboard_plus"
            btnKeyboard_plus.Font = fntKeyboard
            btnKeyboard_plus.Text = "+"
            btnKeyboard_plus.Width = 50
            btnKeyboard_plus.Height = 50
            btnKeyboard_plus.Location = New Point(569, 20)

            ' Backspace shows imgBackspace and has no Text. At 75 wide it runs from 625 to 700,
            ' which leaves a 10-pixel gap before the "Töm" key at 710.
            btnKeyboard_backspace = New Button()
            btnKeyboard_backspace.Name = "btnKeyboard_backspace"
            btnKeyboard_backspace.Font = fntKeyboard
            btnKeyboard_backspace.Image = imgBackspace
            btnKeyboard_backspace.Width = 75
            btnKeyboard_backspace.Height = 50
            btnKeyboard_backspace.Location = New Point(625, 20)

            ''Alla dessa komponenter adderas till "gpbKeyboard"
            gpbKeyboard.Controls.Add(btnKeyboard1)
            ' Only the first-row keys are added at this point; the letter rows, symbols, space and
            ' "Töm" are added in the second batch below, after they are created.
            gpbKeyboard.Controls.Add(btnKeyboard2)
            gpbKeyboard.Controls.Add(btnKeyboard3)
            gpbKeyboard.Controls.Add(btnKeyboard4)
            gpbKeyboard.Controls.Add(btnKeyboard5)
            gpbKeyboard.Controls.Add(btnKeyboard6)
            gpbKeyboard.Controls.Add(btnKeyboard7)
            gpbKeyboard.Controls.Add(btnKeyboard8)
            gpbKeyboard.Controls.Add(btnKeyboard9)
            gpbKeyboard.Controls.Add(btnKeyboard0)
            gpbKeyboard.Controls.Add(btnKeyboard_plus)
            gpbKeyboard.Controls.Add(btnKeyboard_backspace)

            'Bokstavsknapparna 
            ''''''''''''''''''''''Rad 2 '''''''''''''''''''''
            btnKeyboardQ = New Button()
            ' The second row starts at y 76 (20 + 56) and at x 36, 28 pixels right of the digit
            ' row, with the same 56 step: Q 36, W 92, E 148.
            btnKeyboardQ.Name = "btnKeyboardQ"
            btnKeyboardQ.Font = fntKeyboard
            btnKeyboardQ.Text = "Q"
            btnKeyboardQ.Width = 50
            btnKeyboardQ.Height = 50
            btnKeyboardQ.Location = New Point(36, 76)

            btnKeyboardW = New Button()
            btnKeyboardW.Name = "btnKeyboardW"
            btnKeyboardW.Font = fntKeyboard
            btnKeyboardW.Text = "W"
            btnKeyboardW.Width = 50
            btnKeyboardW.Height = 50
            btnKeyboardW.Location = New Point(92, 76)

            btnKeyboardE = New Button()
            btnKeyboardE.Name = "btnKeyboardE"
            btnKeyboardE.Font = fntKeyboard
            btnKeyboardE.Text = "E"
            btnKeyboardE.Width = 50
            btnKeyboardE.Height = 50
            btnKeyboardE.Location = New Point(148, 76)

            btnKeyboardR = New Button()
            btnKeyboardR.Name = "btnKeyboardR"
            btnKeyboardR.Font = fntKeyboard
            btnKeyboardR.Text = "R"
            btnKeyboardR.Width = 50
            btnKeyboardR.Height = 50
            btnKeyboardR.Location = New Point(204, 76)

            btnKeyboardT = New Button()
            btnKeyboardT.Name = "btnKeyboardT"
            btnKeyboardT.Font = fntKeyboard
            btnKeyboardT.Text = "T"
            btnKeyboardT.Width = 50
            btnKeyboardT.Height = 50
            btnKeyboardT.Location = New Point(260, 76)

            btnKeyboardY = New Button()
            btnKeyboardY.Name = "btnKeyboardY"
            btnKeyboardY.Font = fntKeyboard
            btnKeyboardY.Text = "Y"
            btnKeyboardY.Width = 50
            btnKeyboardY.Height = 50
            btnKeyboardY.Location = New Point(316, 76)

            btnKeyboardU = New Button()
            btnKeyboardU.Name = "btnKeyboardU"
            btnKeyboardU.Font = fntKeyboard
            btnKeyboardU.Text = "U"
            btnKeyboardU.Width = 50
            btnKeyboardU.Height = 50
            btnKeyboardU.Location = New Point(372, 76)

            btnKeyboardI = New Button()
            btnKeyboardI.Name = "btnKeyboardI"
            btnKeyboardI.Font = fntKeyboard
            btnKeyboardI.Text = "I"
            btnKeyboardI.Width = 50
            btnKeyboardI.Height = 50
            btnKeyboardI.Location = New Point(428, 76)

            btnKeyboardO = New Button()
            btnKeyboardO.Name = "btnKeyboardO"
            btnKeyboardO.Font = fntKeyboard
            btnKeyboardO.Text = "O"
            btnKeyboardO.Width = 50
            btnKeyboardO.Height = 50
            btnKeyboardO.Location = New Point(484, 76)

            btnKeyboardP = New Button()
            btnKeyboardP.Name = "btnKeyboardP"
            btnKeyboardP.Font = fntKeyboard
            btnKeyboardP.Text = "P"
            btnKeyboardP.Width = 50
            btnKeyboardP.Height = 50
            btnKeyboardP.Location = New Point(540, 76)

            btnKeyboardAA = New Button()
            btnKeyboardAA.Name = "btnKeyboardAA"
            btnKeyboardAA.Font = fntKeyboard
            ' The key shows "Å" even though its field is btnKeyboardAA; code that reads keys by
            ' Text gets the Swedish letter.
            btnKeyboardAA.Text = "Å"
            btnKeyboardAA.Width = 50
            btnKeyboardAA.Height = 50
            btnKeyboardAA.Location = New Point(596, 76)

            btnKeyboardA = New Button()
            btnKeyboardA.Name = "btnKeyboardA"
            btnKeyboardA.Font = fntKeyboard
            btnKeyboardA.Text = "A"
            btnKeyboardA.Width = 50
            btnKeyboardA.Height = 50
            ' The third row starts at y 132 and x 64, staggered another 28 right of the second
            ' row, and continues in steps of 56 up to Ä at 624.
            btnKeyboardA.Location = New Point(64, 132)

            btnKeyboardS = New Button()
            btnKeyboardS.Name = "btnKeyboardS"
            btnKeyboardS.Font = fntKeyboard
            btnKeyboardS.Text = "S"
            btnKeyboardS.Width = 50
            btnKeyboardS.Height = 50
            btnKeyboardS.Location = New Point(120, 132)

            btnKeyboardD = New Button()
            btnKeyboardD.Name = "btnKeyboardD"
            btnKeyboardD.Font = fntKeyboard
            btnKeyboardD.Text = "D"
            btnKeyboardD.Width = 50
            btnKeyboardD.Height = 50
            btnKeyboardD.Location = New Point(176, 132)

            btnKeyboardF = New Button()
            btnKeyboardF.Name = "btnKeyboardF"
            btnKeyboardF.Font = fntKeyboard
            btnKeyboardF.Text = "F"
            btnKeyboardF.Width = 50
            btnKeyboardF.Height = 50
            btnKeyboardF.Location = New Point(232, 132)

            btnKeyboardG = New Button()
            btnKeyboardG.Name = "btnKeyboardG"
            btnKeyboardG.Font = fntKeyboard
            btnKeyboardG.Text = "G"
            btnKeyboardG.Width = 50
            btnKeyboardG.Height = 50
            btnKeyboardG.Location = New Point(288, 132)

            btnKeyboardH = New Button()
            btnKeyboardH.Name = "btnKeyboardH"
            btnKeyboardH.Font = fntKeyboard
            btnKeyboardH.Text = "H"
            btnKeyboardH.Width = 50
            btnKeyboardH.Height = 50
            btnKeyboardH.Location = New Point(344, 132)

            btnKeyboardJ = New Button()
            btnKeyboardJ.Name = "btnKeyboardJ"
            btnKeyboardJ.Font = fntKeyboard
            btnKeyboardJ.Text = "J"
            btnKeyboardJ.Width = 50
            btnKeyboardJ.Height = 50
            btnKeyboardJ.Location = New Point(400, 132)

            btnKeyboardK = New Button()
            btnKeyboardK.Name = "btnKeyboardK"
            btnKeyboardK.Font = fntKeyboard
            btnKeyboardK.Text = "K"
            btnKeyboardK.Width = 50
            btnKeyboardK.Height = 50
            btnKeyboardK.Location = New Point(456, 132)

            btnKeyboardL = New Button()
            btnKeyboardL.Name = "btnKeyboardL"
            btnKeyboardL.Font = fntKeyboard
            btnKeyboardL.Text = "L"
            btnKeyboardL.Width = 50
            btnKeyboardL.Height = 50
            btnKeyboardL.Location = New Point(512, 132)

            btnKeyboardOO = New Button()
            btnKeyboardOO.Name = "btnKeyboardOO"
            btnKeyboardOO.Font = fntKeyboard
            ' The visible text is "Ö" on the field named btnKeyboardOO.
            btnKeyboardOO.Text = "Ö"
            btnKeyboardOO.Width = 50
            btnKeyboardOO.Height = 50
            btnKeyboardOO.Location = New Point(568, 132)

            btnKeyboardAE = New Button()
            btnKeyboardAE.Name = "btnKeyboardAE"
            btnKeyboardAE.Font = fntKeyboard
            ' The visible text is "Ä" on the field named btnKeyboardAE, the last key of the third
            ' row.
            btnKeyboardAE.Text = "Ä"
            btnKeyboardAE.Width = 50
            btnKeyboardAE.Height = 50
            btnKeyboardAE.Location = New Point(624, 132)

            btnKeyboard_shift = New Button()
            btnKeyboard_shift.Name = "btnKeyboard_shift"
            btnKeyboard_shift.Font = fntKeyboard
            btnKeyboard_shift.Text = "SHIFT"
            ' SHIFT is 78 wide and spans 8 to 86, so Z at 92 keeps the usual 6-pixel gap. The
            ' fourth row is at y 188.
            btnKeyboard_shift.Width = 78
            btnKeyboard_shift.Height = 50
            btnKeyboard_shift.Location = New Point(8, 188)

            btnKeyboardZ = New Button()
            btnKeyboardZ.Name = "btnKeyboardZ"
            btnKeyboardZ.Font = fntKeyboard
            btnKeyboardZ.Text = "Z"
            btnKeyboardZ.Width = 50
            btnKeyboardZ.Height = 50
            ' The fourth-row letters follow the 56 step from 92: Z 92, X 148 up to M 428.
            btnKeyboardZ.Location = New Point(92, 188)

            btnKeyboardX = New Button()
            btnKeyboardX.Name = "btnKeyboardX"
            btnKeyboardX.Font = fntKeyboard
            btnKeyboardX.Text = "X"
            btnKeyboardX.Width = 50
            btnKeyboardX.Height = 50
            btnKeyboardX.Location = New Point(148, 188)

            btnKeyboardC = New Button()
            btnKeyboardC.Name = "btnKeyboardC"
            btnKeyboardC.Font = fntKeyboard
            btnKeyboardC.Text = "C"
            btnKeyboardC.Width = 50
            btnKeyboardC.Height = 50
            btnKeyboardC.Location = New Point(204, 188)

            btnKeyboardV = New Button()
            btnKeyboardV.Name = "btnKeyboardV"
            btnKeyboardV.Font = fntKeyboard
            btnKeyboardV.Text = "V"
            btnKeyboardV.Width = 50
            btnKeyboardV.Height = 50
            btnKeyboardV.Location = New Point(260, 188)

            btnKeyboardB = New Button()
            btnKeyboardB.Name = "btnKeyboardB"
            btnKeyboardB.Font = fntKeyboard
            btnKeyboardB.Text = "B"
            btnKeyboardB.Width = 50
            btnKeyboardB.Height = 50
            btnKeyboardB.Location = New Point(316, 188)

            btnKeyboardN = New Button()
            btnKeyboardN.Name = "btnKeyboardN"
            btnKeyboardN.Font = fntKeyboard
            btnKeyboardN.Text = "N"
            btnKeyboardN.Width = 50
            btnKeyboardN.Height = 50
            btnKeyboardN.Location = New Point(372, 188)

            btnKeyboardM = New Button()
            btnKeyboardM.Name = "btnKeyboardM"
            btnKeyboardM.Font = fntKeyboard
            btnKeyboardM.Text = "M"
            btnKeyboardM.Width = 50
            btnKeyboardM.Height = 50
            btnKeyboardM.Location = New Point(428, 188)

            btnKeyboard_komma = New Button()
            btnKeyboard_komma.Name = "btnKeyboard_komma"
            btnKeyboard_komma.Font = fntKeyboard
            ' btnKeyboard_komma displays "." and btnKeyboard_dot just below displays ","; match
            ' keys by their Text rather than by these field names.
            btnKeyboard_komma.Text = "."
            btnKeyboard_komma.Width = 50
            btnKeyboard_komma.Height = 50
            btnKeyboard_komma.Location = New Point(484, 188)

            btnKeyboard_dot = New Button()
            btnKeyboard_dot.Name = "btnKeyboard_dot"
            btnKeyboard_dot.Font = fntKeyboard
            btnKeyboard_dot.Text = ","
            btnKeyboard_dot.Width = 50
            btnKeyboard_dot.Height = 50
            btnKeyboard_dot.Location = New Point(540, 188)


            btnKeyboard_minus = New Button()
            btnKeyboard_minus.Name = "btnKeyboard_minus"
            btnKeyboard_minus.Font = fntKeyboard
            ' "-" ends the fourth row at x 596, after "." at 484 and "," at 540.
            btnKeyboard_minus.Text = "-"
            btnKeyboard_minus.Width = 50
            btnKeyboard_minus.Height = 50
            btnKeyboard_minus.Location = New Point(596, 188)

            btnKeyboard_space = New Button()
            btnKeyboard_space.Name = "btnKeyboard_space"
            btnKeyboard_space.Font = fntKeyboard
            ' The space bar has empty Text, so code that reads a key's Text gets "" for it rather
            ' than a space character.
            btnKeyboard_space.Text = ""
            ' The space bar is 450 wide at x 120, so it covers 120 to 570 on its own fifth row at
            ' y 244.
            btnKeyboard_space.Width = 450
            btnKeyboard_space.Height = 50
            btnKeyboard_space.Location = New Point(120, 244)

            btnKeyboard_empty_all = New Button()
            btnKeyboard_empty_all.Name = "btnKeyboard_empty_all"
            btnKeyboard_empty_all.Font = fntKeyboard
            ' The "Töm" key sits on the first row at x 710, to the right of backspace, and is 78
            ' wide like SHIFT.
            btnKeyboard_empty_all.Text = "Töm"
            btnKeyboard_empty_all.Width = 78
            btnKeyboard_empty_all.Height = 50
            btnKeyboard_empty_all.Location = New Point(710, 20)


            'Alla bokstavsknappar 
            gpbKeyboard.Controls.Add(btnKeyboardQ)
            ' The keys do not overlap and have absolute positions, so the order of these Add calls
            ' does not change the layout. The dot and komma fields, for example, are added in the
            ' reverse of their creation order.
            gpbKeyboard.Controls.Add(btnKeyboardW)
            gpbKeyboard.Controls.Add(btnKeyboardE)
            gpbKeyboard.Controls.Add(btnKeyboardR)
            gpbKeyboard.Controls.Add(btnKeyboardT)
            gpbKeyboard.Controls.Add(btnKeyboardY)
            gpbKeyboard.Controls.Add(btnKeyboardU)
            gpbKeyboard.Controls.Add(btnKeyboardI)
            gpbKeyboard.Controls.Add(btnKeyboardO)
            gpbKeyboard.Controls.Add(btnKeyboardP)
            gpbKeyboard.Controls.Add(btnKeyboardAA)
            gpbKeyboard.Controls.Add(btnKeyboardA)
            gpbKeyboard.Controls.Add(btnKeyboardA)
            gpbKeyboard.Controls.Add(btnKeyboardS)
            gpbKeyboard.Controls.Add(btnKeyboardD)
            gpbKeyboard.Controls.Add(btnKeyboardF)
            gpbKeyboard.Controls.Add(btnKeyboardG)
            gpbKeyboard.Controls.Add(btnKeyboardH)
            gpbKeyboard.Controls.Add(btnKeyboardJ)
            gpbKeyboard.Controls.Add(btnKeyboardK)
            gpbKeyboard.Controls.Add(btnKeyboardL)
            gpbKeyboard.Controls.Add(btnKeyboardOO)
            gpbKeyboard.Controls.Add(btnKeyboardAE)
            gpbKeyboard.Controls.Add(btnKeyboard_shift)
            gpbKeyboard.Controls.Add(btnKeyboardZ)
            gpbKeyboard.Controls.Add(btnKeyboardX)
            gpbKeyboard.Controls.Add(btnKeyboardC)
            gpbKeyboard.Controls.Add(btnKeyboardV)
            gpbKeyboard.Controls.Add(btnKeyboardB)
            gpbKeyboard.Controls.Add(btnKeyboardN)
            gpbKeyboard.Controls.Add(btnKeyboardM)
            gpbKeyboard.Controls.Add(btnKeyboard_dot)
            gpbKeyboard.Controls.Add(btnKeyboard_komma)
            gpbKeyboard.Controls.Add(btnKeyboard_minus)
            gpbKeyboard.Controls.Add(btnKeyboard_space)
            gpbKeyboard.Controls.Add(btnKeyboard_empty_all)


        Catch ex As Exception
            ' Only ex.Message goes to logg, and the error is not rethrown, so callers carry on
            ' with whatever subset of the keyboard was built.
            logg("Error create_keyboard, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Appends the 29 letter keys to colButton_keyboard in reading order: 11 from the second row (Q
    ''' to Å), 11 from the third (A to Ä) and 7 from the fourth (Z to M). It must run after
    ''' create_keyboard, or the fields it reads are Nothing. Digits, punctuation, SHIFT, space,
    ''' backspace and "Töm" are left out, so anything applied to this collection touches letters
    ''' only.
    ''' </summary>
    Private Sub add_colButton_keyboard()
        colButton_keyboard.Add(btnKeyboardQ)
        colButton_keyboard.Add(btnKeyboardW)
        colButton_keyboard.Add(btnKeyboardE)
        colButton_keyboard.Add(btnKeyboardR)
        colButton_keyboard.Add(btnKeyboardT)
        colButton_keyboard.Add(btnKeyboardY)
        colButton_keyboard.Add(btnKeyboardU)
        colButton_keyboard.Add(btnKeyboardI)
        colButton_keyboard.Add(btnKeyboardO)
        colButton_keyboard.Add(btnKeyboardP)
        colButton_keyboard.Add(btnKeyboardAA)
        ' The third row begins here, continuing directly from Å in the same collection.
        colButton_keyboard.Add(btnKeyboardA)
        colButton_keyboard.Add(btnKeyboardS)
        colButton_keyboard.Add(btnKeyboardD)
        colButton_keyboard.Add(btnKeyboardF)
        colButton_keyboard.Add(btnKeyboardG)
        colButton_keyboard.Add(btnKeyboardH)
        colButton_keyboard.Add(btnKeyboardJ)
        colButton_keyboard.Add(btnKeyboardK)
        colButton_keyboard.Add(btnKeyboardL)
        colButton_keyboard.Add(btnKeyboardOO)
        colButton_keyboard.Add(btnKeyboardAE)
        ' The fourth row contributes only its letters; btnKeyboard_shift sits in that row but is
        ' not added.
        colButton_keyboard.Add(btnKeyboardZ)
        colButton_keyboard.Add(btnKeyboardX)
        colButton_keyboard.Add(btnKeyboardC)
        colButton_keyboard.Add(btnKeyboardV)
        colButton_keyboard.Add(btnKeyboardB)
        colButton_keyboard.Add(btnKeyboardN)
        colButton_keyboard.Add(btnKeyboardM)
    End Sub
    ''' <summary>
    ''' Disposes the keyboard controls, and each check skips any field that was never assigned. The
    ''' fields are not reset to Nothing, so afterwards they still refer to disposed controls, and
    ''' colButton_keyboard is not changed here. A new create_keyboard call is needed before the
    ''' keyboard can be shown again.
    ''' </summary>
    Private Sub delete_keyboard()
        ' Disposing the group box first also disposes every control in its Controls collection
        ' (standard Windows Forms behaviour). This covers keys with no line of their own below,
        ' such as the Q-to-Å row, the space bar and "Töm".
        If (IsNothing(gpbKeyboard) = False) Then gpbKeyboard.Dispose()
        ' These individual calls also reach buttons that were created but never added to
        ' gpbKeyboard. Disposing a control that was already disposed with the group box does
        ' nothing further.
        If (IsNothing(btnKeyboard1) = False) Then btnKeyboard1.Dispose()
        If (IsNothing(btnKeyboard2) = False) Then btnKeyboard2.Dispose()
        If (IsNothing(btnKeyboard3) = False) Then btnKeyboard3.Dispose()
        If (IsNothing(btnKeyboard4) = False) Then btnKeyboard4.Dispose()
        If (IsNothing(btnKeyboard5) = False) Then btnKeyboard5.Dispose()
        If (IsNothing(btnKeyboard6) = False) Then btnKeyboard6.Dispose()
        If (IsNothing(btnKeyboard7) = False) Then btnKeyboard7.Dispose()
        If (IsNothing(btnKeyboard8) = False) Then btnKeyboard8.Dispose()
        If (IsNothing(btnKeyboard9) = False) Then btnKeyboard9.Dispose()
        If (IsNothing(btnKeyboard0) = False) Then btnKeyboard0.Dispose()
        If (IsNothing(btnKeyboard_plus) = False) Then btnKeyboard_plus.Dispose()
        ' The third and fourth rows, SHIFT and the symbol keys are disposed one by one from here;
        ' the second letter row relies on the group box disposal above.
        If (IsNothing(btnKeyboardA) = False) Then btnKeyboardA.Dispose()
        If (IsNothing(btnKeyboardS) = False) Then btnKeyboardS.Dispose()
        If (IsNothing(btnKeyboardD) = False) Then btnKeyboardD.Dispose()
        If (IsNothing(btnKeyboardF) = False) Then btnKeyboardF.Dispose()
        If (IsNothing(btnKeyboardG) = False) Then btnKeyboardG.Dispose()
        If (IsNothing(btnKeyboardH) = False) Then btnKeyboardH.Dispose()
        If (IsNothing(btnKeyboardJ) = False) Then btnKeyboardJ.Dispose()
        If (IsNothing(btnKeyboardK) = False) Then btnKeyboardK.Dispose()
        If (IsNothing(btnKeyboardL) = False) Then btnKeyboardL.Dispose()
        If (IsNothing(btnKeyboardOO) = False) Then btnKeyboardOO.Dispose()
        If (IsNothing(btnKeyboardAE) = False) Then btnKeyboardAE.Dispose()
        If (IsNothing(btnKeyboard_shift) = False) Then btnKeyboard_shift.Dispose()
        If (IsNothing(btnKeyboardZ) = False) Then btnKeyboardZ.Dispose()
        If (IsNothing(btnKeyboardX) = False) Then btnKeyboardX.Dispose()
        If (IsNothing(btnKeyboardC) = False) Then btnKeyboardC.Dispose()
        If (IsNothing(btnKeyboardV) = False) Then btnKeyboardV.Dispose()
        If (IsNothing(btnKeyboardB) = False) Then btnKeyboardB.Dispose()
        If (IsNothing(btnKeyboardN) = False) Then btnKeyboardN.Dispose()
        If (IsNothing(btnKeyboardM) = False) Then btnKeyboardM.Dispose()
        If (IsNothing(btnKeyboard_komma) = False) Then btnKeyboard_komma.Dispose()
        ' Backspace is disposed here, after the letter keys, which makes no difference because
        ' each Dispose call stands alone.
        If (IsNothing(btnKeyboard_backspace) = False) Then btnKeyboard_backspace.Dispose()
        If (IsNothing(btnKeyboard_dot) = False) Then btnKeyboard_dot.Dispose()
        If (IsNothing(btnKeyboard_line) = False) Then btnKeyboard_line.Dispose()
        If (IsNothing(btnKeyboard_minus) = False) Then btnKeyboard_minus.Dispose()
        ' btnKeyboard_plus already went through Dispose further up, so this second call has no
        ' effect.
        If (IsNothing(btnKeyboard_plus) = False) Then btnKeyboard_plus.Dispose()

    End Sub
#End Region

#Region "Private handles"
    ''' <summary>
    ''' Runs when the melt batch text box of the "all" material input takes focus. It records a
    ''' fixed key in strFokus instead of reading the control's Name.
    ''' </summary>
    Private Sub txtInput_kuts_new_material_batch_melt_batch_GotFocus(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_all_melt_batch.GotFocus
        ' The stored string reads "batch" where the handled control's name reads "all"; any code
        ' that compares strFokus must use this exact literal.
        strFokus = "txtInput_kuts_new_material_batch_melt_batch"
    End Sub
    ''' <summary>
    ''' The same as the melt batch handler, but for the production batch text box; whichever of the
    ''' two took focus most recently decides the value of strFokus.
    ''' </summary>
    Private Sub txtInput_kuts_new_material_batch_prod_batch_GotFocus(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_all_prod_batch.GotFocus
        ' As above, the literal differs from the handled control's name, so comparisons against
        ' strFokus must use this string rather than the control's Name.
        strFokus = "txtInput_kuts_new_material_batch_prod_batch"
    End Sub
#End Region

End Class
