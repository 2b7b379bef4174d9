' Turns one coil on or off for one work order when one of a five-by-five grid of buttons is
' switched, keeping the assignment passed to set_coil_work_order and the matching arlCoils entry
' in step. The button name carries both numbers: in btnCoil_X_Y, X is the order slot written to
' the coil and Y is the coil index used for check_wo_coil, set_coil_work_order and arlCoils.
' Switching on first asks check_wo_coil whether the coil already has an order, and if it has, the
' user confirms or backs out. Switching off clears the assignment by passing order 0. Every
' matched case then stamps CoilChangedStateAt with the coil's current CoilCounter, and any
' exception is logged rather than raised to the caller.
Imports System.CodeDom.Compiler

Imports System.IO.Ports
Imports System.Net.Mail
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports System.Uri

Imports Bugsnag

Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only coil.Name is read. The button is neither reassigned nor changed, so the caller's
    ''' reference stays as it was. state True asks for activation on the order in the name, and
    ''' False asks for deactivation. A name outside btnCoil_1_1 to btnCoil_5_5 matches no Case, so
    ''' the call does nothing at all, not even the CoilChangedStateAt stamp.
    ''' </summary>
    Private Sub change_state_of_coil(ByRef coil As System.Windows.Forms.Button, state As Boolean)

        ' The whole switch runs inside one Try, so a failure in check_wo_coil, MsgBox,
        ' set_coil_work_order or an arlCoils access stops the case at that point, and steps
        ' already done are not undone.
        Try

            ' Holds what check_wo_coil returns for the selected coil. 0 means no order holds it,
            ' and any other value triggers the confirmation. It is only read in the state = True
            ' branches.
            Dim work_order As Integer = 0

            ' Each Case compares the whole Name string, so renaming a button in the designer makes
            ' its calls fall through without any effect or log entry.
            Select Case coil.Name


                ' Slot 1, coil 1. The first digit of the name goes to the second argument of
                ' set_coil_work_order and to CoilWorkOrder, and the second digit selects the coil
                ' everywhere else. All 25 cases share this shape and differ only in these two
                ' numbers and the coil number typed into the message.
                Case "btnCoil_1_1"

                    ' Activation path: a coil that already has an order is only taken after the
                    ' user agrees.
                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(1)

                        ' Declared inside the If, so each case gets its own msg, read only within
                        ' this branch.
                        Dim msg As MsgBoxResult

                        ' Any nonzero return prompts, even one equal to the order this button
                        ' would assign, because the value is only compared with 0.
                        If work_order <> 0 Then
                            ' The message body is fixed text with the coil number typed in, not
                            ' taken from the argument, so it has to change together with
                            ' check_wo_coil(1). The title is built from three tlFensavo.Tl
                            ' lookups, with the last two lower-cased.
                            msg = MsgBox("Spole 1 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            ' With no order on the coil, this acts as an automatic Yes, so the
                            ' assignment below runs without showing a dialog.
                            msg = MsgBoxResult.Yes
                        End If

                        ' With YesNo the answer is Yes or No. No skips both the
                        ' set_coil_work_order call and the arlCoils updates, so the coil keeps
                        ' whatever state and order it had before.
                        If msg = MsgBoxResult.Yes Then
                            ' Called before the in-memory fields are set. If this call throws, the
                            ' Catch skips the lines below and arlCoils(1) keeps its previous
                            ' values instead of showing an assignment that was not made.
                            set_coil_work_order(1, 1)

                            ' CoilState and CoilWorkOrder are set as a pair, so readers of
                            ' arlCoils(1) see coil 1 active on order 1.
                            arlCoils(1).CoilState = True
                            arlCoils(1).CoilWorkOrder = 1
                        End If

                    Else
                        ' Deactivation passes 0 as the order and asks nothing. It runs whatever
                        ' order currently holds the coil.
                        set_coil_work_order(1, 0)
                        ' Only CoilState is cleared. CoilWorkOrder keeps the last order number, so
                        ' it means something only while CoilState is True.
                        arlCoils(1).CoilState = False
                    End If

                    ' Runs after either branch, and also when the user answered No, recording the
                    ' coil's current counter as the point of the latest state request. For
                    ' example, with CoilCounter at 1200 the field becomes 1200.
                    arlCoils(1).CoilChangedStateAt = arlCoils(1).CoilCounter


                ' btnCoil_1_2 traces to coil 2 on order slot 1: check_wo_coil(2), then on
                ' confirmation set_coil_work_order(2, 1) and arlCoils(2).CoilWorkOrder = 1.
                Case "btnCoil_1_2"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(2)

                        Dim msg As MsgBoxResult

                        ' Same test as in the first case: a nonzero order on coil 2 asks the user,
                        ' and 0 goes straight to the assignment.
                        If work_order <> 0 Then
                            msg = MsgBox("Spole 2 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' The coil index comes first and the order slot second; swapping them
                            ' here would assign coil 1 to order 2 instead.
                            set_coil_work_order(2, 1)

                            arlCoils(2).CoilState = True
                            arlCoils(2).CoilWorkOrder = 1
                        End If

                    Else
                        ' Clears coil 2 regardless of which order slot had it, since only the coil
                        ' index and 0 are passed.
                        set_coil_work_order(2, 0)
                        arlCoils(2).CoilState = False
                    End If

                    ' Stamps coil 2 only. The other coils' CoilChangedStateAt values are left
                    ' alone.
                    arlCoils(2).CoilChangedStateAt = arlCoils(2).CoilCounter


                ' btnCoil_1_3 traces to coil 3 on order slot 1. If check_wo_coil(3) returns, say,
                ' 4, the user sees order 4 in the prompt, and Yes moves coil 3 to order 1.
                Case "btnCoil_1_3"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(3)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 3 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' Coil 3 is recorded for slot 1 before arlCoils(3) is touched, in the
                            ' same order as the other cases.
                            set_coil_work_order(3, 1)

                            arlCoils(3).CoilState = True
                            arlCoils(3).CoilWorkOrder = 1
                        End If

                    Else
                        set_coil_work_order(3, 0)
                        arlCoils(3).CoilState = False
                    End If

                    ' Recorded for coil 3 on every pass through this case, whatever the branch and
                    ' answer.
                    arlCoils(3).CoilChangedStateAt = arlCoils(3).CoilCounter


                ' btnCoil_1_4 traces to coil 4 on order slot 1, using arlCoils(4) throughout.
                Case "btnCoil_1_4"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(4)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 4 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        ' Declining leaves coil 4 on its other order, with CoilState and
                        ' CoilWorkOrder untouched.
                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(4, 1)

                            arlCoils(4).CoilState = True
                            arlCoils(4).CoilWorkOrder = 1
                        End If

                    Else
                        set_coil_work_order(4, 0)
                        arlCoils(4).CoilState = False
                    End If

                    arlCoils(4).CoilChangedStateAt = arlCoils(4).CoilCounter


                ' btnCoil_1_5 traces to coil 5 on order slot 1. It is the last coil index a name
                ' can select, so arlCoils must have an entry at index 5.
                Case "btnCoil_1_5"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(5)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 5 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(5, 1)

                            arlCoils(5).CoilState = True
                            arlCoils(5).CoilWorkOrder = 1
                        End If

                    Else
                        ' Coil 5 is cleared with order 0 and CoilState False, and CoilWorkOrder
                        ' stays at its last value.
                        set_coil_work_order(5, 0)
                        arlCoils(5).CoilState = False
                    End If

                    arlCoils(5).CoilChangedStateAt = arlCoils(5).CoilCounter


                ' Row 2 reuses the coil indexes of row 1. btnCoil_2_1 checks and updates coil 1
                ' again but assigns order 2, so btnCoil_1_1 and btnCoil_2_1 share arlCoils(1). The
                ' one confirmed last decides CoilWorkOrder.
                Case "btnCoil_2_1"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(1)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            ' Here check_wo_coil(1) can return 1 when coil 1 was started from
                            ' btnCoil_1_1, and that is what this prompt reports.
                            msg = MsgBox("Spole 1 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' After Yes, coil 1 moves to slot 2. Coil 1's earlier slot is not
                            ' separately cleared; only this call and the two assignments below
                            ' run.
                            set_coil_work_order(1, 2)

                            arlCoils(1).CoilState = True
                            arlCoils(1).CoilWorkOrder = 2
                        End If

                    Else
                        ' Switching off from a row-2 button clears coil 1 whatever order holds it,
                        ' so turning off btnCoil_2_1 also ends an assignment made from
                        ' btnCoil_1_1.
                        set_coil_work_order(1, 0)
                        arlCoils(1).CoilState = False
                    End If

                    arlCoils(1).CoilChangedStateAt = arlCoils(1).CoilCounter


                ' btnCoil_2_2 traces to coil 2 on order slot 2: set_coil_work_order(2, 2) and
                ' arlCoils(2).CoilWorkOrder = 2.
                Case "btnCoil_2_2"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(2)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 2 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(2, 2)

                            arlCoils(2).CoilState = True
                            arlCoils(2).CoilWorkOrder = 2
                        End If

                    Else
                        set_coil_work_order(2, 0)
                        arlCoils(2).CoilState = False
                    End If

                    arlCoils(2).CoilChangedStateAt = arlCoils(2).CoilCounter


                ' btnCoil_2_3 traces to coil 3 on order slot 2.
                Case "btnCoil_2_3"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(3)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 3 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' Coil 3 on slot 2. If this throws, the log entry is the only trace,
                            ' and arlCoils(3) still shows its old order.
                            set_coil_work_order(3, 2)

                            arlCoils(3).CoilState = True
                            arlCoils(3).CoilWorkOrder = 2
                        End If

                    Else
                        set_coil_work_order(3, 0)
                        arlCoils(3).CoilState = False
                    End If

                    arlCoils(3).CoilChangedStateAt = arlCoils(3).CoilCounter


                ' btnCoil_2_4 traces to coil 4 on order slot 2.
                Case "btnCoil_2_4"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(4)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 4 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(4, 2)

                            arlCoils(4).CoilState = True
                            arlCoils(4).CoilWorkOrder = 2
                        End If

                    Else
                        set_coil_work_order(4, 0)
                        arlCoils(4).CoilState = False
                    End If

                    ' The stamp also runs when the user said No, so CoilChangedStateAt alone does
                    ' not show that coil 4 actually changed.
                    arlCoils(4).CoilChangedStateAt = arlCoils(4).CoilCounter


                ' btnCoil_2_5 traces to coil 5 on order slot 2.
                Case "btnCoil_2_5"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(5)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 5 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then

                            ' Coil 5 on slot 2, recorded before the in-memory fields as in every
                            ' other case.
                            set_coil_work_order(5, 2)

                            arlCoils(5).CoilState = True
                            arlCoils(5).CoilWorkOrder = 2
                        End If

                    Else
                        set_coil_work_order(5, 0)
                        arlCoils(5).CoilState = False
                    End If

                    arlCoils(5).CoilChangedStateAt = arlCoils(5).CoilCounter


                ' Row 3 assigns order slot 3 to coils 1 to 5. btnCoil_3_1 works on coil 1, the
                ' same entry rows 1, 2, 4 and 5 use.
                Case "btnCoil_3_1"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(1)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 1 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' For example, a coil 1 held by order 2 and confirmed here ends with
                            ' set_coil_work_order(1, 3) and CoilWorkOrder = 3.
                            set_coil_work_order(1, 3)

                            arlCoils(1).CoilState = True
                            arlCoils(1).CoilWorkOrder = 3
                        End If

                    Else
                        set_coil_work_order(1, 0)
                        arlCoils(1).CoilState = False
                    End If

                    arlCoils(1).CoilChangedStateAt = arlCoils(1).CoilCounter


                ' btnCoil_3_2 traces to coil 2 on order slot 3.
                Case "btnCoil_3_2"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(2)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 2 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(2, 3)

                            arlCoils(2).CoilState = True
                            arlCoils(2).CoilWorkOrder = 3
                        End If

                    Else
                        set_coil_work_order(2, 0)
                        arlCoils(2).CoilState = False
                    End If

                    arlCoils(2).CoilChangedStateAt = arlCoils(2).CoilCounter


                ' btnCoil_3_3 traces to coil 3 on order slot 3. Both digits are 3, so a swapped
                ' argument order would not show up in this case.
                Case "btnCoil_3_3"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(3)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 3 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(3, 3)

                            arlCoils(3).CoilState = True
                            arlCoils(3).CoilWorkOrder = 3
                        End If

                    Else
                        set_coil_work_order(3, 0)
                        arlCoils(3).CoilState = False
                    End If

                    arlCoils(3).CoilChangedStateAt = arlCoils(3).CoilCounter


                ' btnCoil_3_4 traces to coil 4 on order slot 3: check_wo_coil(4),
                ' set_coil_work_order(4, 3), arlCoils(4).CoilWorkOrder = 3.
                Case "btnCoil_3_4"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(4)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 4 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(4, 3)

                            arlCoils(4).CoilState = True
                            arlCoils(4).CoilWorkOrder = 3
                        End If

                    Else
                        set_coil_work_order(4, 0)
                        arlCoils(4).CoilState = False
                    End If

                    arlCoils(4).CoilChangedStateAt = arlCoils(4).CoilCounter


                ' btnCoil_3_5 traces to coil 5 on order slot 3.
                Case "btnCoil_3_5"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(5)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 5 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then

                            set_coil_work_order(5, 3)

                            arlCoils(5).CoilState = True
                            arlCoils(5).CoilWorkOrder = 3
                        End If

                    Else
                        set_coil_work_order(5, 0)
                        arlCoils(5).CoilState = False
                    End If

                    ' Coil 5 is stamped with its own counter, which may differ from the other
                    ' coils' counters at the same moment.
                    arlCoils(5).CoilChangedStateAt = arlCoils(5).CoilCounter


                ' Row 4 assigns order slot 4. btnCoil_4_1 traces to coil 1: check_wo_coil(1), then
                ' set_coil_work_order(1, 4).
                Case "btnCoil_4_1"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(1)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 1 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(1, 4)

                            arlCoils(1).CoilState = True
                            arlCoils(1).CoilWorkOrder = 4
                        End If

                    Else
                        ' Turning off clears coil 1 for every row, not just for order 4.
                        set_coil_work_order(1, 0)
                        arlCoils(1).CoilState = False
                    End If

                    arlCoils(1).CoilChangedStateAt = arlCoils(1).CoilCounter


                ' btnCoil_4_2 traces to coil 2 on order slot 4.
                Case "btnCoil_4_2"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(2)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 2 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(2, 4)

                            arlCoils(2).CoilState = True
                            arlCoils(2).CoilWorkOrder = 4
                        End If

                    Else
                        set_coil_work_order(2, 0)
                        arlCoils(2).CoilState = False
                    End If

                    arlCoils(2).CoilChangedStateAt = arlCoils(2).CoilCounter


                ' btnCoil_4_3 traces to coil 3 on order slot 4.
                Case "btnCoil_4_3"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(3)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 3 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(3, 4)

                            arlCoils(3).CoilState = True
                            arlCoils(3).CoilWorkOrder = 4
                        End If

                    Else
                        set_coil_work_order(3, 0)
                        arlCoils(3).CoilState = False
                    End If

                    arlCoils(3).CoilChangedStateAt = arlCoils(3).CoilCounter


                ' btnCoil_4_4 traces to coil 4 on order slot 4.
                Case "btnCoil_4_4"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(4)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 4 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(4, 4)

                            arlCoils(4).CoilState = True
                            arlCoils(4).CoilWorkOrder = 4
                        End If

                    Else
                        set_coil_work_order(4, 0)
                        arlCoils(4).CoilState = False
                    End If

                    arlCoils(4).CoilChangedStateAt = arlCoils(4).CoilCounter


                ' btnCoil_4_5 traces to coil 5 on order slot 4.
                Case "btnCoil_4_5"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(5)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 5 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' Coil 5 on slot 4: after this, check_wo_coil(5) called from any row
                            ' is expected to report 4, depending on what set_coil_work_order
                            ' records.
                            set_coil_work_order(5, 4)

                            arlCoils(5).CoilState = True
                            arlCoils(5).CoilWorkOrder = 4
                        End If

                    Else
                        set_coil_work_order(5, 0)
                        arlCoils(5).CoilState = False
                    End If

                    arlCoils(5).CoilChangedStateAt = arlCoils(5).CoilCounter


                ' Row 5 assigns order slot 5. btnCoil_5_1 traces to coil 1, the fifth button
                ' sharing arlCoils(1).
                Case "btnCoil_5_1"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(1)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 1 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' Coil 1 on slot 5, then CoilState True and CoilWorkOrder 5.
                            set_coil_work_order(1, 5)

                            arlCoils(1).CoilState = True
                            arlCoils(1).CoilWorkOrder = 5
                        End If

                    Else
                        set_coil_work_order(1, 0)
                        arlCoils(1).CoilState = False
                    End If

                    arlCoils(1).CoilChangedStateAt = arlCoils(1).CoilCounter


                ' btnCoil_5_2 traces to coil 2 on order slot 5.
                Case "btnCoil_5_2"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(2)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 2 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(2, 5)

                            arlCoils(2).CoilState = True
                            arlCoils(2).CoilWorkOrder = 5
                        End If

                    Else
                        set_coil_work_order(2, 0)
                        arlCoils(2).CoilState = False
                    End If

                    arlCoils(2).CoilChangedStateAt = arlCoils(2).CoilCounter


                ' btnCoil_5_3 traces to coil 3 on order slot 5.
                Case "btnCoil_5_3"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(3)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 3 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            set_coil_work_order(3, 5)

                            arlCoils(3).CoilState = True
                            arlCoils(3).CoilWorkOrder = 5
                        End If

                    Else
                        set_coil_work_order(3, 0)
                        arlCoils(3).CoilState = False
                    End If

                    arlCoils(3).CoilChangedStateAt = arlCoils(3).CoilCounter


                ' btnCoil_5_4 traces to coil 4 on order slot 5.
                Case "btnCoil_5_4"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(4)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 4 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then

                            ' Coil 4 on slot 5. The arguments are (coil, order), so the 4 here is
                            ' the coil index and not an order.
                            set_coil_work_order(4, 5)

                            arlCoils(4).CoilState = True
                            arlCoils(4).CoilWorkOrder = 5
                        End If

                    Else
                        set_coil_work_order(4, 0)
                        arlCoils(4).CoilState = False
                    End If

                    arlCoils(4).CoilChangedStateAt = arlCoils(4).CoilCounter


                ' Last case: btnCoil_5_5 traces to coil 5 on order slot 5. Any name after this in
                ' the grid would need its own Case.
                Case "btnCoil_5_5"

                    If state = True Then
                        'Check if this coil is already active for another order

                        work_order = check_wo_coil(5)

                        Dim msg As MsgBoxResult

                        If work_order <> 0 Then
                            msg = MsgBox("Spole 5 är redan aktiv på order " & work_order & ", ok att starta trots detta?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(1364) & " " & LCase(tlFensavo.Tl(1644)) & " " & LCase(tlFensavo.Tl(1789)))
                        Else
                            msg = MsgBoxResult.Yes
                        End If

                        If msg = MsgBoxResult.Yes Then
                            ' Both digits are 5, so this call reads the same with either argument
                            ' order.
                            set_coil_work_order(5, 5)

                            arlCoils(5).CoilState = True
                            arlCoils(5).CoilWorkOrder = 5
                        End If

                    Else
                        set_coil_work_order(5, 0)
                        arlCoils(5).CoilState = False
                    End If

                    ' Final stamp. After End Select nothing else runs, so nothing refreshes the
                    ' button from here.
                    arlCoils(5).CoilChangedStateAt = arlCoils(5).CoilCounter


            End Select


        Catch ex As Exception
            ' Only ex.Message is written, so the log entry shows neither the stack nor which
            ' button was being handled. The exception is swallowed, and the caller cannot tell
            ' whether the coil changed.
            logg("Errors occurred in change_state_of_coil, message : " & ex.Message)
        End Try

    End Sub


End Class
