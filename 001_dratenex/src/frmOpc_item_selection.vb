''' <summary>
''' A dialog where the user picks one process value for the machine whose id is passed to the
''' constructor. When the form is first shown, it fills the combo box from a web service call. The
''' list starts with "&lt;Ingen&gt;" (Id -1), followed by every row with a non-null mapped_name,
''' keyed by record_no. OK copies the chosen item's Id into Selected_Id and sets Selected to True.
''' The caller reads both fields after the form closes.
''' </summary>
Public Class frmOpc_item_selection
    ''' <summary>
    ''' Stays False after Cancel, an empty result or a failed OK, so the caller can ignore
    ''' Selected_Id.
    ''' </summary>
    Public Selected As Boolean = False
    Private strMachine_id As String
    Public Selected_Id As Integer
    Public Sub New(strMachine_id As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.strMachine_id = strMachine_id
    End Sub

    Private Sub frmOpc_item_selection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Selected = False
        Me.Close()
    End Sub

    ' visa värden i cbeOpc_item
    Private Sub frmOpc_item_selection_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            Dim ds As DataSet
            ds = objws.fensavo_get_process_values_3_0(StrCompany_id, StrCompany_key, strMachine_id)
            If ds_is_valid(ds) = True Then
                With cbeOpc_item
                    With .Properties.Items
                        .Clear()
                        .BeginUpdate()
                        Try
                            ' The placeholder is always at index 0, so the later SelectedIndex = 0
                            ' preselects "<Ingen>" and OK then returns -1.
                            .Add(New TextToId("<Ingen>", -1))
                            Dim row As DataRow
                            For Each row In ds.Tables(0).Rows
                                If IsDBNull(row("mapped_name")) = False Then
                                    ' For example, a row with mapped_name "Temp" and record_no 12
                                    ' becomes the item "Temp" with Id 12.
                                    .Add(New TextToId(CStr(row.Item("mapped_name")), CInt(row.Item("record_no"))))
                                End If
                            Next
                        Finally
                            .EndUpdate()
                        End Try
                    End With
                    .SelectedIndex = 0
                End With
            Else
                MsgBox("Maskinen har inga OPC-värden.", MsgBoxStyle.Exclamation, "OPC-Värde")
                Selected = False
                ' Closing here means Selected is still False for the caller.
                Me.Close()
            End If
        Catch ex As Exception
            ' The exception is only logged and the form stays open with whatever was added.
            logg("Exception in frmOpc_item_selection - Shown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            ' If nothing is selected, the cast gives Nothing and reading Id throws, so Selected
            ' stays False and the form stays open.
            Selected_Id = CType(cbeOpc_item.SelectedItem, TextToId).Id
            Selected = True
            Me.Close()
        Catch ex As Exception
            Selected = False
            logg("Exception in frmOpc_item_selection - btnOk_Click, message: " & ex.Message)
        End Try

    End Sub

    ' Intern class
    Private Class TextToId
        Public Text As String
        Public Id As Integer
        Sub New(Text As String, Id As Integer)
            Me.Text = Text
            Me.Id = Id
        End Sub

        ''' <summary>
        ''' The combo box displays this text, while Id travels with the item.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class


End Class
