''' <summary>
''' Shows a work order's number, part number and planned, good and scrap quantities, taken from the
''' first row of the first table of the given DataSet, and asks the user to confirm or abort. The
''' constructor clears the labels, sets their translated texts, stores the DataSet and then fills
''' the values. Each step logs its own errors instead of throwing them, so the form still opens if
''' one step fails. After the form closes, the caller reads res to see which button was clicked.
''' </summary>
Public Class frmSF203
    Private dsData As New DataSet
    ''' <summary>
    ''' Stays Nothing if the form is closed without clicking either button.
    ''' </summary>
    Private strRes As String
    ''' <summary>
    ''' Get the result for the form
    ''' </summary>
    Public ReadOnly Property res As String
        Get
            Return strRes
        End Get
    End Property
    ''' <summary>
    '''  Class that dispays the current workorder information
    ''' </summary>
    ''' <param name="ds">DataSet with data about the workorder</param>
    Public Sub New(ds As DataSet)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Clearing runs before filling, so any value that fill_form_data skips keeps these
            ' defaults.
            clear_form()
            translate_form()
            dsData = ds
            fill_form_data()
        Catch ex As Exception
            logg("Errors occurred in frmSF203 when invoking New, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fill in the data of the active workorder
    ''' </summary>
    Private Sub fill_form_data()
        Try
            If ds_is_valid(dsData) Then
                Dim drV As DataRow = dsData.Tables(0).Rows(0)
                lblWo_value.Text = drV.Item("work_order_no")
                lblPartnumber_value.Text = drV.Item("part_no")
                lblGood_qty_value.Text = drV.Item("card_good_qty")
                lblPlan_qty_value.Text = drV.Item("work_order_qty")
                ' Rounds to two decimals; a non-numeric scrap value leaves the "0" set in
                ' clear_form.
                If IsNumeric(drV.Item("scrap_qty")) Then lblScrap_qty_value.Text = Math.Round(drV.Item("scrap_qty"), 2)
                If IsNumeric(drV.Item("work_order_qty")) _
                    AndAlso IsNumeric(drV.Item("card_good_qty")) _
                    AndAlso IsNumeric(drV.Item("scrap_qty")) Then
                    ' Computes good plus scrap minus planned. For example, planned 100, good 90
                    ' and scrap 5 give (100 - 90 - 5) * -1 = -5.
                    lblDiff_qty_value.Text = ((drV.Item("work_order_qty") - drV.Item("card_good_qty") - drV.Item("scrap_qty")) * -1)
                    ' A negative difference (less produced than planned) turns both the value and
                    ' its header red.
                    If CDbl(lblDiff_qty_value.Text) < 0 Then
                        lblDiff_qty_value.ForeColor = Color.Red
                        lblDiff_header.ForeColor = Color.Red
                    End If
                Else
                    ' Shows this translated text instead of a number when any of the three
                    ' quantities is not numeric.
                    lblDiff_qty_value.Text = tlFensavo.Tl(1165)
                End If
            Else
                lblDiff_qty_value.Text = tlFensavo.Tl(1165)
            End If

        Catch ex As Exception
            logg("Errors occurred in frmSF203, fill_form_data, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Translate form 
    ''' </summary>
    Private Sub translate_form()
        Try
            ' Each text is looked up by its numeric id through tlFensavo.Tl.
            lblWO_header.Text = tlFensavo.Tl(3570)
            lblPartnumber_header.Text = tlFensavo.Tl(1594)
            lblGood_qty_header.Text = tlFensavo.Tl(2715)
            lblScrap_qty.Text = tlFensavo.Tl(3475)
            btnAbort.Text = tlFensavo.Tl(484)
            btnOK.Text = tlFensavo.Tl(644)
            Me.Text = tlFensavo.Tl(4534)
            lblQuestion.Text = tlFensavo.Tl(4532)
            lblDiff_header.Text = tlFensavo.Tl(4565)
            lblPlanned_qty_header.Text = tlFensavo.Tl(4566)
        Catch ex As Exception
            logg("Errors occurred in frmSF203, message : " & ex.Message)
        End Try


    End Sub

    Private Sub clear_form()
        Try
            lblWo_value.Text = ""
            lblPartnumber_value.Text = ""
            lblPlan_qty_value.Text = ""
            lblGood_qty_value.Text = ""
            lblScrap_qty_value.Text = "0"
            lblDiff_qty_value.Text = "0"

        Catch ex As Exception
            logg("Errors occurred in frmSF203, message : " & ex.Message)
        End Try


    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The caller reads this value through res after Close.
        strRes = "OK"
        Me.Close()
    End Sub

    Private Sub btnAbort_Click(sender As Object, e As EventArgs) Handles btnAbort.Click
        strRes = "ABORT"
        Me.Close()
    End Sub


End Class
