''' <summary>
''' Two stepper contracts. Items hold, validate and stringify a value, download data and react to
''' all step values by string key. Inputs raise enter, erase and clear-all events.
''' </summary>
Public Interface IFensavoStepperItem
    Event ReloadData()
    Property allowSkipStep As Boolean
    Function GetValue() As Object
    Sub SetValue(value As Object)
    Function ValueToString() As String
    Function ValidateValue() As Boolean
    Sub DownloadData()
    Sub DataDownloaded()
    Sub StepperItemValuesChanged(dictValues As Dictionary(Of String, Object))
End Interface

Public Interface IFensavoStepperInput
    Event EnterValue(value As String)
    Event EraseValue()
    Event ClearAll()

End Interface
