Partial Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnStop_reason_77 As Button
    Friend WithEvents btnStop_reason_78 As Button
    Friend WithEvents btnStop_reason_79 As Button
    Friend WithEvents btnStop_reason_80 As Button
    Friend WithEvents btnStop_reason_81 As Button
    Friend WithEvents btnStop_reason_82 As Button
    Friend WithEvents btnStop_reason_83 As Button
    Friend WithEvents btnStop_reason_84 As Button
    Friend WithEvents btnStop_reason_85 As Button
    Friend WithEvents btnStop_reason_86 As Button
    Friend WithEvents btnStop_reason_87 As Button
    Friend WithEvents btnStop_reason_88 As Button
    Friend WithEvents btnStop_reason_89 As Button
    Friend WithEvents btnStop_reason_90 As Button
    Friend WithEvents btnStop_reason_91 As Button
    Friend WithEvents btnStop_reason_92 As Button
    Friend WithEvents btnStop_reason_93 As Button
    Friend WithEvents btnStop_reason_94 As Button
    Friend WithEvents btnStop_reason_95 As Button
    Friend WithEvents btnStop_reason_100 As Button
    Friend WithEvents btnStop_reason_99 As Button
    Friend WithEvents btnStop_reason_98 As Button
    Friend WithEvents btnStop_reason_97 As Button
    Friend WithEvents tlpStopreasons_101_to_125 As TableLayoutPanel
    Friend WithEvents btnStop_reason_121 As Button
    Friend WithEvents btnStop_reason_101 As Button
    Friend WithEvents btnStop_reason_102 As Button
    Friend WithEvents btnStop_reason_103 As Button
    Friend WithEvents btnStop_reason_104 As Button
    Friend WithEvents btnStop_reason_105 As Button
    Friend WithEvents btnStop_reason_106 As Button
    Friend WithEvents btnStop_reason_107 As Button
    Friend WithEvents btnStop_reason_108 As Button
    Friend WithEvents btnStop_reason_109 As Button
    Friend WithEvents btnStop_reason_110 As Button
    Friend WithEvents btnStop_reason_111 As Button
    Friend WithEvents btnStop_reason_112 As Button
    Friend WithEvents btnStop_reason_113 As Button
    Friend WithEvents btnStop_reason_114 As Button
    Friend WithEvents btnStop_reason_115 As Button
    Friend WithEvents btnStop_reason_116 As Button
    Friend WithEvents btnStop_reason_117 As Button
    Friend WithEvents btnStop_reason_118 As Button
End Class
