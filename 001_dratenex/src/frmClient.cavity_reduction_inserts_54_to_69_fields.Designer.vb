Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents gpbCavity_reduction64 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description64 As Label
    Friend WithEvents lblCavity_reduction_insert_id64 As Label
    Friend WithEvents gpbCavity_reduction69 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description69 As Label
    Friend WithEvents lblCavity_reduction_insert_id69 As Label
    Friend WithEvents gpbCavity_reduction68 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description68 As Label
    Friend WithEvents lblCavity_reduction_insert_id68 As Label
    Friend WithEvents gpbCavity_reduction63 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description63 As Label
    Friend WithEvents lblCavity_reduction_insert_id63 As Label
    Friend WithEvents gpbCavity_reduction62 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description62 As Label
    Friend WithEvents lblCavity_reduction_insert_id62 As Label
    Friend WithEvents gpbCavity_reduction61 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description61 As Label
    Friend WithEvents lblCavity_reduction_insert_id61 As Label
    Friend WithEvents gpbCavity_reduction60 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description60 As Label
    Friend WithEvents lblCavity_reduction_insert_id60 As Label
    Friend WithEvents gpbCavity_reduction67 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description67 As Label
    Friend WithEvents lblCavity_reduction_insert_id67 As Label
    Friend WithEvents gpbCavity_reduction59 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description59 As Label
    Friend WithEvents lblCavity_reduction_insert_id59 As Label
    Friend WithEvents gpbCavity_reduction66 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description66 As Label
    Friend WithEvents lblCavity_reduction_insert_id66 As Label
    Friend WithEvents gpbCavity_reduction58 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description58 As Label
    Friend WithEvents lblCavity_reduction_insert_id58 As Label
    Friend WithEvents gpbCavity_reduction56 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description56 As Label
    Friend WithEvents lblCavity_reduction_insert_id56 As Label
    Friend WithEvents gpbCavity_reduction55 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description55 As Label
    Friend WithEvents lblCavity_reduction_insert_id55 As Label
    Friend WithEvents gpbCavity_reduction54 As GroupBox
End Class
