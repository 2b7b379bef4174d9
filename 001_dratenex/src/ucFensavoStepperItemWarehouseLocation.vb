' Provides a wizard step where the user types a warehouse location on an on-screen keyboard while
' a grid lists alternatives for the current machine. The machine ID arrives through
' StepperItemValuesChanged and is stored in strMachineID. DownloadData then passes it to the web
' service, so it must be received first or an empty ID is sent. DataDownloaded binds the first
' returned table to the grid, hides key columns and translates captions. Keyboard events append
' to, trim or clear the text box, and GetValue and ValueToString both return that text.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucFensavoStepperItemWarehouseLocation
    Implements IFensavoStepperItem

#Region "Properties"
    Public Event ReloadData As IFensavoStepperItem.ReloadDataEventHandler Implements IFensavoStepperItem.ReloadData
    Friend WithEvents IInput As IFensavoStepperInput

    ''' <summary>
    ''' Stays empty until StepperItemValuesChanged receives a "Machine" entry; DownloadData sends
    ''' whatever value is held at the moment it runs.
    ''' </summary>
    Private strMachineID As String = ""
    ''' <summary>
    ''' Written by DownloadData and read by DataDownloaded, so DownloadData must run first for the
    ''' grid to show anything.
    ''' </summary>
    Private dsWarehousLocation As DataSet
    Private ttTranslateTable As Translate_Tables

#End Region

#Region "Inherits"
    ''' <summary>
    ''' The getter always returns True and the setter discards its value, so the step stays
    ''' skippable whatever a caller assigns.
    ''' </summary>
    Public Property allowSkipStep As Boolean Implements IFensavoStepperItem.allowSkipStep
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property
#End Region


#Region "New"
    Public Sub New()
        Me.InitializeComponent()

        ' The keyboard goes into column 1, row 1 of the layout; its ClearAll, EraseValue and
        ' EnterValue events reach the handlers below through the WithEvents field IInput.
        Dim keyboard As New ucFensavoStepperKeyboard
        keyboard.Dock = DockStyle.Fill

        Me.IInput = keyboard
        Me.tlpWarehousLocation.Controls.Add(Me.IInput, 1, 1)

        ' The translations are loaded once per instance; DataDownloaded later uses them for the
        ' column captions.
        ttTranslateTable = New Translate_Tables()
        ttTranslateTable.load_translation()
    End Sub
#End Region

#Region "Set/Get Values"
    Sub SetValue(ByVal value As Object) Implements IFensavoStepperItem.SetValue
        Try
            Dim warehouseLocation As String

            ' TryCast yields Nothing for a non-string value, so such input leaves the text box
            ' unchanged instead of raising a cast error.
            warehouseLocation = TryCast(value, String)
            If warehouseLocation IsNot Nothing Then
                Me.txtWarehouseLocation.Text = warehouseLocation
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperItemWarehouseLocation - SetValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the typed text, possibly empty; the grid's selected row is not read here.
    ''' </summary>
    Function GetValue() As Object Implements IFensavoStepperItem.GetValue
        Return txtWarehouseLocation.Text
    End Function

    Function ValueToString() As String Implements IFensavoStepperItem.ValueToString
        Return txtWarehouseLocation.Text
    End Function
#End Region

#Region "Data download"
    Sub DownloadData() Implements IFensavoStepperItem.DownloadData
        Try
            ' On failure the exception is logged and dsWarehousLocation is cleared, so
            ' DataDownloaded binds nothing from an earlier download.
            dsWarehousLocation = objws.fensavo_get_SF240_alternatives(StrCompany_id, StrCompany_key, strMachineID)
        Catch ex As Exception
            dsWarehousLocation = Nothing
            logg("Exception occured in ucFensavoStepperItemWarehouseLocation - DownloadData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Sub DataDownloaded() Implements IFensavoStepperItem.DataDownloaded
        Try
            ' A null dataset clears the grid, but a dataset with zero tables leaves the earlier
            ' binding in place.
            If Not dsWarehousLocation Is Nothing Then
                If dsWarehousLocation.Tables.Count > 0 Then
                    gcWarehouseLocation.DataSource = dsWarehousLocation.Tables(0)

                    ' Every column gets its caption from the translation table keyed by its field
                    ' name, including the three hidden by name below.
                    For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvWarehouseLocation.Columns
                        Select Case column.Name
                            Case "colrecord_no", "colcompany_id", "colmachine_id"
                                column.Visible = False
                            Case Else
                                column.Visible = True
                        End Select
                        column.Caption = ttTranslateTable.translate(column.FieldName)
                    Next
                End If
            Else
                gcWarehouseLocation.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperItemWarehouseLocation - DataDownloaded, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Validate"
    ''' <summary>
    ''' Always True, so any text, even an empty one, passes the step.
    ''' </summary>
    Public Function ValidateValue() As Boolean Implements IFensavoStepperItem.ValidateValue
        Return True
    End Function
#End Region

#Region "dictValue Changed"
    Public Sub StepperItemValuesChanged(dictValues As Dictionary(Of String, Object)) Implements IFensavoStepperItem.StepperItemValuesChanged
        Try
            ' Keys other than "Machine" are ignored; a value that CStr cannot convert throws, is
            ' logged and leaves the previous machine ID.
            If dictValues.ContainsKey("Machine") Then
                strMachineID = CStr(dictValues.Item("Machine"))
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperItemWarehouseLocation - StepperValuesChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region


    Private Sub ClearAll() Handles IInput.ClearAll
        txtWarehouseLocation.Text = ""
        ' The grid selection is reset together with the text so the step starts fresh.
        gvWarehouseLocation.ClearSelection()
    End Sub

    Private Sub EraseValue() Handles IInput.EraseValue
        Try
            ' The guard avoids Remove(-1), which would throw on empty text; for example "A12"
            ' becomes "A1".
            If Not txtWarehouseLocation.Text.ToString.Length = 0 Then
                txtWarehouseLocation.Text = txtWarehouseLocation.Text.ToString.Remove(txtWarehouseLocation.Text.ToString.Length - 1)
            End If

        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperItemWarehouseLocation - EraseValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub AddValue(ByVal strValue As String) Handles IInput.EnterValue
        Try
            ' Appends the key's string at the end, so "A1" plus "2" gives "A12".
            txtWarehouseLocation.Text = txtWarehouseLocation.Text.ToString + strValue
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperItemWarehouseLocation - AddValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
