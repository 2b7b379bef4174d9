Partial Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnM_122 As System.Windows.Forms.Button
    Friend WithEvents tabpStop_reason_1 As System.Windows.Forms.TabPage
    Friend WithEvents tabpStop_reason_2 As System.Windows.Forms.TabPage
    Friend WithEvents tabpStop_reason_3 As System.Windows.Forms.TabPage
    Friend WithEvents tabpStop_reason_4 As System.Windows.Forms.TabPage
    Friend WithEvents tabpStop_reason_5 As System.Windows.Forms.TabPage
    Friend WithEvents bgwLoad_stopreasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tlpStopreasons_1_to_25 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnStop_reason_21 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_1 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_2 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_3 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_4 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_5 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_6 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_7 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_8 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_9 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_10 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_11 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_12 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_13 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_14 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_15 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_16 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_17 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_18 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_19 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_20 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_25 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_24 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_23 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_22 As System.Windows.Forms.Button
    Friend WithEvents tlpStopreasons_26_to_50 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnStop_reason_46 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_26 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_27 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_28 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_29 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_30 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_31 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_32 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_33 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_34 As System.Windows.Forms.Button

End Class
