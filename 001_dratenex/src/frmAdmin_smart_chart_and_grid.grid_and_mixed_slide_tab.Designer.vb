Partial Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents dgvAdmin_attention_smartgrid As DataGridView
    Friend WithEvents btnAdmin_attention_smartgrid_cancel As Button
    Friend WithEvents btnAdmin_attention_smartgrid_save As Button
    Friend WithEvents btnAdmin_attention_smartgrid_delete As Button
    Friend WithEvents btnAdmin_attention_smartgrid_edit As Button
    Friend WithEvents btnAdmin_attention_smartgrid_update As Button
    Friend WithEvents dgvAdmin_attention_smartchart As DataGridView
    Friend WithEvents tpMixed_slide As TabPage
    Friend WithEvents dgvMixed_slide As DataGridView
    Friend WithEvents cbxMixed_slide_object_ID_4 As ComboBox
    Friend WithEvents lblMixed_slide_object_ID_4 As Label
    Friend WithEvents cbxMixed_slide_type_4 As ComboBox
    Friend WithEvents lblMixed_slide_type_4 As Label
    Friend WithEvents cbxMixed_slide_object_ID_3 As ComboBox
    Friend WithEvents lblMixed_slide_object_ID_3 As Label
    Friend WithEvents cbxMixed_slide_type_3 As ComboBox
    Friend WithEvents lblMixed_slide_type_3 As Label
    Friend WithEvents cbxMixed_slide_object_ID_2 As ComboBox
    Friend WithEvents lblMixed_slide_object_ID_2 As Label
    Friend WithEvents cbxMixed_slide_type_2 As ComboBox
    Friend WithEvents lblMixed_slide_type_2 As Label
    Friend WithEvents cbxMixed_slide_object_ID_1 As ComboBox
    Friend WithEvents lblMixed_slide_object_ID_1 As Label
    Friend WithEvents txtMixed_slide_slideID As TextBox
    Friend WithEvents lblMixedSlide_slide_ID As Label
    Friend WithEvents cbxMixed_slide_type_1 As ComboBox
    Friend WithEvents lblMixed_slide_type_1 As Label
    Friend WithEvents lblAdmin_smartchart_and_grid_sql_query_link_header As Label
    Friend WithEvents txtMixedSlide_slide_description As TextBox
    Friend WithEvents lblMixedSlide_slide_description As Label
    Friend WithEvents cbxMixed_slide_object_ID_6 As ComboBox
    Friend WithEvents lblMixed_slide_object_ID_6 As Label
    Friend WithEvents cbxMixed_slide_type_6 As ComboBox
    Friend WithEvents lblMixed_slide_type_6 As Label
    Friend WithEvents cbxMixed_slide_object_ID_5 As ComboBox
    Friend WithEvents lblMixed_slide_object_ID_5 As Label
    Friend WithEvents cbxMixed_slide_type_5 As ComboBox
    Friend WithEvents lblMixed_slide_type_5 As Label
    Friend WithEvents lblMixed_smart_chart_config As Label
    Friend WithEvents cbxMixed_slide_config As ComboBox
    Friend WithEvents picConfig_selection As PictureBox

    Friend WithEvents tabpWeb As TabPage
    Friend WithEvents dgvWeb As DataGridView
    Friend WithEvents txtWeb_adress As TextBox
    Friend WithEvents lblWeb_adress As Label
    Friend WithEvents txtWeb_header_size_pixels As TextBox
    Friend WithEvents lblWeb_header_size_pixels As Label
    Friend WithEvents txtWeb_heading_fontsize As TextBox
    Friend WithEvents lblWeb_heading_fontsize As Label
    Friend WithEvents cbxWeb_header_font As ComboBox
    Friend WithEvents lblWeb_header_font As Label
End Class
