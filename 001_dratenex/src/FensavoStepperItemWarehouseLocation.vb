''' <summary>
''' Sets up the warehouse location step of a stepper: the caption and heading come from the
''' translation lookup and are placed below the step, the name and tag share one key, and the
''' constructor finishes by building a fill-docked user control as the step's content, logging any
''' failure instead of throwing.
''' </summary>
Public Class FensavoStepperItemWarehouseLocation
    Inherits FensavoStepperItem


    Public Sub New()
        Caption = tlFensavo.Tl(2832)
        StepHeading = tlFensavo.Tl(6285)
        ValueText = " "
        CaptionPosition = TextPosition.Bottom
        ValuePosition = TextPosition.Bottom
        Name = "WarehouseLocation"
        Tag = "WarehouseLocation"
        CreateUC()

    End Sub

    Private Sub CreateUC()
        Try
            Dim ucStepperItemWarehouseLocation As New ucFensavoStepperItemWarehouseLocation
            ucStepperItemWarehouseLocation.Dock = DockStyle.Fill
            Me.ucStepperItem = ucStepperItemWarehouseLocation
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItemEmployee - CreateUC, message: " & ex.Message)
        End Try
    End Sub

End Class
