Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblImage_from_sql4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImage_from_sql4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbImage_from_sql4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblImage_from_sql3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImage_from_sql3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbImage_from_sql3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblImage_from_sql2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImage_from_sql2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbImage_from_sql2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblImage_from_sql_image As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImage_from_sql_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImage_from_sql1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImage_from_sql1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbImage_from_sql1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOV_tone_direction As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeOV_tone_direction As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ceOV_tone_dark As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblOV_tone_dark As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOV_Tone_light As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblOV_tone_light As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOV_tone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblOV_tone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabpOther3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblRun_image1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRun_image2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceRun_image2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceRun_image1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblST_orientation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbST_orientation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tabpMachine_and_sql As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcMachine_and_sql As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbMachine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSQL_query As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSql_query As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSql_query As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_machines As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_sql_querries As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCopy_and_paste As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbWarnIfNoStopReason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblWarningColor As Label
    Friend WithEvents lblWarnAfterXSeconds As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seWarnIfNoStopReason As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ceWarnIfNoStopReason As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblWarnIfNoStopReason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceShowMachinePriority As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblShowMachinePriority As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachinePriorityHeight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seShowMachinePriorityHeight As DevExpress.XtraEditors.SpinEdit
End Class
