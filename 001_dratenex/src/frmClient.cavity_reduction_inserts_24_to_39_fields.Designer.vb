Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblCavity_reduction_insert_id32 As Label
    Friend WithEvents gpbCavity_reduction39 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description39 As Label
    Friend WithEvents lblCavity_reduction_insert_id39 As Label
    Friend WithEvents gpbCavity_reduction31 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description31 As Label
    Friend WithEvents lblCavity_reduction_insert_id31 As Label
    Friend WithEvents gpbCavity_reduction38 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description38 As Label
    Friend WithEvents lblCavity_reduction_insert_id38 As Label
    Friend WithEvents gpbCavity_reduction37 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description37 As Label
    Friend WithEvents lblCavity_reduction_insert_id37 As Label
    Friend WithEvents gpbCavity_reduction36 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description36 As Label
    Friend WithEvents lblCavity_reduction_insert_id36 As Label
    Friend WithEvents gpbCavity_reduction35 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description35 As Label
    Friend WithEvents lblCavity_reduction_insert_id35 As Label
    Friend WithEvents gpbCavity_reduction34 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description34 As Label
    Friend WithEvents lblCavity_reduction_insert_id34 As Label
    Friend WithEvents gpbCavity_reduction30 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description30 As Label
    Friend WithEvents lblCavity_reduction_insert_id30 As Label
    Friend WithEvents gpbCavity_reduction29 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description29 As Label
    Friend WithEvents lblCavity_reduction_insert_id29 As Label
    Friend WithEvents gpbCavity_reduction28 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description28 As Label
    Friend WithEvents lblCavity_reduction_insert_id28 As Label
    Friend WithEvents gpbCavity_reduction27 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description27 As Label
    Friend WithEvents lblCavity_reduction_insert_id27 As Label
    Friend WithEvents gpbCavity_reduction26 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description26 As Label
    Friend WithEvents lblCavity_reduction_insert_id26 As Label
    Friend WithEvents gpbCavity_reduction24 As GroupBox
    Friend WithEvents lblCavity_reduction_insert_description24 As Label
    Friend WithEvents lblCavity_reduction_insert_id24 As Label

End Class
