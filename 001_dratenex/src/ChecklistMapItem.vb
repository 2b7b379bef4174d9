''' <summary>
''' Pairs a record number and question note with the value entered for it; the constructor copies
''' all three arguments into public fields.
''' </summary>
Public Class ChecklistMapItem
    Public Record_no As Integer
    Public Question_note As String
    Public Entered_Value As String
    Sub New(Record_no As Integer, Question_note As String, Entered_value As String)
        Me.Record_no = Record_no
        Me.Question_note = Question_note
        Me.Entered_Value = Entered_value
    End Sub
End Class
