' Converts between stored English colour names and the translated labels shown in colour pickers,
' in both directions, for standard WinForms combo boxes and DevExpress editors. choose_color turns
' a stored name into a selection, and get_KPI_color turns the picker's text back into a stored
' name. Both depend on the shared tlFensavo translator and must use the same Tl number for each
' colour. The file also writes a data row's columns and values to the log through logg, and builds
' a Font from style flags, falling back to Nothing or the system default font when creation fails.
Imports System.Data.SqlClient
Imports System.Data
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Math
Imports System.Reflection
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports eltevik.ParameterService
Imports dorvario.WebService_FENSAVO
Imports eltevik
Imports DevExpress.XtraEditors

Partial Module modShared


    ''' <summary>
    ''' Selects the translated entry for a stored colour name. It must use the same Tl numbers as
    ''' get_KPI_color so a value survives the round trip. A name not listed leaves the selection as
    ''' it was. tlFensavo must be set before this is called.
    ''' </summary>
    Public Sub choose_color(ByVal combo_box As ComboBox, ByVal chosen_color As String)
        ' The combo only lands on a colour if its items already hold the translated labels. The
        ' test is on the raw stored string, so a name with different spelling or extra spaces
        ' matches no case.
        Select Case chosen_color
            Case "Black"
                combo_box.SelectedItem = tlFensavo.Tl(1118)
            Case "Gray"
                combo_box.SelectedItem = tlFensavo.Tl(1126)
            Case "LightGray"
                combo_box.SelectedItem = tlFensavo.Tl(1135)
            Case "DarkBlue"
                combo_box.SelectedItem = tlFensavo.Tl(1136)
            Case "Blue"
                combo_box.SelectedItem = tlFensavo.Tl(1120)
            Case "LightBlue"
                combo_box.SelectedItem = tlFensavo.Tl(1137)
            Case "DarkGreen"
                combo_box.SelectedItem = tlFensavo.Tl(1138)
            Case "Green"
                combo_box.SelectedItem = tlFensavo.Tl(1121)
            Case "LightGreen"
                combo_box.SelectedItem = tlFensavo.Tl(1139)
            Case "Purple"
                combo_box.SelectedItem = tlFensavo.Tl(1124)
            Case "Lavender"
                combo_box.SelectedItem = tlFensavo.Tl(1140)
            Case "Pink"
                combo_box.SelectedItem = tlFensavo.Tl(1127)
            Case "DarkRed"
                combo_box.SelectedItem = tlFensavo.Tl(1141)
            Case "Red"
                combo_box.SelectedItem = tlFensavo.Tl(1122)
            Case "Orange"
                combo_box.SelectedItem = tlFensavo.Tl(1125)
            Case "DarkOrange"
                combo_box.SelectedItem = tlFensavo.Tl(1142)
            Case "Yellow"
                combo_box.SelectedItem = tlFensavo.Tl(1119)
            Case "LightYellow"
                combo_box.SelectedItem = tlFensavo.Tl(1143)
            Case "Brown"
                combo_box.SelectedItem = tlFensavo.Tl(1123)
            Case "Beige"
                combo_box.SelectedItem = tlFensavo.Tl(1144)
            Case "White"
                combo_box.SelectedItem = tlFensavo.Tl(1145)
            Case "Automatic"
                combo_box.SelectedItem = tlFensavo.Tl(1167)
        End Select
    End Sub
    ''' <summary>
    ''' Same table as the WinForms overload above. A new colour or a changed Tl number has to be
    ''' added to both overloads and to every get_KPI_color overload, or the round trip breaks for
    ''' one control type.
    ''' </summary>
    Public Sub choose_color(ByVal combo_box As DevExpress.XtraEditors.ComboBoxEdit, ByVal chosen_color As String)
        Select Case chosen_color
            Case "Black"
                combo_box.SelectedItem = tlFensavo.Tl(1118)
            Case "Gray"
                combo_box.SelectedItem = tlFensavo.Tl(1126)
            Case "LightGray"
                combo_box.SelectedItem = tlFensavo.Tl(1135)
            Case "DarkBlue"
                combo_box.SelectedItem = tlFensavo.Tl(1136)
            Case "Blue"
                combo_box.SelectedItem = tlFensavo.Tl(1120)
            Case "LightBlue"
                combo_box.SelectedItem = tlFensavo.Tl(1137)
            Case "DarkGreen"
                combo_box.SelectedItem = tlFensavo.Tl(1138)
            Case "Green"
                combo_box.SelectedItem = tlFensavo.Tl(1121)
            Case "LightGreen"
                combo_box.SelectedItem = tlFensavo.Tl(1139)
            Case "Purple"
                combo_box.SelectedItem = tlFensavo.Tl(1124)
            Case "Lavender"
                combo_box.SelectedItem = tlFensavo.Tl(1140)
            Case "Pink"
                combo_box.SelectedItem = tlFensavo.Tl(1127)
            Case "DarkRed"
                combo_box.SelectedItem = tlFensavo.Tl(1141)
            Case "Red"
                combo_box.SelectedItem = tlFensavo.Tl(1122)
            Case "Orange"
                combo_box.SelectedItem = tlFensavo.Tl(1125)
            Case "DarkOrange"
                combo_box.SelectedItem = tlFensavo.Tl(1142)
            Case "Yellow"
                combo_box.SelectedItem = tlFensavo.Tl(1119)
            Case "LightYellow"
                combo_box.SelectedItem = tlFensavo.Tl(1143)
            Case "Brown"
                combo_box.SelectedItem = tlFensavo.Tl(1123)
            Case "Beige"
                combo_box.SelectedItem = tlFensavo.Tl(1144)
            Case "White"
                combo_box.SelectedItem = tlFensavo.Tl(1145)
            Case "Automatic"
                combo_box.SelectedItem = tlFensavo.Tl(1167)
        End Select
    End Sub
    ''' <summary>
    ''' Walks the columns of the view's underlying table and reads each value by position from the
    ''' row view. This works because the DataRowView indexer by ordinal follows the same column
    ''' order as the table. Any exception is swallowed, so a failure leaves no log entry.
    ''' </summary>
    Public Sub export_drv(ByVal drv As DataRowView, Optional ByVal strFrom As String = "")
        Dim strString As String = ""
        Dim intCounter As Integer = 0
        Try
            For Each dc As DataColumn In drv.DataView.Table.Columns
                ' Each column adds the name, ten spaces, the value, ten spaces and a newline. For
                ' example, Id=5 and Name=Ann give "Id          5          " on one line and "Name
                ' Ann          " on the next.
                strString += dc.ColumnName + Space(10) & drv(intCounter) & Space(10) & ControlChars.NewLine
                intCounter += 1
            Next
            ' The "from" prefix appears only when strFrom is non-empty. With strFrom "Orders" the
            ' entry starts "Exported DataRowView from Orders: ", and with the default it starts
            ' "Exported DataRowView : ".
            logg("Exported DataRowView " & IIf(strFrom = "", "", "from " + strFrom) & ": " & strString, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds the same text block as export_drv, but from a DataRow. With the default bolTo_file
    ''' False the text is built and nothing is logged. Unlike export_drv, an exception is logged
    ''' with its message instead of being swallowed.
    ''' </summary>
    Public Sub export_row(ByRef dr As DataRow, Optional ByVal bolTo_file As Boolean = False)
        Dim strString As String = ""
        Dim intCounter As Integer = 0
        Try
            For Each dc As DataColumn In dr.Table.Columns
                strString += dc.ColumnName + Space(10)
                ' The value is read by ordinal, in step with the For Each over Columns, so
                ' intCounter must be increased once per column and never skipped.
                strString = strString & dr(intCounter) & Space(10) & ControlChars.NewLine
                intCounter += 1
            Next
            If bolTo_file Then logg(strString, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        Catch ex As Exception
            logg("Errors occurred in export_row, message : " + ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Reads Text rather than SelectedItem, so text typed into the box is converted too. Text that
    ''' matches no translated label is returned unchanged, including empty text. For example, if the
    ''' box shows the text of Tl(1120), the result is "Blue".
    ''' </summary>
    Public Function get_KPI_color(ByVal combo_box As ComboBox) As String
        Dim strColor As String = combo_box.Text
        ' Cases are tested from top to bottom. If two Tl numbers ever translate to the same text,
        ' the earlier case wins, and the stored name may differ from the one choose_color
        ' selected.
        Select Case strColor
            Case tlFensavo.Tl(1118)
                strColor = "Black"
            Case tlFensavo.Tl(1126)
                strColor = "Gray"
            Case tlFensavo.Tl(1135)
                strColor = "LightGray"
            Case tlFensavo.Tl(1136)
                strColor = "DarkBlue"
            Case tlFensavo.Tl(1120)
                strColor = "Blue"
            Case tlFensavo.Tl(1137)
                strColor = "LightBlue"
            Case tlFensavo.Tl(1138)
                strColor = "DarkGreen"
            Case tlFensavo.Tl(1121)
                strColor = "Green"
            Case tlFensavo.Tl(1139)
                strColor = "LightGreen"
            Case tlFensavo.Tl(1140)
                strColor = "Lavender"
            Case tlFensavo.Tl(1124)
                strColor = "Purple"
            Case tlFensavo.Tl(1127)
                strColor = "Pink"
            Case tlFensavo.Tl(1141)
                strColor = "DarkRed"
            Case tlFensavo.Tl(1122)
                strColor = "Red"
            Case tlFensavo.Tl(1125)
                strColor = "Orange"
            Case tlFensavo.Tl(1142)
                strColor = "DarkOrange"
            Case tlFensavo.Tl(1119)
                strColor = "Yellow"
            Case tlFensavo.Tl(1143)
                strColor = "LightYellow"
            Case tlFensavo.Tl(1123)
                strColor = "Brown"
            Case tlFensavo.Tl(1144)
                strColor = "Beige"
            Case tlFensavo.Tl(1145)
                strColor = "White"
            Case tlFensavo.Tl(1167)
                strColor = "Automatic"
        End Select
        Return strColor
    End Function
    ''' <summary>
    ''' Unlike the WinForms overload, this version has no case for Tl(1167). Any unmatched text,
    ''' including empty text and the "Automatic" label itself, falls through to Case Else.
    ''' </summary>
    Public Function get_KPI_color(ByVal combo_box As DevExpress.XtraEditors.ComboBoxEdit) As String
        Dim strColor As String = combo_box.Text
        Select Case strColor
            Case tlFensavo.Tl(1118)
                strColor = "Black"
            Case tlFensavo.Tl(1126)
                strColor = "Gray"
            Case tlFensavo.Tl(1135)
                strColor = "LightGray"
            Case tlFensavo.Tl(1136)
                strColor = "DarkBlue"
            Case tlFensavo.Tl(1120)
                strColor = "Blue"
            Case tlFensavo.Tl(1137)
                strColor = "LightBlue"
            Case tlFensavo.Tl(1138)
                strColor = "DarkGreen"
            Case tlFensavo.Tl(1121)
                strColor = "Green"
            Case tlFensavo.Tl(1139)
                strColor = "LightGreen"
            Case tlFensavo.Tl(1140)
                strColor = "Lavender"
            Case tlFensavo.Tl(1124)
                strColor = "Purple"
            Case tlFensavo.Tl(1127)
                strColor = "Pink"
            Case tlFensavo.Tl(1141)
                strColor = "DarkRed"
            Case tlFensavo.Tl(1122)
                strColor = "Red"
            Case tlFensavo.Tl(1125)
                strColor = "Orange"
            Case tlFensavo.Tl(1142)
                strColor = "DarkOrange"
            Case tlFensavo.Tl(1119)
                strColor = "Yellow"
            Case tlFensavo.Tl(1143)
                strColor = "LightYellow"
            Case tlFensavo.Tl(1123)
                strColor = "Brown"
            Case tlFensavo.Tl(1144)
                strColor = "Beige"
            Case tlFensavo.Tl(1145)
                strColor = "White"
            ' This is the fallback that makes this overload never return raw user text. It always
            ' returns one of the stored names.
            Case Else
                strColor = "Automatic"
        End Select
        Return strColor
    End Function
    ''' <summary>
    ''' Converts a translated label passed as a string, with no control involved. There is no case
    ''' for Tl(1167) and no Case Else, so the "Automatic" label and any unknown input are returned
    ''' exactly as given. A name that is already stored passes through unchanged unless it happens
    ''' to equal a translated label.
    ''' </summary>
    Public Function get_KPI_color(ByVal strColor As String) As String
        Select Case strColor
            Case tlFensavo.Tl(1118)
                strColor = "Black"
            Case tlFensavo.Tl(1126)
                strColor = "Gray"
            Case tlFensavo.Tl(1135)
                strColor = "LightGray"
            Case tlFensavo.Tl(1136)
                strColor = "DarkBlue"
            Case tlFensavo.Tl(1120)
                strColor = "Blue"
            Case tlFensavo.Tl(1137)
                strColor = "LightBlue"
            Case tlFensavo.Tl(1138)
                strColor = "DarkGreen"
            Case tlFensavo.Tl(1121)
                strColor = "Green"
            Case tlFensavo.Tl(1139)
                strColor = "LightGreen"
            Case tlFensavo.Tl(1140)
                strColor = "Lavender"
            Case tlFensavo.Tl(1124)
                strColor = "Purple"
            Case tlFensavo.Tl(1127)
                strColor = "Pink"
            Case tlFensavo.Tl(1141)
                strColor = "DarkRed"
            Case tlFensavo.Tl(1122)
                strColor = "Red"
            Case tlFensavo.Tl(1125)
                strColor = "Orange"
            Case tlFensavo.Tl(1142)
                strColor = "DarkOrange"
            Case tlFensavo.Tl(1119)
                strColor = "Yellow"
            Case tlFensavo.Tl(1143)
                strColor = "LightYellow"
            Case tlFensavo.Tl(1123)
                strColor = "Brown"
            Case tlFensavo.Tl(1144)
                strColor = "Beige"
            Case tlFensavo.Tl(1145)
                strColor = "White"
        End Select
        Return strColor
    End Function
    ''' <summary>
    ''' Only CheckState.Checked turns a style on, so an Indeterminate check box counts as off. If
    ''' the Font constructor throws, for example on a size of zero or less, the result is Nothing,
    ''' and callers must check for it before use.
    ''' </summary>
    Public Function test_font(ByVal cbxBold As System.Windows.Forms.CheckBox, ByVal cbxItalics As System.Windows.Forms.CheckBox, ByVal strFontname As String, ByVal intFont_size As Integer) As System.Drawing.Font
        Dim font_style As System.Drawing.FontStyle
        ' A new FontStyle is zero, which is Regular. The later Or steps then add Bold and Italic
        ' as independent flags, so both boxes checked gives Bold Or Italic.
        font_style = New System.Drawing.FontStyle
        Try
            If cbxBold.CheckState = CheckState.Checked Then
                font_style = font_style Or System.Drawing.FontStyle.Bold
            End If
            If cbxItalics.CheckState = CheckState.Checked Then
                font_style = font_style Or System.Drawing.FontStyle.Italic
            End If
            ' The Integer size widens to Single and is read in points, since this constructor uses
            ' GraphicsUnit.Point.
            Return New System.Drawing.Font(strFontname, intFont_size, font_style)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes plain Booleans and also supports Underline. On failure it returns
    ''' SystemFonts.DefaultFont rather than Nothing, so callers of this overload always receive a
    ''' usable Font.
    ''' </summary>
    Public Function test_font(ByVal bolUnderline As Boolean, ByVal bolBold As Boolean, ByVal bolItalics As Boolean, ByVal strFontname As String, ByVal intFont_size As Integer) As System.Drawing.Font
        Dim font_style As System.Drawing.FontStyle
        font_style = New System.Drawing.FontStyle
        Try
            If bolBold = True Then
                font_style = font_style Or System.Drawing.FontStyle.Bold
            End If
            If bolItalics = True Then
                font_style = font_style Or System.Drawing.FontStyle.Italic
            End If
            If bolUnderline = True Then
                font_style = font_style Or System.Drawing.FontStyle.Underline
            End If
            Return New System.Drawing.Font(strFontname, intFont_size, font_style)
        Catch ex As Exception
            ' The fallback drops every requested style and the requested size. A caller can't tell
            ' from the result alone whether its own settings were applied.
            Return System.Drawing.SystemFonts.DefaultFont
        End Try
    End Function
End Module
