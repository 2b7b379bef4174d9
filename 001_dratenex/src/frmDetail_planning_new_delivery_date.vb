' Lets the user pick a delivery date, preset to the earlier of the two dates given to the
' constructor and limited to today or later. The result goes back to the caller through two
' read-only properties. The caller constructs the form, shows it, and reads Selected and
' SelectedDate after it closes. SelectedDate holds a chosen value only when Selected is True,
' which only the OK button sets.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Public Class frmDetail_planning_new_delivery_date

#Region "Class variables"
    Private date1 As DateTime
    Private date2 As DateTime

    'Variables for sending back data
    Private _selectedDate As DateTime
    Public ReadOnly Property SelectedDate As DateTime
        Get
            Return _selectedDate
        End Get
    End Property

    Private _selected As Boolean
    Public ReadOnly Property Selected As Boolean
        Get
            Return _selected
        End Get
    End Property

#End Region

    Sub New(date1 As DateTime, date2 As DateTime)

        ' Detta anrop krävs av Windows Form Designer.
        InitializeComponent()

        ' Lägg till eventuell initieringskod efter InitializeComponent().
        Me.date1 = date1
        Me.date2 = date2

        _selected = False
        ' Nothing assigned to a DateTime gives DateTime.MinValue, so cancel or closing the window
        ' leaves that value here.
        _selectedDate = Nothing
    End Sub

    Private Sub frmDetail_planning_new_delivery_date_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Placera fönstret i mitten av dess owner
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        _selected = False
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        _selectedDate = ccDelivery_date.DateTime
        _selected = True
        Me.Close()
    End Sub

    Private Sub frmDetail_planning_new_delivery_date_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim selectedDate As DateTime
        ' Presets the earlier date: if date1 is the 3rd and date2 the 5th, the 3rd is shown; when
        ' they are equal, date2 is used.
        selectedDate = If(date1 < date2, date1, date2)

        ccDelivery_date.DateTime = selectedDate
        ' Today's date at midnight, so any time today is still allowed while earlier days are not.
        ccDelivery_date.MinValue = New DateTime(Now.Year, Now.Month, Now.Day)
    End Sub
End Class
