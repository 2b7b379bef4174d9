''' <summary>
''' Edits a report title and lets the user insert placeholder tags into it from a drop-down list.
''' The constructor stores two flags and then fills the list, and the list reads those flags to
''' decide whether the shift and tool tag pairs are offered. Picking an entry inserts its value at
''' the caret in the title box, then the list snaps back to its first entry so the same tag can be
''' chosen again. The title property reads and writes the text box directly. Exceptions in either
''' step are logged through logg and swallowed.
''' </summary>
Public Class ucReport_title_adder
    Public Property title() As String
        Get
            Return txtReport_title.Text
        End Get
        Set(ByVal value As String)
            txtReport_title.Text = value
        End Set
    End Property

    Private bolShowTools As Boolean
    Private bolShowShift As Boolean

    Public Sub New(ByVal showTools As Boolean, ByVal showShift As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bolShowTools = showTools
        bolShowShift = showShift

        ' This must run after the two flags are set above, because loadComboBox reads them; called
        ' earlier, the shift and tool tags would always be left out.
        Call loadComboBox()

    End Sub

    Private Sub loadComboBox()
        Try


            Me.cmbReport_add_tag.Name = "cmbReport_add_tag"
            Me.cmbReport_add_tag.Width = 18

            ' Index 0 is a neutral first entry, and the change handler resets to it after each
            ' insertion, so it must stay first in the list.
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("", "-"))

            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%now%>", tlFensavo.Tl(3364)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%department_from%>", tlFensavo.Tl(3794)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%department_to%>", tlFensavo.Tl(3795)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%zone_from%>", tlFensavo.Tl(3796)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%zone_to%>", tlFensavo.Tl(3797)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%category_from%>", tlFensavo.Tl(3799)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%category_to%>", tlFensavo.Tl(3798)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%machine_from%>", tlFensavo.Tl(3800)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%machine_to%>", tlFensavo.Tl(3801)))
            If bolShowShift = True Then
                Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%shift_from%>", tlFensavo.Tl(3803)))
                Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%shift_to%>", tlFensavo.Tl(3802)))
            End If
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%date_from%>", tlFensavo.Tl(3652)))
            Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%date_to%>", tlFensavo.Tl(3653)))
            If bolShowTools = True Then
                Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%tool_from%>", tlFensavo.Tl(3804)))
                Me.cmbReport_add_tag.Properties.Items.Add(New TextToValue("<%tool_to%>", tlFensavo.Tl(3805)))
            End If

            Me.cmbReport_add_tag.SelectedIndex = 0


        Catch ex As Exception
            logg("Exception in ucReport_title_adder - loadComboBox, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cmbReport_add_tag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbReport_add_tag.SelectedIndexChanged
        Dim text As String
        Dim cursorPosition As Integer
        Try

            If Me.cmbReport_add_tag.SelectedIndex <> -1 Then

                ' The selected item's value is inserted, not its displayed translated text.
                Dim value As String = CType(Me.cmbReport_add_tag.SelectedItem, TextToValue).value


                If txtReport_title IsNot Nothing Then

                    text = txtReport_title.Text

                    ' The insertion point is captured before Text is replaced. For example, with
                    ' the title "Report ", the caret at 7 and the value "<%now%>", the result is
                    ' "Report <%now%>", and the caret is then set to 7 + 7 = 14, just after the
                    ' tag.
                    cursorPosition = txtReport_title.SelectionStart

                    txtReport_title.Text = text.Insert(cursorPosition, value)

                    txtReport_title.Focus()

                    ' Sätt markörpositionen efter den infogade texten
                    txtReport_title.SelectionStart = cursorPosition + value.Length

                    ' Avmarkera texten
                    txtReport_title.SelectionLength = 0
                End If

                ' Return to the empty first item so the same tag can be picked again.
                If Me.cmbReport_add_tag.SelectedIndex > 0 Then
                    ' The reset raises this handler again with index 0, which fails this check, so
                    ' the reset does not repeat endlessly.
                    Me.cmbReport_add_tag.SelectedIndex = 0
                End If
            End If


        Catch ex As Exception
            logg("Exception in ucReport_title_adder - cmbReport_add_tag_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub
End Class
