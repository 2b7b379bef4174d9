' Code-behind for the pallet flag panel. The focus handlers record in strFokus which quantity box
' was last entered, and the cancel button hides the tab. make_SF109_pallet_print snapshots three
' rows of production, scrap and good quantities, prints row one, then prints rows two and three by
' copying each into the row-one boxes, and finally puts all boxes back as entered.
' SF140_date_array_is_valid reports whether dtSF140_dates holds at least one date whose text
' differs from two fixed values.
Imports Bugsnag

Imports Newtonsoft

Imports Advantech.Adam

Imports dorvario
Imports eltevik

Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.UA.DataAccess

Imports MQTTnet
Imports MQTTnet.Client
Imports MQTTnet.Client.Options

Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmetouch
  Inherits DevExpress.XtraEditors.XtraForm


#Region "Declarations"


  ''' <summary>
  ''' Only read by SF140_date_array_is_valid. When it is Nothing, that function logs the error and
  ''' returns False.
  ''' </summary>
  Private dtSF140_dates As DateTime()


  ''' <summary>
  ''' Set back to False at the end of every completed make_SF109_pallet_print.
  ''' </summary>
  Private bolSF109_batch_answered As Boolean
  ''' <summary>
  ''' Gates the second and third prints and the tab closing. It is set back to True after every
  ''' call, so it can only suppress those steps within one pass.
  ''' </summary>
  Private bolSF109_ok_to_proceed_next_print As Boolean



  ''' <summary>
  ''' The value "active" selects which status check decides whether the tab closes after printing.
  ''' </summary>
  Private special_function109_status As String

#End Region


