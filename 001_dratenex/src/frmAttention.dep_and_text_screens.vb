' Fills and clears a fixed dashboard of controls on the attention form. AlControls is addressed in
' blocks of 16 indices, with one block per metric column and one index per machine slot. Each slot
' is fed from the AlOverview entry at the same position. fill_dep_screen writes every block for up
' to 16 machines and then shows as many of the controls at 128 to 143 as there are posts, while
' empty_screen returns every block to blank text, gray colours and the error image.
' fill_text_screen and empty_text_arrays handle the separate text view built from Att_texts and
' the Texts, Text_Name and date fields.
Imports Newtonsoft.Json
Imports okuma.ToolDataSystem.ToolInventorySystem
Imports dorvario
Imports System.ServiceProcess
Imports System.Data.SqlClient
Imports System.Management
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' x counts the unused slots at the end of each block, so each loop ends at its block start
    ''' plus 15 minus x. For example, 10 posts give x = 6 and fill indices 0 to 9, 16 to 25 and so
    ''' on, while 16 or more posts fill all 16 and ignore later AlOverview entries.
    ''' </summary>
    Private Sub fill_dep_screen(ByVal number_of_posts As Integer)  'ev new number_of_posts
        Try
            Dim i As Integer
            Dim x As Integer
            ' These are hidden first so that the end of the routine can show only as many of them
            ' as there are posts.
            For i = 128 To 143
                AlControls(i).Visible = False
            Next

            Dim dbl As Double
            Dim str As String

            If number_of_posts < 16 Then
                x = 16 - number_of_posts
            Else
                x = 0
            End If

            'machine description
            For i = 0 To (15 - x)
                ' bolShow_machine_description decides whether the label shows the description or
                ' the id.
                AlControls(i).text = IIf(bolShow_machine_description = False, AlOverview(i).Machine_id, AlOverview(i).Machine_description)

            Next

            'status

            Dim j As Integer = 0

            For i = 16 To (31 - x)
                ' The value is rounded to two decimals, and Replace turns a comma decimal
                ' separator from the current culture into a dot, so "87,35" becomes "87.35"; the
                ' same conversion is used in the later columns.
                dbl = Math.Round(AlOverview(j).Run_percent, 2)
                str = Replace(dbl.ToString, ",", ".")
                AlControls(i).text = str
                j = j + 1
            Next

            'run%
            j = 0
            For i = 32 To (47 - x)
                ' Colour bands use the truncated integer: up to 50 is red, 51 to 90 is yellow and
                ' above 90 is green, so 90.9 truncates to 90 and stays yellow.
                AlControls(i).Value = Int(AlOverview(j).Run_percent)
                AlControls(i).ForeColor = Color.Red
                If Int(AlOverview(j).Run_percent) > 50 Then
                    AlControls(i).ForeColor = Color.Yellow
                End If
                If Int(AlOverview(j).Run_percent) > 90 Then
                    AlControls(i).ForeColor = Color.Green
                End If

                j = j + 1
            Next

            'cycle_time<>actual_cycle_time
            j = 0
            For i = 48 To (63 - x)
                ' Red only when the actual cycle time exceeds the planned one by more than 5
                ' percent; a plan of 20 allows up to 21 before turning red.
                If AlOverview(j).Plan_cycle_time * 1.05 < AlOverview(j).Cycle_time Then
                    AlControls(i).BackColor = Color.Red
                Else
                    AlControls(i).BackColor = Color.Green
                End If
                j = j + 1
            Next

            'lyft-op to
            j = 0
            Dim cycle_calculate_method

            For i = 64 To (79 - x)
                cycle_calculate_method = AlOverview(j).Cycle_calculate_method
                ' NaN marks "no value", so method "4" or any unknown method ends as an empty
                ' label.
                dbl = Double.NaN

                ' Method "1" shows the cycle time itself, "2" converts it to a per-minute count
                ' (cycle_time 12 gives 5) and "3" converts it to a per-hour count (12 gives 300).
                If cycle_calculate_method = "1" Then
                    dbl = Math.Round(AlOverview(j).cycle_time, 2)
                ElseIf cycle_calculate_method = "2" Then
                    'pulse-count
                    dbl = Math.Round(60 / AlOverview(j).cycle_time, 2)
                ElseIf cycle_calculate_method = "3" Then
                    'pulse-count
                    dbl = Math.Round(3600 / AlOverview(j).cycle_time, 2)
                ElseIf cycle_calculate_method = "4" Then
                    'pulse-count
                End If

                str = IIf(Double.IsNaN(dbl), "", Replace(dbl.ToString, ",", "."))
                AlControls(i).Text = str
                j = j + 1
            Next

            j = 0
            'lyft-op.col
            For i = 80 To (95 - x)
                ' Status "R" is green; any other status is red, or yellow when the stop reason is
                ' just "-".
                If AlOverview(j).Status = "R" Then
                    AlControls(i).BackColor = Color.Green
                Else
                    AlControls(i).BackColor = Color.Red
                    If Trim(AlOverview(j).Stop_reason) = "-" Then
                        AlControls(i).BackColor = Color.Yellow
                    End If
                End If
                j = j + 1
            Next

            j = 0

            'stopp-orsak
            For i = 96 To (111 - x)
                ' Only statuses "R" and "S" write text, so any other status leaves the text the
                ' control already had. For a stop whose reason is blank or "-", the additional
                ' message is shown instead of the stop description.
                If AlOverview(j).Status = "R" Then
                    AlControls(i).Text = "-"
                Else
                    If AlOverview(j).Status = "S" Then
                        If Trim(AlOverview(j).Stop_reason) = "-" Or Trim(AlOverview(j).Stop_reason) = "" Then
                            AlControls(i).Text = Trim(AlOverview(j).Additional_message)
                        Else
                            AlControls(i).Text = Trim(AlOverview(j).Stop_description)
                        End If
                    End If
                End If
                j = j + 1
            Next

            'production time
            j = 0
            For i = 112 To (127 - x)
                dbl = AlOverview(j).Cycle
                str = Replace(dbl.ToString, ",", ".")
                AlControls(i).Text = str
                ' The cycle values are written, but these controls are hidden on every fill.
                AlControls(i).visible = False
                j = j + 1
            Next

            'Stop_time
            j = 0
            For i = 144 To (159 - x)
                dbl = AlOverview(j).Stop_time
                str = Replace(dbl.ToString, ",", ".")
                AlControls(i).Text = str
                j = j + 1
            Next

            'Quality
            j = 0
            For i = 160 To (175 - x)
                ' Rounded to one decimal and capped at 100, with zero shown as blank. Whole
                ' numbers below 100 get ".0" appended, so 87 shows "87.0", 100 shows "100" and
                ' 87.46 shows "87.5".
                dbl = Math.Round(AlOverview(j).Quality, 1)
                If dbl >= 100 Then dbl = 100
                If dbl <> 0 Then
                    If dbl = CInt(dbl) And dbl <> 100 Then
                        str = Replace(dbl.ToString, ",", ".")
                        AlControls(i).Text = str & ".0"
                    Else
                        str = Replace(dbl.ToString, ",", ".")
                        AlControls(i).Text = str
                    End If
                Else
                    AlControls(i).Text = ""
                End If

                j = j + 1
            Next

            'Effective-Equipment
            j = 0
            For i = 176 To (191 - x)
                ' Uses the same formatting as quality: one decimal, capped at 100, blank on zero,
                ' and ".0" added to whole numbers below 100.
                dbl = Math.Round(AlOverview(j).EE, 1)
                If dbl >= 100 Then dbl = 100

                If dbl <> 0 Then
                    If dbl = CInt(dbl) And dbl <> 100 Then
                        str = Replace(dbl.ToString, ",", ".")
                        AlControls(i).Text = str & ".0"
                    Else
                        str = Replace(dbl.ToString, ",", ".")
                        AlControls(i).Text = str
                    End If
                Else
                    AlControls(i).Text = ""
                End If

                j = j + 1
            Next

            'No-Of-Cavities reduction
            j = 0
            For i = 192 To (207 - x)
                dbl = AlOverview(j).Cavity_reduction
                ' A zero reduction shows blank; other values are converted to text implicitly.
                If dbl = 0 Then
                    AlControls(i).Text = ""
                Else
                    AlControls(i).Text = dbl
                End If

                j = j + 1
            Next

            'error - last row Machine Priority
            'error
            j = 0
            For i = 208 To (223 - x)
                ' The error image is the default. It is replaced by the image whose code in
                ' strPriority_code_attention matches the machine priority, with the first match
                ' winning, so the two arrays are read as parallel by index. An empty priority
                ' keeps the error image.
                AlControls(i).Image = imgError
                If AlOverview(j).Machine_priority <> "" Then
                    ' x is reused as the counter here. The enclosing loop's end bound was already
                    ' evaluated when that loop started, and x is recomputed below, so the slot
                    ' count is unaffected.
                    For x = 0 To imgPriority_attention.Length - 1
                        If strPriority_code_attention(x) = AlOverview(j).Machine_priority Then
                            AlControls(i).Image = imgPriority_attention(x)
                            Exit For
                        End If
                    Next
                End If
                j = j + 1
            Next




            'remove empty spaces    
            x = 16 - number_of_posts
            If x < 16 Then
                j = 143 - x
                If j > 143 Then j = 143
                For i = 128 To j
                    AlControls(i).Visible = True
                Next

            End If

        Catch ex As Exception
            ' An exception stops the remaining columns, leaving the earlier blocks updated, and
            ' only its message is logged.
            logg("Error fill_dep_screen(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub fill_text_screen()

        ' The five text fields are joined by line breaks into a single label.
        lblText.Text = Att_texts.Text1 & vbNewLine & Att_texts.Text2 & vbNewLine & Att_texts.Text3 & vbNewLine & Att_texts.Text4 & vbNewLine & Att_texts.Text5

    End Sub

    ''' <summary>
    ''' Resets every block for all 16 slots, whatever the post count.
    ''' </summary>
    Private Sub empty_screen()
        Try
            Dim i As Integer
            For i = 128 To 143
                AlControls(i).Visible = False
            Next
            'machine description
            For i = 0 To 15
                AlControls(i).text = ""
            Next
            'status
            For i = 16 To 31
                AlControls(i).text = ""
            Next
            'run%
            For i = 32 To 47
                ' The gauges are reset to 19, not zero.
                AlControls(i).Value = 19
            Next
            'cycle_time<>actual_cycle_time
            For i = 48 To 63
                AlControls(i).BackColor = Color.Gray
            Next
            'lyft-op to
            For i = 64 To 79
                AlControls(i).Text = ""
            Next
            'lyft-op.col
            For i = 80 To 95
                AlControls(i).BackColor = Color.Gray
            Next

            'stopp-orsak
            For i = 96 To 111
                AlControls(i).Text = ""
            Next

            'production time
            For i = 112 To 127
                ' These controls keep whatever visibility fill_dep_screen left them with.
                AlControls(i).Text = ""
            Next

            'Stop_time
            For i = 144 To 159
                AlControls(i).Text = ""
            Next

            'Quality
            For i = 160 To 175
                AlControls(i).Text = ""
            Next


            'Effective-Equipment
            For i = 176 To 191
                AlControls(i).Text = ""
            Next


            'No-Of-Cavities reduction
            For i = 192 To 207
                AlControls(i).Text = ""
            Next

            'error - last row Machine Priority
            'error
            For i = 208 To 223
                AlControls(i).Image = imgError
            Next

        Catch ex As Exception
            logg("Error empty_screen(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub empty_text_arrays()
        Try
            ' Clears only elements 0 to 3 of Texts; any element from index 4 on keeps its value.
            Array.Clear(Texts, 0, 4)

            Text_Name = ""

            ' Nothing sets both dates to the default value of their type.
            Start_date = Nothing
            Stop_date = Nothing

        Catch ex As Exception
            logg("Error in empty_texts_arrays(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
