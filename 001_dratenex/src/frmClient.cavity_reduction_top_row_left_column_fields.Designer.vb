Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblCavity_reduction_insert_description8 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id8 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction65 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description65 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id65 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction49 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description49 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id49 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction57 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description57 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id57 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction33 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description33 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id33 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction25 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description25 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id25 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction41 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description41 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id41 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction17 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description17 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id17 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description9 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id9 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description7 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id7 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description6 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id6 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description5 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id5 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description3 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id3 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description2 As System.Windows.Forms.Label
End Class
