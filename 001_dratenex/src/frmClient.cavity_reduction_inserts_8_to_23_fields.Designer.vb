Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents gpbCavity_reduction23 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description23 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id23 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description22 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id22 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction21 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description21 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id21 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction20 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description20 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id20 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction19 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description19 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id19 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction18 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description18 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id18 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction16 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description16 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id16 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction15 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description15 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id15 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction14 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description14 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id14 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description12 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id12 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction13 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description13 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id13 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction11 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description11 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id11 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction10 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCavity_reduction_insert_description10 As System.Windows.Forms.Label
    Friend WithEvents lblCavity_reduction_insert_id10 As System.Windows.Forms.Label
    Friend WithEvents gpbCavity_reduction8 As System.Windows.Forms.GroupBox
End Class
