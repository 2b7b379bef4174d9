''' <summary>
''' Builds a panel of typed input controls from marker tags embedded in a text and, on Ok, returns
''' the text with each tag replaced by the entered value. Setting Input runs a quick check for
''' matching opening and closing markers, and LoadTags must then be called before the control loads,
''' because the Load handler lays out whatever objects LoadTags created in tblpList. Ok validates
''' the inputs in list order, fills Output and raises OkPressed, while Cancel sets Output to Nothing
''' and raises CancelPressed.
''' </summary>
Public Class ucTag_input

#Region "Private variables"

    Dim strInput As String
    Dim strOutput As String
    ''' <summary>
    ''' Recomputed on each assignment to Input, and LoadTags does nothing while it is False.
    ''' </summary>
    Dim bolHasTags As Boolean = False
    ''' <summary>
    ''' Absolute row height, in pixels, for each tag control row in tblpList.
    ''' </summary>
    Dim intRowHeight As Integer = 30
    Dim lstTagInputs As New List(Of Tag_Input_SuperClass)

#End Region

#Region "Public Events"

    Public Event OkPressed(ByVal message As String)
    Public Event CancelPressed(ByVal message As String)

#End Region

#Region "Public Variables"

    Public ReadOnly Property Output As String
        Get
            Return strOutput
        End Get
    End Property

    Public Property Input As String
        Get
            Return strInput
        End Get
        Set(ByVal value As String)
            strInput = value
            ' Only detects that some opening and closing marker pair exists somewhere in the text.
            ' The real parsing and validation of the tags happens in LoadTags.
            bolHasTags = CheckForTags()
        End Set
    End Property

    Public ReadOnly Property HasTags As Boolean
        Get
            Return bolHasTags
        End Get
    End Property

#End Region

#Region "Public Functions"

    Public Sub LoadTags()
        If bolHasTags Then

            Dim intIndex As Integer = 0
            Dim intEndIndex As Integer = 0
            lstTagInputs.Clear()
            Dim strCurrentTag As String

            ' Scans left to right: find "<?", then the first "?>" after it, and cut out the span
            ' including both markers. For example, in "x<?d?Day?d?>y" the start is 1 and the end
            ' is 10, giving Substring(1, 11) = "<?d?Day?d?>".
            Do

                intIndex = getNextTagStart(intIndex)

                If intIndex <> -1 Then

                    intEndIndex = getNextTagEnd(intIndex)

                    ' IndexOf from a "<" position cannot return that same position, so this branch
                    ' fires when no "?>" follows the opening marker.
                    If intEndIndex <= intIndex Then
                        Throw New Exception(tlFensavo.Tl(270) & ". " & tlFensavo.Tl(595) & intIndex.ToString & " " & tlFensavo.Tl(1196) & strInput)
                    Else

                        strCurrentTag = strInput.Substring(intIndex, intEndIndex - intIndex + 2)

                        Dim tmpUC As Tag_Input_SuperClass = createTagInput(strCurrentTag)

                        ' Spans with an unknown or mismatched type letter yield Nothing and are
                        ' silently skipped. Repeated tags each get their own entry.
                        If tmpUC IsNot Nothing Then
                            tmpUC.initUserControl()
                            lstTagInputs.Add(tmpUC)
                        End If

                        ' Resuming at the "?" of "?>" lets the next search find the following
                        ' "<?".
                        intIndex = intEndIndex

                    End If
                End If
            Loop Until intIndex = -1

        End If
    End Sub

#End Region

