''' <summary>
''' Adjusts a DevExpress report's layout at runtime from three public flags. It shows or hides the
''' scrap-reason-285 columns, removes the scrap percent column and closes the gap it leaves, and
''' adds a good percent column beside the tables. Each update method reads its flag only when
''' called, so set the flags before calling the methods.
''' </summary>
Public Class fensavo_production_report_different_units
    ''' <summary>
    ''' Each flag is read only by its matching update method, so changing a flag later has no effect
    ''' until that method runs again.
    ''' </summary>
    Public bolShow_scrap_reason_285 As Boolean = False
    Public bolShow_scrap_percent As Boolean = True
    Public bolShow_good_percent As Boolean = False

    Dim scrap_qty As Double = 0
    Dim good_qty As Double = 0
    Dim scrap_gross_alt_2 As Double = 0
    Dim gross_alt_2 As Double = 0

    ''' <summary>
    ''' Assigns the flag directly to every listed control, so the same method both hides and shows
    ''' them and can be called repeatedly.
    ''' </summary>
    Public Sub update_stop_reason_285_visibility()
        ' Viser/döljer kolumner där skrot orsakats av stoppet 285
        lblScrap_qty_scrap_reason.Visible = bolShow_scrap_reason_285
        lblScrap_plus_good_qty.Visible = bolShow_scrap_reason_285
        XrScrap_qty_scrap_reason_std_unit.Visible = bolShow_scrap_reason_285
        XrScrap_qty_scrap_reason_alt_unit_2.Visible = bolShow_scrap_reason_285
        XrGood_plus_scrap_reason_std_unit.Visible = bolShow_scrap_reason_285
        XrGood_plus_scrap_reason_alt_unit_2.Visible = bolShow_scrap_reason_285

        XrTableCell6.Visible = bolShow_scrap_reason_285
        XrTableCell8.Visible = bolShow_scrap_reason_285
        XrTableCell10.Visible = bolShow_scrap_reason_285
        XrTableCell13.Visible = bolShow_scrap_reason_285
        XrTableCell17.Visible = bolShow_scrap_reason_285
        XrTableCell20.Visible = bolShow_scrap_reason_285
        XrTableCell23.Visible = bolShow_scrap_reason_285
        XrTableCell25.Visible = bolShow_scrap_reason_285
    End Sub

    Public Sub update_scrap_percent_visibility()
        ' Acts only when the flag is False; a True flag leaves the layout as it is and does not
        ' restore an already removed column.
        If bolShow_scrap_percent = False Then
            'tabort kolumnen 
            XrTableRow1.Cells.Remove(cellScrap_percent)
            ' Shrinks the table by the removed cell's width so the other cells keep their widths,
            ' e.g. a 600-wide table minus a 60-wide cell becomes 540.
            XrTable1.SizeF = New Drawing.SizeF(XrTable1.WidthF - cellScrap_percent.WidthF, XrTable1.HeightF)

            XrTableRow2.Cells.Remove(cellCalculated_sccrap_percent)
            ' The width subtracted comes from cellScrap_percent, so the cells removed from the
            ' second and third tables are expected to have that same width.
            XrTable2.SizeF = New Drawing.SizeF(XrTable2.WidthF - cellScrap_percent.WidthF, XrTable2.HeightF)

            XrTableRow3.Cells.Remove(cellSum_calculated_sccrap_percent)
            XrTable3.SizeF = New Drawing.SizeF(XrTable3.WidthF - cellScrap_percent.WidthF, XrTable3.HeightF)

            ' justera bredden på kolumnen  
            lblScrap.WidthF = lblScrap.WidthF - cellScrap_percent.WidthF


            'lista över fält som ligger (delvis ) till vänster om tabellen och nu måste flyttas 
            lblApproved.LocationF = New Drawing.PointF(lblApproved.LocationF.X - cellScrap_percent.WidthF, lblApproved.LocationF.Y)
            ' These labels move left by the removed width so they stay aligned over the narrower
            ' tables.
            lblScrap_qty_scrap_reason.LocationF = New Drawing.PointF(lblScrap_qty_scrap_reason.LocationF.X - cellScrap_percent.WidthF, lblScrap_qty_scrap_reason.LocationF.Y)
            lblScrap_plus_good_qty.LocationF = New Drawing.PointF(lblScrap_plus_good_qty.LocationF.X - cellScrap_percent.WidthF, lblScrap_plus_good_qty.LocationF.Y)
        End If
    End Sub

    ''' <summary>
    ''' Builds the header label in code and positions the existing data and sum labels, each at an X
    ''' equal to its table's width.
    ''' </summary>
    Public Sub update_good_percent_visibility()
        If bolShow_good_percent = True Then
            Dim lblGood_percent As New DevExpress.XtraReports.UI.XRLabel
            lblGood_percent.Text = Global.dratenex.modShared.tlFensavo.Tl(4468) & " %"

            ' Size and font are copied from the scrap percent cell so the new column matches the
            ' existing ones.
            lblGood_percent.SizeF = New System.Drawing.SizeF(Me.cellScrap_percent.WidthF, Me.cellScrap_percent.HeightF)
            lblGood_percent.LocationF = New System.Drawing.PointF(Me.XrTable1.WidthF, Me.XrTable1.LocationF.Y)
            lblGood_percent.Font = Me.cellScrap_percent.Font
            lblGood_percent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            lblGood_percent.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            Me.PageHeader.Controls.Add(lblGood_percent)

            lblGood_percent_data.Visible = True
            lblGood_percent_data.SizeF = New System.Drawing.SizeF(Me.cellScrap_percent.WidthF, Me.cellScrap_percent.HeightF)
            lblGood_percent_data.LocationF = New System.Drawing.PointF(Me.XrTable2.WidthF, Me.XrTable2.LocationF.Y)
            lblGood_percent_data.Font = Me.cellScrap_percent.Font
            lblGood_percent_data.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

            ' Gives the data label the same odd-row style object used elsewhere in the report.
            lblGood_percent_data.Styles.OddStyle = Me.XrControlStyle1

            lblGood_percent_sum.Visible = True
            lblGood_percent_sum.SizeF = New System.Drawing.SizeF(Me.cellScrap_percent.WidthF, Me.cellScrap_percent.HeightF)
            lblGood_percent_sum.LocationF = New System.Drawing.PointF(Me.XrTable3.WidthF, Me.XrTable3.LocationF.Y)
            lblGood_percent_sum.Font = Me.cellScrap_percent.Font
            lblGood_percent_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        End If
    End Sub
End Class
