' Declares, for a partial XtraForm class marked as designer-generated, the controls it holds as
' Friend WithEvents fields, including a tab page of PDF header options with a grid and a preview
' label, plus three private fields for form state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new control to a field moves any Handles-bound handlers to it;
    ''' Friend opens the field to the whole assembly.
    ''' </summary>
    Friend WithEvents lblThree_step_indicator_header_preview As System.Windows.Forms.Label
    Friend WithEvents cbxGauge_component_background_color As System.Windows.Forms.ComboBox
    Friend WithEvents lblGauge_component_background_color As System.Windows.Forms.Label
    ''' <summary>
    ''' These short type names rely on System.Windows.Forms being imported.
    ''' </summary>
    Friend WithEvents tpPDF As TabPage
    Friend WithEvents lblPDF_header_underline As Label
    Friend WithEvents chkPDF_header_underline As CheckBox
    Friend WithEvents lblPDF_header_italics As Label
    Friend WithEvents chkPDF_header_italics As CheckBox
    Friend WithEvents lblPDF_header_bold As Label
    Friend WithEvents chkPDF_header_bold As CheckBox
    Friend WithEvents cbxPDF_file_category As ComboBox
    Friend WithEvents lblPDF_file_category As Label
    Friend WithEvents dgvPDF As DataGridView
    Friend WithEvents cbxPDF_file As ComboBox
    Friend WithEvents lblPDF_file As Label
    Friend WithEvents txtPDF_object_id As TextBox
    Friend WithEvents lblPDF_object_id As Label
    Friend WithEvents lblPDF_header_text_preview As Label
    Friend WithEvents txtPDF_header_size As TextBox
    Friend WithEvents lblPDF_header_size As Label
    Friend WithEvents txtPDF_header_fontsize As TextBox
    Friend WithEvents lblPDF_header_fontsize As Label
    Friend WithEvents txtPDF_header_text As TextBox
    Friend WithEvents lblPDF_header_text As Label
    Friend WithEvents cbxPDF_header_font As ComboBox
    Friend WithEvents lblPDF_header_font As Label
    Friend WithEvents txtPDF_description As TextBox
    Friend WithEvents lblPDF_description As Label

    ''' <summary>
    ''' With no initializers, these start as zero, Nothing and Nothing, so the dictionary must be
    ''' created before use.
    ''' </summary>
    Private iLast_selected_record_no As Integer
    Private strRun_mode As String
    Private dictConfig_pictures As Dictionary(Of String, Image)

End Class
