Partial Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnStop_reason_35 As Button
    Friend WithEvents btnStop_reason_36 As Button
    Friend WithEvents btnStop_reason_37 As Button
    Friend WithEvents btnStop_reason_38 As Button
    Friend WithEvents btnStop_reason_39 As Button
    Friend WithEvents btnStop_reason_40 As Button
    Friend WithEvents btnStop_reason_41 As Button
    Friend WithEvents btnStop_reason_42 As Button
    Friend WithEvents btnStop_reason_43 As Button
    Friend WithEvents btnStop_reason_44 As Button
    Friend WithEvents btnStop_reason_45 As Button
    Friend WithEvents btnStop_reason_50 As Button
    Friend WithEvents btnStop_reason_49 As Button
    Friend WithEvents btnStop_reason_48 As Button
    Friend WithEvents btnStop_reason_47 As Button
    Friend WithEvents tlpStopreasons_51_to_75 As TableLayoutPanel
    Friend WithEvents btnStop_reason_71 As Button
    Friend WithEvents btnStop_reason_51 As Button
    Friend WithEvents btnStop_reason_52 As Button
    Friend WithEvents btnStop_reason_53 As Button
    Friend WithEvents btnStop_reason_54 As Button
    Friend WithEvents btnStop_reason_55 As Button
    Friend WithEvents btnStop_reason_56 As Button
    Friend WithEvents btnStop_reason_57 As Button
    Friend WithEvents btnStop_reason_58 As Button
    Friend WithEvents btnStop_reason_59 As Button
    Friend WithEvents btnStop_reason_60 As Button
    Friend WithEvents btnStop_reason_61 As Button
    Friend WithEvents btnStop_reason_62 As Button
    Friend WithEvents btnStop_reason_63 As Button
    Friend WithEvents btnStop_reason_64 As Button
    Friend WithEvents btnStop_reason_65 As Button
    Friend WithEvents btnStop_reason_66 As Button
    Friend WithEvents btnStop_reason_67 As Button
    Friend WithEvents btnStop_reason_68 As Button
    Friend WithEvents btnStop_reason_69 As Button
    Friend WithEvents btnStop_reason_70 As Button
    Friend WithEvents btnStop_reason_75 As Button
    Friend WithEvents btnStop_reason_74 As Button
    Friend WithEvents btnStop_reason_73 As Button
    Friend WithEvents btnStop_reason_72 As Button
    Friend WithEvents tlpStopreasons_76_to_100 As TableLayoutPanel
    Friend WithEvents btnStop_reason_96 As Button
    Friend WithEvents btnStop_reason_76 As Button
End Class
