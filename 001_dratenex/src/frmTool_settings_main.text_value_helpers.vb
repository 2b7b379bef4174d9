' Pairs display text with an underlying value or numeric Id, so list items show their text but
' compare equal to the raw value they stand for, such as a stored string or number.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Printing
Imports OpcLabs.EasyOpc.DataAccess
Imports Newtonsoft.Json
Imports DevExpress.Utils

Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

  Private Class TextToValue
    Public Text As String
    Public Value As String

    Public Sub New(Text As String, Value As String)
      Me.Text = Text
      Me.Value = Value
    End Sub

    ''' <summary>
    ''' Controls that show items through ToString display Text, while Equals matches on Value.
    ''' </summary>
    Public Overrides Function ToString() As String
      Return Text
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
      If obj Is Nothing Then Return False
      If TypeOf obj Is String Then
        Return obj.ToString = Value
      End If
      ' Any other object makes the cast throw, so its text is compared instead; an Integer 5
      ' equals an item whose Value is "5".
      Try
        Return CType(obj, TextToValue).Value = Value
      Catch ex As Exception
        Return obj.ToString = Value
      End Try
    End Function
  End Class

  Partial Private Class TextToId

    Public Overrides Function Equals(obj As Object) As Boolean
      If obj Is Nothing Then Return False
      If TypeOf obj Is TextToId Then Return CType(obj, TextToId).Id = Id
      Dim AsInt As Integer
      ' Any other object whose text parses as an integer matches by number, so "007" equals Id 7.
      If Integer.TryParse(obj.ToString, AsInt) Then
        Return AsInt = Id
      End If
      Try
        Return CType(obj, TextToId).Id = Id
      Catch ex As Exception
        Return False
      End Try
    End Function


  End Class


End Class
