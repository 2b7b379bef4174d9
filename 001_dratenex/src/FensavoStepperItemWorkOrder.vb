''' <summary>
''' Implementation of the Operator Work Order.
''' </summary>
Public Class FensavoStepperItemWorkOrder
    Inherits FensavoStepperItem

    ''' <summary>
    ''' Both caption and value go to the bottom content block, applied once GetStepProgressBarItem
    ''' creates the bar item.
    ''' </summary>
    Public Sub New()
        Caption = tlFensavo.Tl(2832)
        StepHeading = tlFensavo.Tl(6285)
        ValueText = " "
        CaptionPosition = TextPosition.Bottom
        ValuePosition = TextPosition.Bottom
        Name = "WorkOrder"
        Tag = "WorkOrder"
        CreateUC()
    End Sub
    ''' <summary>
    ''' No ValidateValue override here, so validation goes to the control's own ValidateValue. If
    ''' creating the control throws, ucStepperItem stays unset and the base ValidateValue returns
    ''' False.
    ''' </summary>
    Private Sub CreateUC()
        Try
            Dim ucItem = New ucFensavoStepperWorkOrder
            ucItem.Dock = DockStyle.Fill
            ucStepperItem = ucItem
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItemEmployee - CreateUC, message: " & ex.Message)
        End Try
    End Sub
End Class
