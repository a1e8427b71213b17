Partial Class frmResultQuestionnaire
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _chkQ_137 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_138 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_139 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_140 As System.Windows.Forms.CheckBox
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Frame35 As System.Windows.Forms.GroupBox
    Public WithEvents Frame34 As System.Windows.Forms.GroupBox
    Public WithEvents _chkQ_136 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_135 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_134 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_133 As System.Windows.Forms.CheckBox
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Frame33 As System.Windows.Forms.GroupBox
    Public WithEvents Frame32 As System.Windows.Forms.GroupBox
    Public WithEvents Frame16 As System.Windows.Forms.GroupBox
    Public WithEvents _chkQ_110 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_109 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_108 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_107 As System.Windows.Forms.CheckBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Frame31 As System.Windows.Forms.GroupBox
    Public WithEvents Frame30 As System.Windows.Forms.GroupBox
    Public WithEvents _chkQ_132 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_131 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_129 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_130 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_127 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_128 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_125 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_126 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_111 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_112 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_113 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_114 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_115 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_116 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_117 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_118 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_119 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_120 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_121 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_122 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_123 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_124 As System.Windows.Forms.CheckBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Frame29 As System.Windows.Forms.GroupBox
    Public WithEvents Frame28 As System.Windows.Forms.GroupBox
    Public WithEvents Frame15 As System.Windows.Forms.GroupBox
    Public WithEvents _chkQ_91 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_92 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_93 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_94 As System.Windows.Forms.CheckBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Frame27 As System.Windows.Forms.GroupBox
    Public WithEvents Frame26 As System.Windows.Forms.GroupBox
    Public WithEvents _chkQ_106 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_105 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_104 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_103 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_102 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_101 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_100 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_99 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_98 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_97 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_96 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_95 As System.Windows.Forms.CheckBox
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Frame25 As System.Windows.Forms.GroupBox
    Public WithEvents Frame24 As System.Windows.Forms.GroupBox
    Public WithEvents Frame14 As System.Windows.Forms.GroupBox
    Public WithEvents _chkQ_89 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_90 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_75 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_76 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_77 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_78 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_79 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_80 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_81 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_82 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_83 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_84 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_85 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_86 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_87 As System.Windows.Forms.CheckBox
    Public WithEvents _chkQ_88 As System.Windows.Forms.CheckBox
End Class
