Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblCavity_reduction_insert_description54 As Label
    Friend WithEvents lblCavity_reduction_insert_id54 As Label
    Friend WithEvents gpbCavity_reduction48 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description48 As Label
    Friend WithEvents lblCavity_reduction_insert_id48 As Label
    Friend WithEvents gpbCavity_reduction47 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description47 As Label
    Friend WithEvents lblCavity_reduction_insert_id47 As Label
    Friend WithEvents gpbCavity_reduction53 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description53 As Label
    Friend WithEvents lblCavity_reduction_insert_id53 As Label
    Friend WithEvents gpbCavity_reduction52 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description52 As Label
    Friend WithEvents lblCavity_reduction_insert_id52 As Label
    Friend WithEvents gpbCavity_reduction51 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description51 As Label
    Friend WithEvents lblCavity_reduction_insert_id51 As Label
    Friend WithEvents gpbCavity_reduction50 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description50 As Label
    Friend WithEvents lblCavity_reduction_insert_id50 As Label
    Friend WithEvents gpbCavity_reduction46 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description46 As Label
    Friend WithEvents lblCavity_reduction_insert_id46 As Label
    Friend WithEvents gpbCavity_reduction45 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description45 As Label
    Friend WithEvents lblCavity_reduction_insert_id45 As Label
    Friend WithEvents gpbCavity_reduction44 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description44 As Label
    Friend WithEvents lblCavity_reduction_insert_id44 As Label
    Friend WithEvents gpbCavity_reduction43 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description43 As Label
    Friend WithEvents lblCavity_reduction_insert_id43 As Label
    Friend WithEvents gpbCavity_reduction42 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description42 As Label
    Friend WithEvents lblCavity_reduction_insert_id42 As Label
    Friend WithEvents gpbCavity_reduction40 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description40 As Label
    Friend WithEvents lblCavity_reduction_insert_id40 As Label
    Friend WithEvents gpbCavity_reduction32 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description32 As Label
End Class
