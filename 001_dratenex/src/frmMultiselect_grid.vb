''' <summary>
''' Stores the grid type and selection list given to the constructor, then starts a background
''' worker whose DoWork handler branches on that grid type and whose completion handler runs
''' afterwards.
''' </summary>
Public Class frmMultiselect_grid
    Dim ds As DataSet
    Dim grid_type As GridType
    Dim lstSelection As List(Of String)

    Public Enum GridType
        ProcessValue = 0
    End Enum
    Public Sub New(ByVal grid_type As GridType, ByVal lstSelection As List(Of String))

        InitializeComponent()

        Me.grid_type = grid_type
        Me.lstSelection = lstSelection


        ' RunWorkerAsync throws if the worker is already running, so IsBusy guards the start.
        If Not bgwLoad_data.IsBusy Then bgwLoad_data.RunWorkerAsync()
    End Sub

    Private Sub load_data() Handles bgwLoad_data.DoWork
        Try


            Select Case grid_type
                Case GridType.ProcessValue

            End Select


        Catch ex As Exception
            ' The exception is logged and swallowed, so RunWorkerCompleted sees no error from this
            ' handler.
            logg("exception in frmMultiselect_grid - load_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub show_data() Handles bgwLoad_data.RunWorkerCompleted

    End Sub
End Class