#Region "Private Functions"

    Private Function createTagInput(ByVal tag As String) As Tag_Input_SuperClass
        Try

            If String.IsNullOrEmpty(tag) Then
                Return Nothing
            End If

            ' A tag shorter than 8 characters makes these Substring calls throw, so it is logged
            ' and Nothing is returned. Exactly 8, as in "<?d??d?>", gives an empty inner label.
            Dim strStartTag As String = tag.Substring(0, 4)
            Dim strEndTag As String = tag.Substring(tag.Length - 4, 4)
            Dim strInnerLabel As String = tag.Substring(4, (tag.Length - 8))

            ' Compares the "?x?" of the opening marker with that of the closing marker, so
            ' "<?d?...?t?>" is rejected.
            If strStartTag.Substring(1) <> strEndTag.Substring(0, 3) Then
                Return Nothing
            End If

            Select Case strStartTag
                Case "<?d?"
                    Return New Date_tag_input(tag, strInnerLabel)
                Case "<?t?"
                    Return New Time_tag_input(tag, strInnerLabel)
                Case "<?s?"
                    Return New String_tag_input(tag, strInnerLabel)
                Case "<?i?"
                    Return New Integer_tag_input(tag, strInnerLabel)
                Case "<?f?"
                    Return New Double_tag_input(tag, strInnerLabel)
                Case "<?b?"
                    Return New Boolean_tag_input(tag, strInnerLabel)
                Case "<?m?"
                    Return New Machine_first_tag_input(tag, strInnerLabel)
                Case "<?n?"
                    Return New Machine_last_tag_input(tag, strInnerLabel)
            End Select

        Catch ex As Exception
            logg("Exception in ucTag_input - getTagInput, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    Private Function getNextTagStart(ByVal index As Integer) As Integer
        Try
            ' Out-of-range or negative indexes return -1, which ends the LoadTags loop.
            If index < strInput.Length And index >= 0 Then

                Return strInput.IndexOf("<?", index)

            Else

                Return -1

            End If
        Catch ex As Exception
            logg("Exception in ucTag_input - getNextTagStart, message: " & ex.Message)
        End Try
        Return -1
    End Function

    Private Function getNextTagEnd(ByVal index As Integer) As Integer
        Try
            If index < strInput.Length And index >= 0 Then

                Return strInput.IndexOf("?>", index)

            Else

                Return -1

            End If
        Catch ex As Exception
            logg("Exception in ucTag_input - getNextTagEnd, message: " & ex.Message)
        End Try
        Return -1
    End Function

    Private Function CheckForTags() As Boolean
        Try

            If Not String.IsNullOrEmpty(strInput) Then

                ' Presence only: the markers need not be in order or belong to the same tag. Null
                ' or empty input returns False.
                If strInput.Contains("<?d?") And strInput.Contains("?d?>") Then

                    Return True

                ElseIf strInput.Contains("?t?>") And strInput.Contains("<?t?") Then

                    Return True

                ElseIf strInput.Contains("?s?>") And strInput.Contains("<?s?") Then

                    Return True

                ElseIf strInput.Contains("?i?>") And strInput.Contains("<?i?") Then

                    Return True

                ElseIf strInput.Contains("?f?>") And strInput.Contains("<?f?") Then

                    Return True

                ElseIf strInput.Contains("?b?>") And strInput.Contains("<?b?") Then

                    Return True
                ElseIf strInput.Contains("?m?>") And strInput.Contains("<?m?") Then

                    Return True

                ElseIf strInput.Contains("?n?>") And strInput.Contains("<?n?") Then

                    Return True


                End If

            End If

        Catch ex As Exception
            logg("Exception in frmTag_input - CheckForTags, message: " & ex.Message)
        End Try

        Return False
    End Function

#End Region

#Region "Event Handlers"

    Private Sub ucTag_input_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ' Reached when LoadTags was not called, found nothing usable, or HasTags was False.
            If lstTagInputs.Count = 0 Then
                MsgBox(tlFensavo.Tl(1729) + ".")
            Else

                ' One row more than there are controls. Only the used rows get an absolute style.
                tblpList.RowCount = lstTagInputs.Count + 1
                tblpList.RowStyles.Clear()

                For i As Integer = 0 To lstTagInputs.Count - 1
                    tblpList.RowStyles.Add(New RowStyle(SizeType.Absolute, intRowHeight))
                    tblpList.Controls.Add(lstTagInputs(i).getUserControl, 0, i)

                Next
            End If

            translate()
        Catch ex As Exception
            logg("Exception in ucTag_input - Load, message: " & ex.Message)
        End Try

    End Sub

    Private Sub translate()
        btnCancel.Text = tlFensavo.Tl(484)
        btnOk.Text = "Ok"
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            ' Output is preset to the untouched input, so it keeps that value when validation
            ' fails and no event is raised.
            strOutput = strInput

            If validateInput() Then
                strOutput = strInput
                replaceTagsInOutput()
                RaiseEvent OkPressed("Ok")
            End If

        Catch ex As Exception
            logg("Exception in ucTag_input - btnOk_Click, message: " & ex.Message)
            strOutput = Nothing
        End Try
    End Sub

    Private Function validateInput() As Boolean
        ' Stops at the first failing input and highlights only that one.
        For Each t As Tag_Input_SuperClass In lstTagInputs
            If Not t.Validate() Then
                t.highlight()
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub replaceTagsInOutput()
        For Each t As Tag_Input_SuperClass In lstTagInputs
            ' String.Replace swaps every occurrence, so with duplicate tags the first entry's text
            ' fills all of them and later entries find nothing left to replace.
            strOutput = strOutput.Replace(t.getTag, t.getText)
        Next
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Nothing signals to the caller that no substituted text exists.
        strOutput = Nothing
        RaiseEvent CancelPressed("Cancel")
    End Sub

#End Region

End Class
