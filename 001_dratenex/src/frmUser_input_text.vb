''' <summary>
''' Modal prompt that asks the user for a single string or integer value. The constructor sets the
''' caption, puts the description on both tab pages, and picks the text or spin-edit page from the
''' case-insensitive data type, pre-filling it from the input argument. On load the form centers
''' itself and hides the tab headers, so the user sees only the chosen editor. OK and Cancel set
''' result before closing. The caller checks result and then reads get_result.
''' </summary>
Public Class frmUser_input_text
    Private strTitle As String = ""
    Private strDescription As String = ""
    Private strInput As String = ""
    Private data_type As String
    ''' <summary>
    ''' Stays False unless an OK button closed the form, so closing the window any other way counts
    ''' as a cancel.
    ''' </summary>
    Public result As Boolean = False

    Public Property title() As String
        Get
            Return strTitle
        End Get
        Set(ByVal value As String)
            strTitle = value
            Me.Text = strTitle
        End Set
    End Property

    Public Property description() As String
        Get
            Return strDescription
        End Get
        Set(ByVal value As String)
            strDescription = value
            lblDescription_string.Text = strDescription
            lblDescription_integer.Text = strDescription
        End Set
    End Property

    ''' <summary>
    ''' Has no declared return type, so it returns Object. For "integer" that is the spin-edit
    ''' value. For "string" or any other type it is the text box contents.
    ''' </summary>
    Public Function get_result()
        Select Case data_type
            Case "string"
                Return txtInput.Text
            Case "integer"
                Return seInteger.Value
            Case Else
                Return txtInput.Text
        End Select
    End Function

    Public Sub New(ByVal title As String, ByVal data_type As String, Optional ByVal description As String = "", Optional ByVal input As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.title = title
        Me.description = description
        ' Stored in lower case, so get_result matches "String" or "INTEGER" the same way the
        ' constructor does.
        Me.data_type = LCase(data_type)

        strInput = input

        ' For a data type other than these two, no page is selected and no pre-fill happens.
        If LCase(data_type) = "string" Then
            tabInput_type.SelectedTabPage = tabpString
            txtInput.Text = strInput
        ElseIf LCase(data_type) = "integer" Then
            tabInput_type.SelectedTabPage = tabpInteger
            Try
                ' A blank or non-numeric input such as "" or "abc" throws during conversion, so
                ' the spinner starts at 0. An input of "12" starts it at 12.
                seInteger.Value = Convert.ToInt32(strInput)

            Catch ex As Exception
                seInteger.Value = 0
            End Try

        End If

    End Sub
    Private Sub load_form() Handles Me.Load
        CenterForm(Me, Me.Owner)
        ' Hiding the headers stops the user from switching to the editor that get_result would not
        ' read.
        tabInput_type.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
    End Sub
    ''' <summary>
    ''' One handler serves the OK button on both pages.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK_integer.Click, _
                                                                                                    btnOk.Click

        result = True
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_integer.Click, _
                                                                                                    btnCancel.Click
        result = False

        Me.Close()

    End Sub
End Class
