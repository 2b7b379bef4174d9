''' <summary>
''' Implementation of the quantity report.
''' </summary>
Public Class FensavoStepperItemReportQuantity
    Inherits FensavoStepperItem

    Public Sub New()
        Caption = tlFensavo.Tl(574)
        StepHeading = tlFensavo.Tl(4060)
        ValueText = " "
        CaptionPosition = TextPosition.Bottom
        ValuePosition = TextPosition.Bottom
        Name = "Quantity"
        Tag = "Quantity"
        CreateUC()
    End Sub
    Private Sub CreateUC()
        Try
            Dim ucItem = New ucFensavoStepperItemQuantity
            ucItem.Dock = DockStyle.Fill
            ucStepperItem = ucItem
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItemEmployee - CreateUC, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the quantity entered in the control against the machine's manual limit. The machine
    ''' comes from the "Machine" entry in dictValues, which UpdateStepperItemValues fills with
    ''' earlier steps' values. Its touch parameters are loaded synchronously through dmDataManager,
    ''' and False is returned on any exception after logging it.
    ''' </summary>
    Public Overrides Function ValidateValue() As Boolean

        Dim bolRet As Boolean = False
        Try
            Dim dblQuantity As Double = ucStepperItem.GetValue

            Dim strMachine As String
            ' If no "Machine" entry was passed in, strMachine is never assigned before it goes
            ' into the lookup.
            If dictValues.ContainsKey("Machine") Then
                strMachine = dictValues("Machine")
            End If

            Dim dict As New Dictionary(Of String, String)
            dict.Add("machine_id", strMachine)

            Dim dd = New clsDataDescriptor(clsData.enmDataType.MachineSpecificTouchParameters, False, dict)

            Dim ds As DataSet = dmDataManager.loadSynchronusData(dd)

            ' If no parameter row comes back, the result stays False and no message is shown.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim intMaxQty As Integer = ds.Tables(0).Rows(0)("max_manual_qty")

                ' Negative quantities count by their size. Example with max_manual_qty 50: -30
                ' passes, 0 fails, and 60 fails with the message showing 50 in place of "[x]".
                If dblQuantity <> 0 AndAlso Math.Abs(dblQuantity) <= intMaxQty Then
                    bolRet = True
                Else
                    MsgBox(tlFensavo.Tl(5972).Replace("[x]", intMaxQty.ToString), MsgBoxStyle.Exclamation, "Fensavo")
                End If
            End If

        Catch ex As Exception
            logg("Exception occured in FensavoStepperItemEmployee - CreateUC, message: " & ex.Message)
        End Try
        Return bolRet
    End Function

End Class
