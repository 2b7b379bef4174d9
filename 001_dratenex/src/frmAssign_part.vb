' A modal dialog in which the user picks a machine and an assembly part. On load it fills the part
' list from the admin web service, sorted by part number, then translates the labels and loads the
' assigned machines. The caller reads Ok, Machine_id and Part_no after the dialog closes; Ok
' becomes True only through the OK button when both choices are valid.
Imports dratenex.modShared
Imports dratenex.modLogin

Public Class frmAssign_part

#Region "Attributes"

    Private strMachine_id As String
    Private strPart_no As String
    ''' <summary>
    ''' Stays False unless btnOk_Click succeeds, so closing the window any other way reports no
    ''' selection.
    ''' </summary>
    Private bolOk As Boolean = False

#End Region

#Region "Properties"

    Public ReadOnly Property Machine_id() As String
        Get
            Return strMachine_id
        End Get
    End Property

    Public ReadOnly Property Part_no() As String
        Get
            Return strPart_no
        End Get
    End Property

    Public ReadOnly Property Ok() As Boolean
        Get
            Return bolOk
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Parts are loaded before translation, and machines last. If the part list fails, getParts
    ''' disables the buttons and lists and shows a message.
    ''' </summary>
    Private Sub frmAssign_part_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        getParts()
        translate_form()
        load_machines()
    End Sub

    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(2428)
            lblMachine_id.Text = tlFensavo.Tl(1738)
            lblPart_no.Text = tlFensavo.Tl(393)
            btnCancel.Text = tlFensavo.Tl(484)
            btnOk.Text = tlFensavo.Tl(644)
        Catch ex As Exception
            logg("Exception in frmAssign_part_load - translate_form, message: " & ex.Message)
        End Try
    End Sub

    Private Sub getParts()
        Try
            Dim dsParts As New DataSet
            dsParts = objwsAdmin.fensavo_get_assembly_articles(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsParts) Then
                ' The DataView sorts rows by part_no ascending before they are added, so the list
                ' appears in part-number order.
                Dim dvFaults = New DataView(dsParts.Tables(0), Nothing, "part_no Asc", DataViewRowState.CurrentRows)
                For Each dr As DataRow In dvFaults.ToTable.Rows
                    ' Each entry displays "part_no: description" and keeps the bare part_no as its
                    ' Id.
                    cbxPart_no.Items.Add(New Part(dr.Item("part_no") + ": " + dr.Item("part_description"), dr.Item("part_no")))
                Next
                If cbxPart_no.Items.Count > 0 Then cbxPart_no.SelectedIndex = 0
            Else
                btnOk.Enabled = False
                cbxPart_no.Enabled = False
                cbxMachines.Enabled = False
                MsgBox(tlFensavo.Tl(2429) + ". " + tlFensavo.Tl(2430) + " " + tlFensavo.Tl(2432) + ".", MsgBoxStyle.Information, tlFensavo.Tl(2431))
            End If
        Catch ex As Exception
            logg("Exception in frmAssign_part - getParts(), message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_machines()
        Try
            ' Rows with a DBNull machine_id are skipped, so only real machine ids are listed.
            cbxMachines.Items.Clear()
            Dim ds = New DataSet
            ds = objwsAdmin.fensavo_get_assembly_assigned_parts_machine(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(dr.Item("machine_id")) Then
                        cbxMachines.Items.Add(dr.Item("machine_id"))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmAssign_part - load_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' The machine is taken from the combo box text, so any non-empty entry is accepted.
            ' The part must be an actual Part entry from the list.
            If Not String.IsNullOrEmpty(cbxMachines.Text) Then
                strMachine_id = cbxMachines.Text
                Dim p As Part = TryCast(cbxPart_no.SelectedItem, Part)
                If p IsNot Nothing Then
                    strPart_no = p.Id
                    bolOk = True
                    Me.Close()
                Else
                    MsgBox(tlFensavo.Tl(2433) + ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2434))
                End If
            Else
                MsgBox(tlFensavo.Tl(2435) + ".", MsgBoxStyle.Information, tlFensavo.Tl(1738))

            End If
        Catch ex As Exception
            logg("Exception in frmAssign_part - btnOk_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        bolOk = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' A list item pairing display text with an id. ToString supplies what the combo box shows, and
    ''' Id holds the second constructor argument, which getParts sets to part_no.
    ''' </summary>
    Private Class Part
        Private part_desc As String
        Private record_no As String

        Public ReadOnly Property Description As String
            Get
                Return part_desc
            End Get
        End Property

        Public ReadOnly Property Id As String
            Get
                Return record_no
            End Get
        End Property

        Sub New(ByVal part_desc As String, ByVal record_no As String)
            Me.part_desc = part_desc
            Me.record_no = record_no
        End Sub

        Public Overrides Function ToString() As String
            Return part_desc
        End Function
    End Class

End Class
