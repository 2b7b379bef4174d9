''' <summary>
''' Hosts one ucMachine_note control in a form for editing a numbered note of a machine. Either
''' constructor stores the machine id and note number in fields, and the longer one also stores the
''' note text and reset option. The Load handler copies every field into the control, positions and
''' anchors it, titles the window, and has the control's save and cancel events close the form. The
''' edited text is read back through machine_note, which always asks the control rather than the
''' note field.
''' </summary>
Public Class frmMachine_note
#Region "No designer"
    Private strMachine_id As String
    Private intNote_no As Integer
    Private reset_option As ucMachine_note.Machine_note_reset_option
    Private strNote As String
    ''' <summary>
    ''' Created together with the form, so the constructors can set it before Load; only the Load
    ''' handler adds it to Controls and makes it visible.
    ''' </summary>
    Friend WithEvents ucMachine_note As New ucMachine_note
    ''' <summary>
    ''' Reads the live text from the control, so it reflects what the user typed; an empty string
    ''' comes back only if the control reference has been set to Nothing.
    ''' </summary>
    ReadOnly Property machine_note() As String
        Get
            If Not Me.ucMachine_note Is Nothing Then
                Return Me.ucMachine_note.machine_notes
            End If
            Return ""
        End Get
    End Property
    Property note_no() As Integer
        Get
            Return Me.intNote_no
        End Get
        Set(ByVal value As Integer)
            Me.intNote_no = value
        End Set
    End Property
    Property machine_id() As String
        Get
            Return Me.strMachine_id
        End Get
        Set(ByVal value As String)
            Me.strMachine_id = value
        End Set
    End Property

    Property selected_reset_option() As ucMachine_note.Machine_note_reset_option
        Get
            Return Me.reset_option
        End Get
        Set(ByVal value As ucMachine_note.Machine_note_reset_option)
            Me.reset_option = value
        End Set
    End Property
    Property note() As String
        Get
            Return Me.strNote
        End Get
        Set(ByVal value As String)
            Me.strNote = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Leaves note as Nothing and the reset option at its enum default of zero; Load passes both on
    ''' to the control unchanged.
    ''' </summary>
    Public Sub New(ByVal strMachine_id As String, ByVal intNote_no As Integer)

        InitializeComponent()
        Me.machine_id = strMachine_id
        Me.note_no = intNote_no
        ' Load assigns the control's machine_id again from the field, so both constructors end
        ' with the same id on the control.
        Me.ucMachine_note.machine_id = strMachine_id

    End Sub
    Public Sub New(ByVal strmachine_id As String, _
                    ByVal intNote_no As Integer, _
                   ByVal strNote As String, _
                   ByVal reset_option As ucMachine_note.Machine_note_reset_option)
        InitializeComponent()

        Me.machine_id = strmachine_id
        Me.note_no = intNote_no
        Me.note = strNote
        Me.selected_reset_option = reset_option


    End Sub

    Private Sub frmMachine_note_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim message As String
        Try

            ' Save and cancel end the same way here: the form closes and the caller reads the
            ' result through machine_note.
            AddHandler Me.ucMachine_note.ucMachine_note_save_clicked, AddressOf close_form
            AddHandler Me.ucMachine_note.ucMachine_note_cancel_clicked, AddressOf close_form

            Me.ucMachine_note.Location = New Point(12, 12)
            Me.ucMachine_note.Size = New Size(410, 287)
            Me.ucMachine_note.Visible = True
            Me.ucMachine_note.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
            Me.ucMachine_note.machine_note_no = Me.intNote_no
            Me.ucMachine_note.machine_note_reset = Me.reset_option
            Me.ucMachine_note.machine_text = Me.note
            Me.ucMachine_note.machine_id = Me.strMachine_id
            ' The title joins a translated prefix, the machine id in brackets, a lower-cased
            ' translated word and the note number.
            Me.Text = tlFensavo.Tl(1) & "[" & Me.strMachine_id & "], " & LCase(tlFensavo.Tl(4428)) & " " & Me.intNote_no.ToString


            Me.Controls.Add(Me.ucMachine_note)
        Catch ex As Exception
            ' Failures are only logged; the form still opens, possibly without the control added.
            message = "Errors occurred in frmMachine_note.vb, message : " & ex.Message
            logg(message)
        End Try
    End Sub

    Private Sub close_form()
        Me.Close()

    End Sub
End Class
