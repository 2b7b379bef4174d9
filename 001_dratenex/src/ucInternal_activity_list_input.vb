Public Class ucInternal_activity_list_input
    ' control which gives a user input possibility base don a list of values e.g. yes / no...

    Event ExitPressed()
    Event UpPressed()
    Event DownPressed()
    Event DetailedInformationPressed()
    Event ClearPressed()
    Event InputPressed(input As String)

    Private Clicked As Boolean = False

    Private currently_loaded_list As Integer = -1
    Public Initialized As Boolean = False
    Private DisableListEvent As Boolean = False
    Private InputPressedFlag As Boolean = False
    Private strEntered_value As String = ""

    Public Property entered_value As String
        Get
            Return (strEntered_value)
        End Get
        Set(value As String)
            ' when a new value is set, we need to highlight onto which one, to select accordingly
            DisableListEvent = True
            strEntered_value = value
            ' DisableListEvent is raised around this so moving the highlight from code never
            ' raises InputPressed back to the host.
            lbxList.SelectedItem = value
            DisableListEvent = False
        End Set
    End Property


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Property Editable As Boolean
        ' can the user enter a value or not
        Get
            Return lbxList.Enabled
        End Get
        Set(value As Boolean)
            lbxList.Enabled = value
        End Set
    End Property
    Public ReadOnly Property ListLoaded As Boolean
        ' has a list loaded been defined
        Get
            ' -1 means no list is loaded.
            If currently_loaded_list = -1 Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property
    ''' <summary>
    ''' Only the entered value is cleared; the list items stay.
    ''' </summary>
    Public Sub ClearListValues()
        ' cleat entered values and clear the list
        ' list will be cleared when the SetListValue with null will be performed
        entered_value = Nothing
    End Sub
    Public Sub SetListValues(ByRef lstValues As List(Of ListValue), list As Integer)
        ' set the usage list which will be shown in the list button
        If list <> currently_loaded_list Then

            currently_loaded_list = list
            lbxList.Items.Clear()

            If lstValues Is Nothing Then
                ' A Nothing list leaves the box empty and resets to -1, so ListLoaded is False and
                ' the next call reloads.
                currently_loaded_list = -1
                Exit Sub
            End If

            DisableListEvent = True
            For Each Item In lstValues
                lbxList.Items.Add(Item)
            Next
            lbxList.SelectedItem = entered_value            ' keep the selected value if possible in the new list (in case the input pressed occured before the initialisation was properly put into place)
            DisableListEvent = False

        End If
        ' This clears the highlight on every call, even when the list did not change; the change
        ' handler ignores it because nothing is selected.
        lbxList.SelectedIndex = -1
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        ' the user has clicked on up

        RaiseEvent UpPressed()

    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        ' the user has clicked on down

        RaiseEvent DownPressed()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' the user wants to exit

        ' send message to the parent form, and wait for form finish event

        RaiseEvent ExitPressed()

    End Sub


    Private Sub ucInternal_activities_yes_no_pad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()

    End Sub
    Private Sub translate_form()
        btnExit.Text = tlFensavo.Tl(428)
        btnDisplay_details.Text = tlFensavo.Tl(4163)

    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        ' the user wants to see the details of the entered value information

        RaiseEvent DetailedInformationPressed()
    End Sub

    Private Sub lbxList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxList.SelectedIndexChanged
        ' put a change

        If Editable And Initialized And Not DisableListEvent Then


            If Not lbxList.SelectedItem Is Nothing Then
                ' Something is selected
                ' Ensure its the correct type
                If TypeOf lbxList.SelectedItem Is ListValue Then
                    InputPressedFlag = True
                    entered_value = CType(lbxList.SelectedItem, ListValue).Value
                    ' For every pick, hosts get ClearPressed before InputPressed.
                    RaiseEvent ClearPressed()
                    RaiseEvent InputPressed(CType(lbxList.SelectedItem, ListValue).Value)

                    ' Clicked is only reset here, so a tap that does not change the selection
                    ' stays pending until the next change.
                    If Clicked Then             ' manage the behaviour of down going next automatically after the value has been clicked - only usefull when there is only one value to choose from the list (back saw activity)
                        Clicked = False
                        RaiseEvent DownPressed()
                    End If
                End If
            End If
        End If


    End Sub

    Private Sub lbxList_Click(sender As Object, e As EventArgs) Handles lbxList.Click
        Clicked = True
    End Sub
End Class
