' Reports scrap for each loaded card by walking r_cardno and its parallel arrays (r_insatser,
' r_cavity_reduction, r_part_no, r_part_description) by the same index, with one web-service call
' per card. The returned summary starts with a translated header line and then gets one line per
' card, either the part reported or a marked failure line.
Imports dratenex.modShared

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Execute Scrap SF97 VBT order op 3"

    Public Function make_sf97_scrap(ByVal scrap_reason As String, ByVal scrap_quantity As Double, Optional ByVal strNote As String = "") As String
        'this function reports Scrap on VBT type of order, op 3
        Dim i As Integer = +0
        Dim q_time As Date
        Dim q_cardno As String
        Dim q_scrap_reason As String
        Dim q_note As String
        Dim q_qty_scrap As Double
        Dim strScrap_done_operation As String = ""
        Dim result As String
        Dim str_rows As String = ""

        Try

            str_rows = tlFensavo.Tl(4833) & vbCrLf
            ' Cards left as Nothing are skipped, so the arrays may have gaps.
            Do While i <= UBound(r_cardno)

                If Not IsNothing(r_cardno(i)) Then
                    q_time = CDate(Now.ToString)
                    q_cardno = r_cardno(i)
                    q_scrap_reason = scrap_reason
                    q_note = CStr(IIf(Len(strNote) = 0, "Scrap reported by SF97, scrap by cycle qty.", strNote))
                    ' The cycle quantity is multiplied by the card's r_insatser minus
                    ' r_cavity_reduction, so 2 with 4 and 1 gives 6.
                    q_qty_scrap = CDbl(CStr(CDbl(Replace(CStr(scrap_quantity), ",", ".")) * (r_insatser(i) - r_cavity_reduction(i))))
                    strScrap_done_operation = q_qty_scrap & " st av " & r_part_no(i) & Space(3) & r_part_description(i) & vbCrLf
                    result = UCase(objws.fensavo_receive_scrap_2_3_H(StrCompany_id, StrCompany_key, strMachine_id, CStr(q_time), q_cardno, q_scrap_reason, q_qty_scrap, q_note, StrEmployee))
                    ' The reply is upper-cased before this check, so any casing of OK counts as
                    ' success.
                    If result = "OK" Then
                        str_rows = str_rows & strScrap_done_operation
                    Else
                        str_rows = str_rows & "*** " & tlFensavo.Tl(4832) & " " & q_cardno & vbCrLf
                    End If

                End If

                i += 1

            Loop

        Catch ex As Exception
            logg("Errors occurred in make_sf97_scrap, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Any exception keeps the rows for cards already reported and adds an error line.
            str_rows = str_rows & "*** " & ex.Message & vbCrLf
        End Try

        Return str_rows
    End Function
#End Region

    ''' <summary>
    ''' Truncates or right-pads to exactly totalLength characters, so "AB" with 4 and "." gives
    ''' "AB.." and "ABCDE" with 3 gives "ABC".
    ''' </summary>
    Public Function FixedLengthString(ByVal value As String, ByVal totalLength As Integer, ByVal padding As Char) As String
        If value.Length > totalLength Then
            Return value.Substring(0, totalLength)
        Else
            Return value.PadRight(totalLength, padding)
        End If
    End Function

End Class
