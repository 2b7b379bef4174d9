Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tpMain_pane As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tnpCreate_certificate As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpLoad_certificate As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tblpCreate_certificate As TableLayoutPanel
    Friend WithEvents gcCreate_certificate_selection As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpSelection As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gcSelection_delivery_no As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tlpSelection_delivery_no As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSelection_delivery_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teSelection_order_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnGet_delivery_info As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwGet_delivery_info As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblSelection_order_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_part_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_product_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_quantity_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_production_order_number_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_part_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_address_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_address_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_production_order_number As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_customer_part_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_order_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_product As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSelection_part_no As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwGet_product_info As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcpTest As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcTests As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTests As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSelection_work_order_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teSelection_work_order_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelection_add_work_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelection_remove_work_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbxSelection_work_order As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnSelection_get_tests As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwGet_tests As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblSelection_address_1_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection_address_2_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreate_certificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose_selection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpSearch_certificate As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gpcSearch_certificate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcpCertificates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcCertificates As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCertificates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tblpSearch_certificates As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSearch_certificate_no As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSearch_certifcate_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teSearch_certificate_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bgwLoad_tests_to_grid As System.ComponentModel.BackgroundWorker
    Friend WithEvents teSelection_quantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelection_search_order_nr As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpen_test As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel_certificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_certificate_replace_values As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tpInspect_certificate As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tblpInspect_certificate As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents lblInspect_certificate_certificate_number_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_part_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_product_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_quantity_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_p_order_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_part_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_address_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_address_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_p_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_part_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_certificate_number As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_product As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_work_order_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_address_1_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_customer_address_2_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnInspect_get_replace_values As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbxInspect_certificate_work_order As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lblInspect_certificate_part_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInspect_certificate_quantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcInspect_certificate_certificate_no As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents lblInspect_certificate_search_certificate_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teInspect_certificate_search_certificate_number As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnInspect_certificate_get_certificate_number As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcInspect_certificate As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInspect_certificate As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnInspect_certificate_close As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInspect_certificate_open_test As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_inspect_certificate As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnInspect_certificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents teSelection_operation As TextEdit
    Friend WithEvents lblSelection_operation_label As DevExpress.XtraEditors.LabelControl

#Region "Parameters"

    Private strOrder_no As String
    Private strProduct As String
    Private dblQuantity As Double
    Private strCustomer As String
    Private strCustomer_address_1 As String
    Private strCustomer_address_2 As String
    Private strCustomer_work_order_no As String
    Private strCustomer_part_no As String


    Private strPart_no As String
    Private strPart_type_id As String

    Private dsDelivery As DataSet
    Private dsCustomer As DataSet
    Private dsCustomerOrders As DataSet
    Private dsTests As DataSet
    Private dsCertificates As DataSet

    Private lstSend_work_order_no As List(Of String)

    Private ttTranslate_tables As Translate_Tables

    Private dsInspected_certificate_head As DataSet
    Private dsInspected_certificate_lines As DataSet
    Private dsInspected_certificate_data_selection As DataSet

#End Region

End Class
