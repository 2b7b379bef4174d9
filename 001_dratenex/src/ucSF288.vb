''' <summary>
''' A panel that asks the server how many cavities the last-selected tool and part number have and
''' shows that count in a translated info line. It then lets the operator enter how many cavities to
''' use through a numeric on-screen keyboard. OK stores the entry in used_cavities and closes the
''' hosting form, while Cancel sets both counts to -1 and closes it, so the caller reads the two
''' properties after the form shuts.
''' </summary>
Public Class ucSF288
    Private strPart_no As String

    Private Property part_no() As String
        Get
            part_no = strPart_no
        End Get
        Set(ByVal value As String)
            strPart_no = value
        End Set
    End Property

    ''' <summary>
    ''' Stays 0 until OK stores an entry and becomes -1 on Cancel.
    ''' </summary>
    Private iUsed_cavities As Integer = 0
    Public Property used_cavities() As Integer
        Get
            used_cavities = iUsed_cavities
        End Get
        Set(ByVal value As Integer)
            iUsed_cavities = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the server's cavity count and becomes -1 on Cancel.
    ''' </summary>
    Private iAvailable_cavities As Integer = 0
    Public Property available_cavities() As Integer
        Get
            available_cavities = iAvailable_cavities
        End Get
        Set(ByVal value As Integer)
            iAvailable_cavities = value
        End Set
    End Property

    Public Sub New(ByVal param_part_no As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        part_no = param_part_no
        translate_form()
        load_info_text()
    End Sub

    Private Sub translate_form()
        Try
            ' Any failure while fetching translations is swallowed, so the buttons keep their
            ' designer captions.
            btnCancel.Text = tlFensavo.Tl(484)
            btnOK.Text = tlFensavo.Tl(644)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub load_info_text()
        Dim strText As String = ""

        Try
            ' The request uses the global last-selected tool id and part number and returns a
            ' DataSet.
            Dim sd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf288)
            Dim recd As New FensavoReturnData
            sd.AddValue("tool_id", strlast_tool_id_selected)
            sd.AddValue("part_no", strLast_part_no_selected)
            recd = sd.Execute
            Dim ds As New DataSet
            ds = recd.GetReturnValue
            If ds_is_valid(ds) = True Then
                ' Only the first row of tblRes is read.
                iAvailable_cavities = ds.Tables("tblRes").Rows(0).Item("tool_cavities")
            End If
        Catch ex As Exception
            logg("Errors occurred in ucSF288, load_info_text, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Zero also covers an invalid or empty reply and a failed call, since the field keeps its
        ' starting value; the operator is warned but the panel still opens.
        If iAvailable_cavities = 0 Then
            MsgBox(tlFensavo.Tl(6043), MsgBoxStyle.Critical, tlFensavo.Tl(756))
        End If
        ' [X] becomes the count and [Y] a line break, so a count of 4 shows 4 with the text split
        ' over two lines.
        strText = tlFensavo.Tl(6042).Replace("[X]", iAvailable_cavities.ToString).Replace("[Y]", vbNewLine) ' Se inserirà fino a n cavità:
        lblInfo.Text = strText
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' -1 on both lets the caller tell a cancel apart from an OK with 0 entered.
        available_cavities = -1
        used_cavities = -1
        Me.ParentForm.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' A non-numeric entry shows a three-second message and leaves the panel open.
            If Not IsNumeric(txtCavities.Text) Then
                show_three_second_message(tlFensavo.Tl(1456), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If
            ' The text is converted implicitly with banker's rounding, so "2.5" gives 2 and "3.5"
            ' gives 4, while an overflowing value throws into the empty Catch and the panel stays
            ' open.
            used_cavities = txtCavities.Text

            Me.ParentForm.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtCavities_EditValueChanged(sender As Object, e As EventArgs) Handles txtCavities.EditValueChanged

    End Sub

    Private Sub txtCavities_Click(sender As Object, e As EventArgs) Handles txtCavities.Click
        Dim diK As New frmKeyboard
        Dim strRes As String
        Try
            diK.show_input_form(strRes, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(6044), 0, iAvailable_cavities, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' Any non-numeric result clears the box, so a later OK is rejected by the numeric
            ' check.
            If IsNumeric(strRes) Then
                txtCavities.Text = strRes
            Else
                txtCavities.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in ucSF288, txtCavities_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
