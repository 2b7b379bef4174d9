''' <summary>
''' A touch input pad that turns button presses into events for its host form. Yes opens a
''' scan-folder dialog and, if a file is chosen, raises clear, file-loaded, yes-input and down in
''' that order. No raises clear, the no input, a deviation and then down. The host must set
''' ScanFolder before Yes is pressed, and Editable locks the answer buttons.
''' </summary>
Public Class ucInternal_activities_file_scan_input


    ''' <summary>
    ''' The values sent through InputPressed for Yes and No, "1" and "0" unless the constructor is
    ''' given others.
    ''' </summary>
    Dim strYes_input As String
    Dim strNo_input As String

    Public ScanFolder As String

    Public Event DeviationPressed()
    Public Event ExitPressed()
    Public Event UpPressed()
    Public Event DownPressed()
    Public Event ClearPressed()
    Public Event InputPressed(input As String)

    Public Event FileLoaded(file As Byte(), filePath As String)
    Public Event DetailedInformationPressed()

    Private bolEditable As Boolean = True
    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value

            ' Up, Down, Exit and details stay enabled, so navigation still works while answers are
            ' locked.
            btnYes.Enabled = bolEditable
            btnNo.Enabled = bolEditable
            btnDeviation.Enabled = bolEditable
        End Set
    End Property


    Sub New(Optional strYes_input As String = "1", Optional strNo_input As String = "0")

        ' Dit aanroep is vereist voor die Windows Form-ontwerper.
        InitializeComponent()

        ' Voeg enige initialisatie toe nadat die InitializeComponent() aanroep is.
        Me.strYes_input = strYes_input
        Me.strNo_input = strNo_input

    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        'check if folderexists
        Dim check As Boolean
        ' Any exception from the existence check counts as a missing folder, so the warning is
        ' shown instead of the dialog.
        Try
            check = My.Computer.FileSystem.DirectoryExists(ScanFolder)
        Catch ex As Exception
            check = False
        End Try

        If check = False Then

            JalvonorBoxTouch(tlFensavo.Tl(4301) & " " & ScanFolder, frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(4302), -1, Nothing)
            Exit Sub
        End If




        Dim frmTemp As New frmInternal_activities_scan_folder(ScanFolder)

        frmTemp.ShowDialog()


        'the get file 

        If frmTemp.FoundFile IsNot Nothing Then

            ' Clearing comes first, so the loaded file and the yes input land on an emptied entry
            ' before Down moves on.
            RaiseEvent ClearPressed()

            'Load
            RaiseEvent FileLoaded(frmTemp.FoundFile, frmTemp.FoundFilePath)

            RaiseEvent InputPressed(strYes_input)

            RaiseEvent DownPressed()

        End If


    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        RaiseEvent ClearPressed()
        RaiseEvent InputPressed(strNo_input)

        ' The deviation is raised after the no input and before moving down.
        RaiseEvent DeviationPressed()
        RaiseEvent DownPressed()
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent UpPressed()

    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent DownPressed()

    End Sub

    Private Sub btnDeviation_Click(sender As Object, e As EventArgs) Handles btnDeviation.Click
        RaiseEvent DeviationPressed()

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()

    End Sub


    Private Sub ucInternal_activities_yes_no_pad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
    End Sub

    ''' <summary>
    ''' Captions come from translation lookups on Load, not from the designer.
    ''' </summary>
    Private Sub translate_form()
        btnDeviation.Text = tlFensavo.Tl(2267)
        btnExit.Text = tlFensavo.Tl(428)
        btnDisplay_details.Text = tlFensavo.Tl(4163)
    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        RaiseEvent DetailedInformationPressed()

    End Sub
End Class
