' Declares the state held by this part of a Windows Forms class and releases its designer
' component container when the form is disposed. Most fields have no initializer, so they stay
' Nothing, zero or False until other code assigns them; only the translation tables and the write
' queue are created along with the form. Dispose releases the components first and then hands off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' Events
    Private ttTranslate As New Translate_Tables


    Private intRecord_link As Integer

    Private bolNominal_value As Boolean
    Private bolUpper_limit As Boolean
    Private bolLower_limit As Boolean
    Private bolUnit As Boolean
    Private lhLayout_handler As Layout_Handler
    Private strInternal_activity_name As String

    Private strEmployee_number As String
    Private strDescription As String
    Private strMachine_id As String

    Private frmKeyboard As frmKeyboard
    Private dictPart_no As Dictionary(Of String, Integer)
    Private dictWork_order_no As Dictionary(Of String, Integer)
    Private dsPart_no As DataSet
    Private dsWork_order As DataSet
    Private dictFiles As Dictionary(Of Integer, Byte())



    Private bolEditable As Boolean

    Private dsStandard_entered_values As DataSet

    Friend WithEvents frmDetails As frmInternal_activity_details

    Private currentPDFSetting As PDFSettings
    Private dtPdf_table As DataTable

    ''' <summary>
    ''' Created with the form, so it is never Nothing when first used, unlike the other collection
    ''' fields.
    ''' </summary>
    Private queueRow_updates As New SingleQueue(Of Webservice_Write)

    Private previous_row_handle As Integer
    Private close_after_ws_write As Boolean
    Private press_down_after_save_current_row As Boolean
    Private listManager As ListManager
    Private strCurrent_sql_dropdown_value As String
    Private dtCopy_of_rows As DataTable
    Private dictRecord_no_set_value As Dictionary(Of Integer, String)
    Private dictDefault_sql_Record_no_set_value As Dictionary(Of Integer, String)


    Private dtDefault_sql_copy_of_rows As DataTable

    Private dtTags As DataTable
    Private dsReloaded_entered_values As DataSet

    Private intTop_row As Integer
    Private intSelected_row_handle As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal (disposing True) and only if the
            ' container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally, so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
