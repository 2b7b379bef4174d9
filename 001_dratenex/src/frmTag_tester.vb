' Dialog that finds every <%...%> tag in a text, gives each tag a ucTag_tester editor, and on OK
' puts the entered values into the text. The caller passes the text and title to the constructor.
' When the form is shown, getTags collects the tags and loadTagTesters stacks their editors in the
' scroll panel, so the list is filled before layout. containTags can be called beforehand to ask
' whether any tag other than <%company_id%> exists. After Close the caller reads Ok and, if it is
' True, Output.
Imports DevExpress.XtraEditors

Public Class frmTag_tester
    Inherits XtraForm

    ''' <summary>
    ''' Source text; btnOk_Click rewrites it as values are substituted.
    ''' </summary>
    Private strInput As String
    Private strOutput As String
    ''' <summary>
    ''' False until OK completes, so closing the window any other way reports no result.
    ''' </summary>
    Private bolOk As Boolean
    Private lstTag_tester As List(Of ucTag_tester) = New List(Of ucTag_tester)

    Public ReadOnly Property Ok As Boolean
        Get
            Return Me.bolOk
        End Get
    End Property

    ''' <summary>
    ''' Nothing unless OK completed.
    ''' </summary>
    Public ReadOnly Property Output As String
        Get
            Return Me.strOutput
        End Get
    End Property

    Public Sub New(ByVal strInput As String, ByVal strTitle As String)
        MyBase.New
        InitializeComponent

        ' The input is kept as written; only the entered tags are replaced in the output. The
        ' company_id tag is recognised in any case.
        Me.strInput = strInput
        Me.Text = strTitle
    End Sub

    Public Sub getTags()
        Dim index As Integer

        ' Scanning begins at 0, and each pass resumes at the end marker just found. A -1 from
        ' either helper ends the loop.
        Do
            index = Me.getNextTagStart(index)
            If index <> -1 Then
                Dim indexE As Integer = Me.getNextTagEnd(index)
                ' A missing %> gives -1, which is not above index, so an unterminated tag aborts
                ' with an exception carrying the position and the text.
                If indexE <= index Then
                    Throw New System.Exception(tlFensavo.Tl(270) & ". " & tlFensavo.Tl(595) & index.ToString & " " & tlFensavo.Tl(1196) & Me.strInput)
                Else
                    ' Adding 2 to the length includes the %> marker: for "x<%a%>", index 1 and
                    ' indexE 4 give "<%a%>".
                    Dim strTag As String = Me.strInput.Substring(index, indexE - index + 2)

                    ' The company tag is skipped regardless of case and gets no editor.
                    If strTag.ToLower <> "<%company_id%>" Then
                        Dim objData As ucTag_tester = New ucTag_tester(strTag)
                        If Not (objData Is Nothing) Then
                            Me.lstTag_tester.Add(objData)
                        End If
                    End If

                    ' The next start search begins at the % of the end marker.
                    index = indexE
                End If
            End If
        Loop Until index = -1
    End Sub

    Private Function getNextTagStart(ByVal index As Integer) As Integer
        Dim value As Integer

        Try
            ' The range check keeps IndexOf from throwing for -1 or an index past the end. A
            ' Nothing input throws on Length and is logged, which also yields -1.
            If (index < Me.strInput.Length And index >= 0) Then
                value = Me.strInput.IndexOf("<%", index)
            Else
                value = -1
            End If
        Catch ex As Exception
            logg("Exception in ucTag_input - getNextTagStart, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            value = -1
        End Try

        Return value
    End Function

    Private Function getNextTagEnd(ByVal index As Integer) As Integer
        Dim value As Integer

        Try
            If (index < Me.strInput.Length And index >= 0) Then
                value = Me.strInput.IndexOf("%>", index)
            Else
                value = -1
            End If
        Catch ex As Exception
            logg("Exception in ucTag_input - getNextTagEnd, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            value = -1
        End Try

        Return value
    End Function

    Public Function containTags() As Boolean
        Try
            If String.IsNullOrEmpty(Me.strInput) Then
                Return False
            End If

            ' The company tag is removed first, so text whose only tag is <%company_id%> reports
            ' no tags. Both markers must then occur, in any order.
            Dim strInputReplacement As String = Me.strInput.ToLower.Replace("<%company_id%>", "")

            If strInputReplacement.Contains("<%") AndAlso strInputReplacement.Contains("%>") Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub loadTagTesters()
        Dim top As Integer = 0

        For Each objData In Me.lstTag_tester
            ' Docking is turned off so that the Top and Width set here take effect. Each editor
            ' sits one pixel below the previous one's Bottom.
            objData.Dock = DockStyle.None
            objData.Top = top
            objData.Width = Me.xscPanel.Width - 10
            Me.xscPanel.Controls.Add(objData)
            top = objData.Bottom + 1
        Next
    End Sub

    Private Sub frmTag_tester_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.getTags()
        Me.loadTagTesters()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        For Each objData In Me.lstTag_tester
            ' The first empty editor stops OK with a message and the form stays open. Replacements
            ' already made stay in strInput.
            If Not objData.IsValueEntered Then
                MsgBox(tlFensavo.Tl(3284) & ".", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, tlFensavo.Tl(3285))
                Exit Sub
            Else
                ' Replace swaps every occurrence, so when a tag appears twice the first editor's
                ' value fills both and the later editor finds nothing to replace.
                Me.strInput = Me.strInput.Replace(objData.InputTag, objData.ValueEntered)
            End If
        Next

        Me.strOutput = Me.strInput
        Me.bolOk = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.bolOk = False
        Me.Close()
    End Sub

End Class
