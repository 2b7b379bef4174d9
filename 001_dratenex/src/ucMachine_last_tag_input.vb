''' <summary>
''' Offers the same machine drop-down as the first-machine picker, but preselects the last entry in
''' the list. getMachines fills a private list from the web service, and the Load handler copies it
''' into the combo box, so getMachines must be called before the control loads. Value maps between
''' the selection and the machine number, so callers never deal with display text.
''' </summary>
Public Class ucMachine_last_tag_input

    Public Overrides Property Text As String
        Get
            Return lblLabel.Text
        End Get
        Set(value As String)
            lblLabel.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Gets the selected entry's ID or Nothing when there is no selection. Setting it selects the
    ''' first item with a matching ID and does nothing when no item matches.
    ''' </summary>
    Public Property Value As String
        Get
            Try
                If cbxCombobox.SelectedItem IsNot Nothing Then
                    Dim selectedValue As TextToID = CType(cbxCombobox.SelectedItem, TextToID)

                    If Not selectedValue Is Nothing Then
                        Return selectedValue.ID.ToString()
                    End If
                    Return Nothing
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
        Set(value As String)
            ' The loop variable is typed TextToID, so every item in the box must be a TextToID or
            ' the cast throws.
            For Each i As TextToID In cbxCombobox.Items
                If i.ID = value Then
                    cbxCombobox.SelectedItem = i
                    Exit For
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Holds display text and machine number; ToString returns Text so the combo box shows the
    ''' caption.
    ''' </summary>
    Private Class TextToID
        Public Text As String
        Public ID As String

        Public Sub New(ByVal Text As String, ByVal ID As String)
            Me.Text = Text
            Me.ID = ID
        End Sub

        Public Overrides Function toString() As String
            Return Text
        End Function

    End Class

    Private lstMachines As New List(Of TextToID)
    Public Sub getMachines()

        lstMachines.Clear()

        Dim ds As DataSet
        ds = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)

        If ds_is_valid(ds) Then

            For Each statusRow As DataRow In ds.Tables(0).Rows
                Dim text As String
                Dim value As String

                If Not IsDBNull(statusRow("object_description")) Then
                    Try
                        text = statusRow("object_description").ToString
                    Catch ex As Exception
                        text = Nothing
                    End Try
                Else
                    text = Nothing
                End If

                If Not IsDBNull(statusRow("object_no")) Then
                    Try
                        value = statusRow("object_no")
                    Catch ex As Exception
                        value = Nothing
                    End Try
                Else
                    value = Nothing
                End If

                ' Rows missing either column are dropped; object_no 7 with description Saw yields
                ' "7: Saw" with ID 7.
                If value Is Nothing Or text Is Nothing Then
                Else
                    lstMachines.Add(New TextToID(value + ": " + text, value))
                End If
            Next

        End If

    End Sub

    Private Sub ucDate_tag_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            For Each i As TextToID In lstMachines
                Me.cbxCombobox.Items.Add(i)
            Next

            ' An empty list gives index -1, which clears the selection without raising an
            ' exception; with three machines it selects index 2.
            Me.cbxCombobox.SelectedIndex = cbxCombobox.Items.Count - 1
        Catch ex As Exception
            logg("Exception in ucMachine_last_tag_input - Load, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
