Partial Class frmQuick_touch
    Inherits System.Windows.Forms.Form


    Friend WithEvents btnM_77 As Button
    Friend WithEvents btnM_78 As Button
    Friend WithEvents btnM_79 As Button
    Friend WithEvents btnM_80 As Button
    Friend WithEvents btnM_81 As Button
    Friend WithEvents btnM_82 As Button
    Friend WithEvents btnM_83 As Button
    Friend WithEvents btnM_84 As Button
    Friend WithEvents btnM_85 As Button
    Friend WithEvents btnM_86 As Button
    Friend WithEvents btnM_87 As Button
    Friend WithEvents btnM_88 As Button
    Friend WithEvents btnM_89 As Button
    Friend WithEvents btnM_90 As Button
    Friend WithEvents btnM_91 As Button
    Friend WithEvents btnM_92 As Button
    Friend WithEvents btnM_93 As Button
    Friend WithEvents btnM_94 As Button
    Friend WithEvents btnM_95 As Button
    Friend WithEvents btnM_100 As Button
    Friend WithEvents btnM_99 As Button
    Friend WithEvents btnM_98 As Button
    Friend WithEvents btnM_97 As Button
    Friend WithEvents btnM_121 As Button
    Friend WithEvents btnM_101 As Button
    Friend WithEvents btnM_102 As Button
    Friend WithEvents btnM_103 As Button
    Friend WithEvents btnM_104 As Button
    Friend WithEvents btnM_105 As Button
    Friend WithEvents btnM_106 As Button
    Friend WithEvents btnM_107 As Button
    Friend WithEvents btnM_108 As Button
    Friend WithEvents btnM_109 As Button
    Friend WithEvents btnM_110 As Button
    Friend WithEvents btnM_111 As Button
    Friend WithEvents btnM_112 As Button
    Friend WithEvents btnM_113 As Button
    Friend WithEvents btnM_114 As Button
    Friend WithEvents btnM_115 As Button
    Friend WithEvents btnM_116 As Button
    Friend WithEvents btnM_117 As Button
    Friend WithEvents btnM_118 As Button
    Friend WithEvents btnM_119 As Button
    Friend WithEvents btnM_120 As Button
    Friend WithEvents btnM_125 As Button
    Friend WithEvents btnM_124 As Button
    Friend WithEvents btnM_123 As Button
End Class