#Region "SFids"


  Private Sub btnPallet_flag_cancel_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_cancel.Click
    show_tab(False)
  End Sub

  ''' <summary>
  ''' Each focus handler stores its own fixed label in the shared strFokus, so the last box entered
  ''' wins.
  ''' </summary>
  Private Sub txtPallet_flag_prod_qty_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty.GotFocus
    strFokus = "Pallet flag prod_qty"
  End Sub

  Private Sub txtPallet_flag_prod_qty_2_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty_2.GotFocus
    strFokus = "Pallet flag prod_qty_2"
  End Sub

  Private Sub txtPallet_flag_prod_qty_3_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty_3.GotFocus
    strFokus = "Pallet flag prod_qty_3"
  End Sub

  Private Sub txtPallet_flag_good_qty_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_good_qty.GotFocus
    strFokus = "Pallet flag good_qty"
  End Sub

  Private Sub txtPallet_flag_good_qty_2_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_good_qty_2.GotFocus
    strFokus = "Pallet flag good_qty_2"
  End Sub

  Private Sub txtPallet_flag_good_qty_3_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_good_qty_3.GotFocus
    strFokus = "Pallet flag good_qty_3"
  End Sub


  Private Sub txtPallet_flag_scrap_qty_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty.GotFocus
    strFokus = "Pallet flag scrap qty"
  End Sub

  Private Sub txtPallet_flag_scrap_qty_2_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty_2.GotFocus
    strFokus = "Pallet flag scrap qty_2"
  End Sub

  Private Sub txtPallet_flag_scrap_qty_3_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty_3.GotFocus
    strFokus = "Pallet flag scrap qty_3"
  End Sub

  Private Sub txtPallet_flag_good_machine_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_flag_good_machine_responsible.GotFocus
    strFokus = "Pallet flag good machine"
  End Sub

  Private Sub make_SF109_pallet_print()

    ' The whole print sequence, including the text box updates, runs under this lock, so it cannot
    ' interleave with other code that locks ReadRunningOrderSyncLock.
    SyncLock ReadRunningOrderSyncLock

      ' Indexes 1 to 3 hold rows one to three. Index 0 and 4 stay unused.
      Dim ean_10(4) As String
      Dim ean_11(4) As String
      Dim ean_12(4) As String

      ' Each step writes a marker here, so the catch log shows how far the method got before an
      ' exception.
      Dim progress As String = ""
      Dim tmp_insatser As Integer


      Try

        progress = "1"
        ean_10(1) = txtPallet_flag_prod_qty.Text
        ean_10(2) = txtPallet_flag_prod_qty_2.Text
        ean_10(3) = txtPallet_flag_prod_qty_3.Text

        progress = "2"
        ean_11(1) = txtPallet_flag_scrap_qty.Text
        ean_11(2) = txtPallet_flag_scrap_qty_2.Text
        ean_11(3) = txtPallet_flag_scrap_qty_3.Text

        progress = "3"
        ean_12(1) = txtPallet_flag_good_qty.Text
        ean_12(2) = txtPallet_flag_good_qty_2.Text
        ean_12(3) = txtPallet_flag_good_qty_3.Text

        ' Row one is printed from the boxes as entered. Later prints call the handler directly
        ' with Nothing arguments.
        btnPallet_flag_print.PerformClick()

        btnPallet_flag_print.Enabled = True

        progress = "4"
        ' Both arrays need an element at index 1. If either is too short, tmp_insatser stays 0 and
        ' no extra prints happen. If either is Nothing, UBound throws and the catch block logs it.
        If UBound(r_insatser) > 0 And UBound(r_cavity_reduction) > 0 Then
          progress = "5"
          ' For example, 4 inserts minus 1 cavity reduction gives 3.
          tmp_insatser = r_insatser(1) - r_cavity_reduction(1)
          progress = "6"
        Else
          logg("r_insatser lenght = " & r_insatser.Length.ToString & ", r_cavity_reduction =" & r_cavity_reduction.Length.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        progress = "7"
        ' A count of 2 or 3 prints row two, and a count of 3 then also prints row three. Any other
        ' count prints row one only.
        If (tmp_insatser = 2 Or tmp_insatser = 3) AndAlso bolSF109_ok_to_proceed_next_print = True Then
          txtPallet_flag_prod_qty.Text = ean_10(2)
          txtPallet_flag_scrap_qty.Text = ean_11(2)
          txtPallet_flag_good_qty.Text = ean_12(2)

          btnPallet_flag_print_Click(Nothing, Nothing)

          btnPallet_flag_print.Enabled = True
        End If

        If tmp_insatser = 3 AndAlso bolSF109_ok_to_proceed_next_print = True Then

          txtPallet_flag_prod_qty.Text = txtPallet_flag_prod_qty_3.Text
          txtPallet_flag_scrap_qty.Text = txtPallet_flag_scrap_qty_3.Text
          txtPallet_flag_good_qty.Text = txtPallet_flag_good_qty_3.Text

          btnPallet_flag_print_Click(Nothing, Nothing)

          btnPallet_flag_print.Enabled = True

        End If


        ' All three rows are restored from the snapshot, so the boxes show what was entered even
        ' though the row-one boxes were overwritten for the extra prints.
        txtPallet_flag_prod_qty.Text = ean_10(1)
        txtPallet_flag_scrap_qty.Text = ean_11(1)
        txtPallet_flag_good_qty.Text = ean_12(1)

        txtPallet_flag_prod_qty_2.Text = ean_10(2)
        txtPallet_flag_scrap_qty_2.Text = ean_11(2)
        txtPallet_flag_good_qty_2.Text = ean_12(2)

        txtPallet_flag_prod_qty_3.Text = ean_10(3)
        txtPallet_flag_scrap_qty_3.Text = ean_11(3)
        txtPallet_flag_good_qty_3.Text = ean_12(3)

        txtPallet_flag_good_machine_responsible.Text = ""



        bolSF109_batch_answered = False ' set false

      Catch ex As Exception
        logg("Errors occurred in make_SF8_pallet_print, message : " & ex.Message & vbNewLine & "Progress : " & progress & vbNewLine &
             "Isnothing(r_insatser) [" & IsNothing(r_insatser).ToString & "], IsNothing(r_cavity_reduction) [" & IsNothing(r_cavity_reduction).ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
      End Try





      ' This runs outside the Try block, so the tab can still close after a logged error.
      If bolSF109_ok_to_proceed_next_print = True And special_function109_status = "active" Then

        If special_function13_status = "" Then
          show_tab(False)
        End If

      Else
        If special_function109_status = "" Then
          show_tab(False)
        End If
      End If

      ' Set back to True so the next call starts with the extra prints enabled.
      bolSF109_ok_to_proceed_next_print = True ' reset

    End SyncLock

  End Sub

  Private Function SF140_date_array_is_valid() As Boolean
    Try

      logg("SF140_date_array_is_valid entered ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")

      ' An empty array skips the loop and returns False.
      For Each d In dtSF140_dates
        logg("SF140_date_array_is_valid entered, running for each loop with date [" & d.ToString & "].", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        ' The comparison is made on the date text as formatted by the current culture, so the two
        ' values are excluded only when they format exactly like these strings. The first date
        ' that passes ends the search with True.
        If IsDate(d) = True AndAlso d.ToString <> "0001-01-01 00:00:00" And d.ToString <> "3999-01-01 00:00:00" Then
          logg("SF140_date_array_is_valid entered, returning TRUE ....", Nothing, "yyyy-MM-dd HH:mm:ss", "")
          Return True
        End If
      Next

    Catch ex As Exception
      logg("Errors occurred in SF140_date_array_is_valid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try

    logg("SF140_date_array_is_valid entered, returning FALSE ....", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    Return False

  End Function

#End Region


End Class
