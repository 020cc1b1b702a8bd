<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrvIdListview
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Panel1 = New System.Windows.Forms.Panel
        Me._Lid_142 = New System.Windows.Forms.Label()
        Me._Lidc_142 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me._LIdL_4 = New System.Windows.Forms.Label()
        Me._Lid_141 = New System.Windows.Forms.Label()
        Me._Lidc_141 = New System.Windows.Forms.Label()
        Me._Lid_140 = New System.Windows.Forms.Label()
        Me._Lidc_140 = New System.Windows.Forms.Label()
        Me._Lid_139 = New System.Windows.Forms.Label()
        Me._Lidc_139 = New System.Windows.Forms.Label()
        Me._Lid_138 = New System.Windows.Forms.Label()
        Me._Lidc_138 = New System.Windows.Forms.Label()
        Me._Lid_137 = New System.Windows.Forms.Label()
        Me._Lidc_137 = New System.Windows.Forms.Label()
        Me._Lid_136 = New System.Windows.Forms.Label()
        Me._Lidc_136 = New System.Windows.Forms.Label()
        Me._Lid_135 = New System.Windows.Forms.Label()
        Me._Lidc_135 = New System.Windows.Forms.Label()
        Me._Lid_134 = New System.Windows.Forms.Label()
        Me._Lidc_134 = New System.Windows.Forms.Label()
        Me._Lid_133 = New System.Windows.Forms.Label()
        Me._Lidc_133 = New System.Windows.Forms.Label()
        Me._Lid_132 = New System.Windows.Forms.Label()
        Me._Lidc_132 = New System.Windows.Forms.Label()
        Me._Lid_131 = New System.Windows.Forms.Label()
        Me._Lidc_131 = New System.Windows.Forms.Label()
        Me._Lid_130 = New System.Windows.Forms.Label()
        Me._Lidc_130 = New System.Windows.Forms.Label()
        Me._Lid_129 = New System.Windows.Forms.Label()
        Me._Lidc_129 = New System.Windows.Forms.Label()
        Me._Lid_128 = New System.Windows.Forms.Label()
        Me._Lidc_128 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me._Lid_127 = New System.Windows.Forms.Label()
        Me._Lidc_127 = New System.Windows.Forms.Label()
        Me._Lid_126 = New System.Windows.Forms.Label()
        Me._Lidc_126 = New System.Windows.Forms.Label()
        Me._Lid_125 = New System.Windows.Forms.Label()
        Me._Lidc_125 = New System.Windows.Forms.Label()
        Me._Lid_124 = New System.Windows.Forms.Label()
        Me._Lidc_124 = New System.Windows.Forms.Label()
        Me._Lid_123 = New System.Windows.Forms.Label()
        Me._Lidc_123 = New System.Windows.Forms.Label()
        Me._Lid_122 = New System.Windows.Forms.Label()
        Me._Lidc_122 = New System.Windows.Forms.Label()
        Me._Lid_121 = New System.Windows.Forms.Label()
        Me._Lidc_121 = New System.Windows.Forms.Label()
        Me._Lid_120 = New System.Windows.Forms.Label()
        Me._Lidc_120 = New System.Windows.Forms.Label()
        Me._Lid_119 = New System.Windows.Forms.Label()
        Me._Lidc_119 = New System.Windows.Forms.Label()
        Me._Lid_118 = New System.Windows.Forms.Label()
        Me._Lidc_118 = New System.Windows.Forms.Label()
        Me._Lid_117 = New System.Windows.Forms.Label()
        Me._Lidc_117 = New System.Windows.Forms.Label()
        Me._Lid_116 = New System.Windows.Forms.Label()
        Me._Lidc_116 = New System.Windows.Forms.Label()
        Me._Lid_115 = New System.Windows.Forms.Label()
        Me._Lidc_115 = New System.Windows.Forms.Label()
        Me._Lid_114 = New System.Windows.Forms.Label()
        Me._Lidc_114 = New System.Windows.Forms.Label()
        Me._Lid_113 = New System.Windows.Forms.Label()
        Me._Lidc_113 = New System.Windows.Forms.Label()
        Me._Lid_112 = New System.Windows.Forms.Label()
        Me._Lidc_112 = New System.Windows.Forms.Label()
        Me._Lid_111 = New System.Windows.Forms.Label()
        Me._Lidc_111 = New System.Windows.Forms.Label()
        Me._Lid_110 = New System.Windows.Forms.Label()
        Me._Lidc_110 = New System.Windows.Forms.Label()
        Me._Lid_109 = New System.Windows.Forms.Label()
        Me._Lidc_109 = New System.Windows.Forms.Label()
        Me._Lid_108 = New System.Windows.Forms.Label()
        Me._Lidc_108 = New System.Windows.Forms.Label()
        Me._Lid_107 = New System.Windows.Forms.Label()
        Me._Lidc_107 = New System.Windows.Forms.Label()
        Me._Lid_106 = New System.Windows.Forms.Label()
        Me._Lidc_106 = New System.Windows.Forms.Label()
        Me._Lid_105 = New System.Windows.Forms.Label()
        Me._Lidc_105 = New System.Windows.Forms.Label()
        Me._Lid_104 = New System.Windows.Forms.Label()
        Me._Lidc_104 = New System.Windows.Forms.Label()
        Me._Lid_103 = New System.Windows.Forms.Label()
        Me._Lidc_103 = New System.Windows.Forms.Label()
        Me._Lid_102 = New System.Windows.Forms.Label()
        Me._Lidc_102 = New System.Windows.Forms.Label()
        Me._Lid_101 = New System.Windows.Forms.Label()
        Me._Lidc_101 = New System.Windows.Forms.Label()
        Me._Lid_100 = New System.Windows.Forms.Label()
        Me._Lidc_100 = New System.Windows.Forms.Label()
        Me._Lid_99 = New System.Windows.Forms.Label()
        Me._Lidc_99 = New System.Windows.Forms.Label()
        Me._Lid_98 = New System.Windows.Forms.Label()
        Me._Lidc_98 = New System.Windows.Forms.Label()
        Me._Lid_97 = New System.Windows.Forms.Label()
        Me._Lidc_97 = New System.Windows.Forms.Label()
        Me._Lid_96 = New System.Windows.Forms.Label()
        Me._Lidc_96 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me._LIdL_3 = New System.Windows.Forms.Label()
        Me._Lid_95 = New System.Windows.Forms.Label()
        Me._Lidc_95 = New System.Windows.Forms.Label()
        Me._Lid_94 = New System.Windows.Forms.Label()
        Me._Lidc_94 = New System.Windows.Forms.Label()
        Me._Lid_93 = New System.Windows.Forms.Label()
        Me._Lidc_93 = New System.Windows.Forms.Label()
        Me._Lid_92 = New System.Windows.Forms.Label()
        Me._Lidc_92 = New System.Windows.Forms.Label()
        Me._Lid_91 = New System.Windows.Forms.Label()
        Me._Lidc_91 = New System.Windows.Forms.Label()
        Me._Lid_90 = New System.Windows.Forms.Label()
        Me._Lidc_90 = New System.Windows.Forms.Label()
        Me._Lid_89 = New System.Windows.Forms.Label()
        Me._Lidc_89 = New System.Windows.Forms.Label()
        Me._Lid_88 = New System.Windows.Forms.Label()
        Me._Lidc_88 = New System.Windows.Forms.Label()
        Me._Lid_87 = New System.Windows.Forms.Label()
        Me._Lidc_87 = New System.Windows.Forms.Label()
        Me._Lid_86 = New System.Windows.Forms.Label()
        Me._Lidc_86 = New System.Windows.Forms.Label()
        Me._Lid_85 = New System.Windows.Forms.Label()
        Me._Lidc_85 = New System.Windows.Forms.Label()
        Me._Lid_84 = New System.Windows.Forms.Label()
        Me._Lidc_84 = New System.Windows.Forms.Label()
        Me._Lid_83 = New System.Windows.Forms.Label()
        Me._Lidc_83 = New System.Windows.Forms.Label()
        Me._Lid_82 = New System.Windows.Forms.Label()
        Me._Lidc_82 = New System.Windows.Forms.Label()
        Me._Lid_81 = New System.Windows.Forms.Label()
        Me._Lidc_81 = New System.Windows.Forms.Label()
        Me._Lid_80 = New System.Windows.Forms.Label()
        Me._Lidc_80 = New System.Windows.Forms.Label()
        Me._Lid_79 = New System.Windows.Forms.Label()
        Me._Lidc_79 = New System.Windows.Forms.Label()
        Me._Lid_78 = New System.Windows.Forms.Label()
        Me._Lidc_78 = New System.Windows.Forms.Label()
        Me._Lid_77 = New System.Windows.Forms.Label()
        Me._Lidc_77 = New System.Windows.Forms.Label()
        Me._Lid_76 = New System.Windows.Forms.Label()
        Me._Lidc_76 = New System.Windows.Forms.Label()
        Me._Lid_75 = New System.Windows.Forms.Label()
        Me._Lidc_75 = New System.Windows.Forms.Label()
        Me._Lid_74 = New System.Windows.Forms.Label()
        Me._Lidc_74 = New System.Windows.Forms.Label()
        Me._Lid_73 = New System.Windows.Forms.Label()
        Me._Lidc_73 = New System.Windows.Forms.Label()
        Me._Lid_72 = New System.Windows.Forms.Label()
        Me._Lidc_72 = New System.Windows.Forms.Label()
        Me._Lid_71 = New System.Windows.Forms.Label()
        Me._Lidc_71 = New System.Windows.Forms.Label()
        Me._Lid_70 = New System.Windows.Forms.Label()
        Me._Lidc_70 = New System.Windows.Forms.Label()
        Me._Lid_69 = New System.Windows.Forms.Label()
        Me._Lidc_69 = New System.Windows.Forms.Label()
        Me._Lid_68 = New System.Windows.Forms.Label()
        Me._Lidc_68 = New System.Windows.Forms.Label()
        Me._Lid_67 = New System.Windows.Forms.Label()
        Me._Lidc_67 = New System.Windows.Forms.Label()
        Me._Lid_66 = New System.Windows.Forms.Label()
        Me._Lidc_66 = New System.Windows.Forms.Label()
        Me._Lid_65 = New System.Windows.Forms.Label()
        Me._Lidc_65 = New System.Windows.Forms.Label()
        Me._Lid_64 = New System.Windows.Forms.Label()
        Me._Lidc_64 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me._LIdL_2 = New System.Windows.Forms.Label()
        Me._Lid_63 = New System.Windows.Forms.Label()
        Me._Lidc_63 = New System.Windows.Forms.Label()
        Me._Lid_62 = New System.Windows.Forms.Label()
        Me._Lidc_62 = New System.Windows.Forms.Label()
        Me._Lid_61 = New System.Windows.Forms.Label()
        Me._Lidc_61 = New System.Windows.Forms.Label()
        Me._Lid_60 = New System.Windows.Forms.Label()
        Me._Lidc_60 = New System.Windows.Forms.Label()
        Me._Lid_59 = New System.Windows.Forms.Label()
        Me._Lidc_59 = New System.Windows.Forms.Label()
        Me._Lid_58 = New System.Windows.Forms.Label()
        Me._Lidc_58 = New System.Windows.Forms.Label()
        Me._Lid_57 = New System.Windows.Forms.Label()
        Me._Lidc_57 = New System.Windows.Forms.Label()
        Me._Lid_56 = New System.Windows.Forms.Label()
        Me._Lidc_56 = New System.Windows.Forms.Label()
        Me._Lid_55 = New System.Windows.Forms.Label()
        Me._Lidc_55 = New System.Windows.Forms.Label()
        Me._Lid_54 = New System.Windows.Forms.Label()
        Me._Lidc_54 = New System.Windows.Forms.Label()
        Me._Lid_53 = New System.Windows.Forms.Label()
        Me._Lidc_53 = New System.Windows.Forms.Label()
        Me._Lid_52 = New System.Windows.Forms.Label()
        Me._Lidc_52 = New System.Windows.Forms.Label()
        Me._Lid_51 = New System.Windows.Forms.Label()
        Me._Lidc_51 = New System.Windows.Forms.Label()
        Me._Lid_50 = New System.Windows.Forms.Label()
        Me._Lidc_50 = New System.Windows.Forms.Label()
        Me._Lid_49 = New System.Windows.Forms.Label()
        Me._Lidc_49 = New System.Windows.Forms.Label()
        Me._Lid_48 = New System.Windows.Forms.Label()
        Me._Lidc_48 = New System.Windows.Forms.Label()
        Me._Lid_47 = New System.Windows.Forms.Label()
        Me._Lidc_47 = New System.Windows.Forms.Label()
        Me._Lid_46 = New System.Windows.Forms.Label()
        Me._Lidc_46 = New System.Windows.Forms.Label()
        Me._Lid_45 = New System.Windows.Forms.Label()
        Me._Lidc_45 = New System.Windows.Forms.Label()
        Me._Lid_44 = New System.Windows.Forms.Label()
        Me._Lidc_44 = New System.Windows.Forms.Label()
        Me._Lid_43 = New System.Windows.Forms.Label()
        Me._Lidc_43 = New System.Windows.Forms.Label()
        Me._Lid_42 = New System.Windows.Forms.Label()
        Me._Lidc_42 = New System.Windows.Forms.Label()
        Me._Lid_41 = New System.Windows.Forms.Label()
        Me._Lidc_41 = New System.Windows.Forms.Label()
        Me._Lid_40 = New System.Windows.Forms.Label()
        Me._Lidc_40 = New System.Windows.Forms.Label()
        Me._Lid_39 = New System.Windows.Forms.Label()
        Me._Lidc_39 = New System.Windows.Forms.Label()
        Me._Lid_38 = New System.Windows.Forms.Label()
        Me._Lidc_38 = New System.Windows.Forms.Label()
        Me._Lid_37 = New System.Windows.Forms.Label()
        Me._Lidc_37 = New System.Windows.Forms.Label()
        Me._Lid_36 = New System.Windows.Forms.Label()
        Me._Lidc_36 = New System.Windows.Forms.Label()
        Me._Lid_35 = New System.Windows.Forms.Label()
        Me._Lidc_35 = New System.Windows.Forms.Label()
        Me._Lid_34 = New System.Windows.Forms.Label()
        Me._Lidc_34 = New System.Windows.Forms.Label()
        Me._Lid_33 = New System.Windows.Forms.Label()
        Me._Lidc_33 = New System.Windows.Forms.Label()
        Me._Lid_32 = New System.Windows.Forms.Label()
        Me._Lidc_32 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me._LIdL_1 = New System.Windows.Forms.Label()
        Me._Lid_31 = New System.Windows.Forms.Label()
        Me._Lidc_31 = New System.Windows.Forms.Label()
        Me._Lid_30 = New System.Windows.Forms.Label()
        Me._Lidc_30 = New System.Windows.Forms.Label()
        Me._Lid_29 = New System.Windows.Forms.Label()
        Me._Lidc_29 = New System.Windows.Forms.Label()
        Me._Lid_28 = New System.Windows.Forms.Label()
        Me._Lidc_28 = New System.Windows.Forms.Label()
        Me._Lid_27 = New System.Windows.Forms.Label()
        Me._Lidc_27 = New System.Windows.Forms.Label()
        Me._Lid_26 = New System.Windows.Forms.Label()
        Me._Lidc_26 = New System.Windows.Forms.Label()
        Me._Lid_25 = New System.Windows.Forms.Label()
        Me._Lidc_25 = New System.Windows.Forms.Label()
        Me._Lid_24 = New System.Windows.Forms.Label()
        Me._Lidc_24 = New System.Windows.Forms.Label()
        Me._Lid_23 = New System.Windows.Forms.Label()
        Me._Lidc_23 = New System.Windows.Forms.Label()
        Me._Lid_22 = New System.Windows.Forms.Label()
        Me._Lidc_22 = New System.Windows.Forms.Label()
        Me._Lid_21 = New System.Windows.Forms.Label()
        Me._Lidc_21 = New System.Windows.Forms.Label()
        Me._Lid_20 = New System.Windows.Forms.Label()
        Me._Lidc_20 = New System.Windows.Forms.Label()
        Me._Lid_19 = New System.Windows.Forms.Label()
        Me._Lidc_19 = New System.Windows.Forms.Label()
        Me._Lid_18 = New System.Windows.Forms.Label()
        Me._Lidc_18 = New System.Windows.Forms.Label()
        Me._Lid_17 = New System.Windows.Forms.Label()
        Me._Lidc_17 = New System.Windows.Forms.Label()
        Me._Lid_16 = New System.Windows.Forms.Label()
        Me._Lidc_16 = New System.Windows.Forms.Label()
        Me._Lid_15 = New System.Windows.Forms.Label()
        Me._Lidc_15 = New System.Windows.Forms.Label()
        Me._Lid_14 = New System.Windows.Forms.Label()
        Me._Lidc_14 = New System.Windows.Forms.Label()
        Me._Lid_13 = New System.Windows.Forms.Label()
        Me._Lidc_13 = New System.Windows.Forms.Label()
        Me._Lid_12 = New System.Windows.Forms.Label()
        Me._Lidc_12 = New System.Windows.Forms.Label()
        Me._Lid_11 = New System.Windows.Forms.Label()
        Me._Lidc_11 = New System.Windows.Forms.Label()
        Me._Lid_10 = New System.Windows.Forms.Label()
        Me._Lidc_10 = New System.Windows.Forms.Label()
        Me._Lid_9 = New System.Windows.Forms.Label()
        Me._Lidc_9 = New System.Windows.Forms.Label()
        Me._Lid_8 = New System.Windows.Forms.Label()
        Me._Lidc_8 = New System.Windows.Forms.Label()
        Me._Lid_7 = New System.Windows.Forms.Label()
        Me._Lidc_7 = New System.Windows.Forms.Label()
        Me._Lid_6 = New System.Windows.Forms.Label()
        Me._Lidc_6 = New System.Windows.Forms.Label()
        Me._Lid_5 = New System.Windows.Forms.Label()
        Me._Lidc_5 = New System.Windows.Forms.Label()
        Me._Lid_4 = New System.Windows.Forms.Label()
        Me._Lidc_4 = New System.Windows.Forms.Label()
        Me._Lid_3 = New System.Windows.Forms.Label()
        Me._Lidc_3 = New System.Windows.Forms.Label()
        Me._Lid_2 = New System.Windows.Forms.Label()
        Me._Lidc_2 = New System.Windows.Forms.Label()
        Me._Lid_1 = New System.Windows.Forms.Label()
        Me._Lidc_1 = New System.Windows.Forms.Label()
        Me._Lid_0 = New System.Windows.Forms.Label()
        Me._Lidc_0 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._LIdL_0 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.MintCream
        Me.Panel1.Controls.Add(Me._Lid_142)
        Me.Panel1.Controls.Add(Me._Lidc_142)
        Me.Panel1.Controls.Add(Me.Label361)
        Me.Panel1.Controls.Add(Me._LIdL_4)
        Me.Panel1.Controls.Add(Me._Lid_141)
        Me.Panel1.Controls.Add(Me._Lidc_141)
        Me.Panel1.Controls.Add(Me._Lid_140)
        Me.Panel1.Controls.Add(Me._Lidc_140)
        Me.Panel1.Controls.Add(Me._Lid_139)
        Me.Panel1.Controls.Add(Me._Lidc_139)
        Me.Panel1.Controls.Add(Me._Lid_138)
        Me.Panel1.Controls.Add(Me._Lidc_138)
        Me.Panel1.Controls.Add(Me._Lid_137)
        Me.Panel1.Controls.Add(Me._Lidc_137)
        Me.Panel1.Controls.Add(Me._Lid_136)
        Me.Panel1.Controls.Add(Me._Lidc_136)
        Me.Panel1.Controls.Add(Me._Lid_135)
        Me.Panel1.Controls.Add(Me._Lidc_135)
        Me.Panel1.Controls.Add(Me._Lid_134)
        Me.Panel1.Controls.Add(Me._Lidc_134)
        Me.Panel1.Controls.Add(Me._Lid_133)
        Me.Panel1.Controls.Add(Me._Lidc_133)
        Me.Panel1.Controls.Add(Me._Lid_132)
        Me.Panel1.Controls.Add(Me._Lidc_132)
        Me.Panel1.Controls.Add(Me._Lid_131)
        Me.Panel1.Controls.Add(Me._Lidc_131)
        Me.Panel1.Controls.Add(Me._Lid_130)
        Me.Panel1.Controls.Add(Me._Lidc_130)
        Me.Panel1.Controls.Add(Me._Lid_129)
        Me.Panel1.Controls.Add(Me._Lidc_129)
        Me.Panel1.Controls.Add(Me._Lid_128)
        Me.Panel1.Controls.Add(Me._Lidc_128)
        Me.Panel1.Controls.Add(Me.Label295)
        Me.Panel1.Controls.Add(Me.Label296)
        Me.Panel1.Controls.Add(Me._Lid_127)
        Me.Panel1.Controls.Add(Me._Lidc_127)
        Me.Panel1.Controls.Add(Me._Lid_126)
        Me.Panel1.Controls.Add(Me._Lidc_126)
        Me.Panel1.Controls.Add(Me._Lid_125)
        Me.Panel1.Controls.Add(Me._Lidc_125)
        Me.Panel1.Controls.Add(Me._Lid_124)
        Me.Panel1.Controls.Add(Me._Lidc_124)
        Me.Panel1.Controls.Add(Me._Lid_123)
        Me.Panel1.Controls.Add(Me._Lidc_123)
        Me.Panel1.Controls.Add(Me._Lid_122)
        Me.Panel1.Controls.Add(Me._Lidc_122)
        Me.Panel1.Controls.Add(Me._Lid_121)
        Me.Panel1.Controls.Add(Me._Lidc_121)
        Me.Panel1.Controls.Add(Me._Lid_120)
        Me.Panel1.Controls.Add(Me._Lidc_120)
        Me.Panel1.Controls.Add(Me._Lid_119)
        Me.Panel1.Controls.Add(Me._Lidc_119)
        Me.Panel1.Controls.Add(Me._Lid_118)
        Me.Panel1.Controls.Add(Me._Lidc_118)
        Me.Panel1.Controls.Add(Me._Lid_117)
        Me.Panel1.Controls.Add(Me._Lidc_117)
        Me.Panel1.Controls.Add(Me._Lid_116)
        Me.Panel1.Controls.Add(Me._Lidc_116)
        Me.Panel1.Controls.Add(Me._Lid_115)
        Me.Panel1.Controls.Add(Me._Lidc_115)
        Me.Panel1.Controls.Add(Me._Lid_114)
        Me.Panel1.Controls.Add(Me._Lidc_114)
        Me.Panel1.Controls.Add(Me._Lid_113)
        Me.Panel1.Controls.Add(Me._Lidc_113)
        Me.Panel1.Controls.Add(Me._Lid_112)
        Me.Panel1.Controls.Add(Me._Lidc_112)
        Me.Panel1.Controls.Add(Me._Lid_111)
        Me.Panel1.Controls.Add(Me._Lidc_111)
        Me.Panel1.Controls.Add(Me._Lid_110)
        Me.Panel1.Controls.Add(Me._Lidc_110)
        Me.Panel1.Controls.Add(Me._Lid_109)
        Me.Panel1.Controls.Add(Me._Lidc_109)
        Me.Panel1.Controls.Add(Me._Lid_108)
        Me.Panel1.Controls.Add(Me._Lidc_108)
        Me.Panel1.Controls.Add(Me._Lid_107)
        Me.Panel1.Controls.Add(Me._Lidc_107)
        Me.Panel1.Controls.Add(Me._Lid_106)
        Me.Panel1.Controls.Add(Me._Lidc_106)
        Me.Panel1.Controls.Add(Me._Lid_105)
        Me.Panel1.Controls.Add(Me._Lidc_105)
        Me.Panel1.Controls.Add(Me._Lid_104)
        Me.Panel1.Controls.Add(Me._Lidc_104)
        Me.Panel1.Controls.Add(Me._Lid_103)
        Me.Panel1.Controls.Add(Me._Lidc_103)
        Me.Panel1.Controls.Add(Me._Lid_102)
        Me.Panel1.Controls.Add(Me._Lidc_102)
        Me.Panel1.Controls.Add(Me._Lid_101)
        Me.Panel1.Controls.Add(Me._Lidc_101)
        Me.Panel1.Controls.Add(Me._Lid_100)
        Me.Panel1.Controls.Add(Me._Lidc_100)
        Me.Panel1.Controls.Add(Me._Lid_99)
        Me.Panel1.Controls.Add(Me._Lidc_99)
        Me.Panel1.Controls.Add(Me._Lid_98)
        Me.Panel1.Controls.Add(Me._Lidc_98)
        Me.Panel1.Controls.Add(Me._Lid_97)
        Me.Panel1.Controls.Add(Me._Lidc_97)
        Me.Panel1.Controls.Add(Me._Lid_96)
        Me.Panel1.Controls.Add(Me._Lidc_96)
        Me.Panel1.Controls.Add(Me.Label229)
        Me.Panel1.Controls.Add(Me._LIdL_3)
        Me.Panel1.Controls.Add(Me._Lid_95)
        Me.Panel1.Controls.Add(Me._Lidc_95)
        Me.Panel1.Controls.Add(Me._Lid_94)
        Me.Panel1.Controls.Add(Me._Lidc_94)
        Me.Panel1.Controls.Add(Me._Lid_93)
        Me.Panel1.Controls.Add(Me._Lidc_93)
        Me.Panel1.Controls.Add(Me._Lid_92)
        Me.Panel1.Controls.Add(Me._Lidc_92)
        Me.Panel1.Controls.Add(Me._Lid_91)
        Me.Panel1.Controls.Add(Me._Lidc_91)
        Me.Panel1.Controls.Add(Me._Lid_90)
        Me.Panel1.Controls.Add(Me._Lidc_90)
        Me.Panel1.Controls.Add(Me._Lid_89)
        Me.Panel1.Controls.Add(Me._Lidc_89)
        Me.Panel1.Controls.Add(Me._Lid_88)
        Me.Panel1.Controls.Add(Me._Lidc_88)
        Me.Panel1.Controls.Add(Me._Lid_87)
        Me.Panel1.Controls.Add(Me._Lidc_87)
        Me.Panel1.Controls.Add(Me._Lid_86)
        Me.Panel1.Controls.Add(Me._Lidc_86)
        Me.Panel1.Controls.Add(Me._Lid_85)
        Me.Panel1.Controls.Add(Me._Lidc_85)
        Me.Panel1.Controls.Add(Me._Lid_84)
        Me.Panel1.Controls.Add(Me._Lidc_84)
        Me.Panel1.Controls.Add(Me._Lid_83)
        Me.Panel1.Controls.Add(Me._Lidc_83)
        Me.Panel1.Controls.Add(Me._Lid_82)
        Me.Panel1.Controls.Add(Me._Lidc_82)
        Me.Panel1.Controls.Add(Me._Lid_81)
        Me.Panel1.Controls.Add(Me._Lidc_81)
        Me.Panel1.Controls.Add(Me._Lid_80)
        Me.Panel1.Controls.Add(Me._Lidc_80)
        Me.Panel1.Controls.Add(Me._Lid_79)
        Me.Panel1.Controls.Add(Me._Lidc_79)
        Me.Panel1.Controls.Add(Me._Lid_78)
        Me.Panel1.Controls.Add(Me._Lidc_78)
        Me.Panel1.Controls.Add(Me._Lid_77)
        Me.Panel1.Controls.Add(Me._Lidc_77)
        Me.Panel1.Controls.Add(Me._Lid_76)
        Me.Panel1.Controls.Add(Me._Lidc_76)
        Me.Panel1.Controls.Add(Me._Lid_75)
        Me.Panel1.Controls.Add(Me._Lidc_75)
        Me.Panel1.Controls.Add(Me._Lid_74)
        Me.Panel1.Controls.Add(Me._Lidc_74)
        Me.Panel1.Controls.Add(Me._Lid_73)
        Me.Panel1.Controls.Add(Me._Lidc_73)
        Me.Panel1.Controls.Add(Me._Lid_72)
        Me.Panel1.Controls.Add(Me._Lidc_72)
        Me.Panel1.Controls.Add(Me._Lid_71)
        Me.Panel1.Controls.Add(Me._Lidc_71)
        Me.Panel1.Controls.Add(Me._Lid_70)
        Me.Panel1.Controls.Add(Me._Lidc_70)
        Me.Panel1.Controls.Add(Me._Lid_69)
        Me.Panel1.Controls.Add(Me._Lidc_69)
        Me.Panel1.Controls.Add(Me._Lid_68)
        Me.Panel1.Controls.Add(Me._Lidc_68)
        Me.Panel1.Controls.Add(Me._Lid_67)
        Me.Panel1.Controls.Add(Me._Lidc_67)
        Me.Panel1.Controls.Add(Me._Lid_66)
        Me.Panel1.Controls.Add(Me._Lidc_66)
        Me.Panel1.Controls.Add(Me._Lid_65)
        Me.Panel1.Controls.Add(Me._Lidc_65)
        Me.Panel1.Controls.Add(Me._Lid_64)
        Me.Panel1.Controls.Add(Me._Lidc_64)
        Me.Panel1.Controls.Add(Me.Label163)
        Me.Panel1.Controls.Add(Me._LIdL_2)
        Me.Panel1.Controls.Add(Me._Lid_63)
        Me.Panel1.Controls.Add(Me._Lidc_63)
        Me.Panel1.Controls.Add(Me._Lid_62)
        Me.Panel1.Controls.Add(Me._Lidc_62)
        Me.Panel1.Controls.Add(Me._Lid_61)
        Me.Panel1.Controls.Add(Me._Lidc_61)
        Me.Panel1.Controls.Add(Me._Lid_60)
        Me.Panel1.Controls.Add(Me._Lidc_60)
        Me.Panel1.Controls.Add(Me._Lid_59)
        Me.Panel1.Controls.Add(Me._Lidc_59)
        Me.Panel1.Controls.Add(Me._Lid_58)
        Me.Panel1.Controls.Add(Me._Lidc_58)
        Me.Panel1.Controls.Add(Me._Lid_57)
        Me.Panel1.Controls.Add(Me._Lidc_57)
        Me.Panel1.Controls.Add(Me._Lid_56)
        Me.Panel1.Controls.Add(Me._Lidc_56)
        Me.Panel1.Controls.Add(Me._Lid_55)
        Me.Panel1.Controls.Add(Me._Lidc_55)
        Me.Panel1.Controls.Add(Me._Lid_54)
        Me.Panel1.Controls.Add(Me._Lidc_54)
        Me.Panel1.Controls.Add(Me._Lid_53)
        Me.Panel1.Controls.Add(Me._Lidc_53)
        Me.Panel1.Controls.Add(Me._Lid_52)
        Me.Panel1.Controls.Add(Me._Lidc_52)
        Me.Panel1.Controls.Add(Me._Lid_51)
        Me.Panel1.Controls.Add(Me._Lidc_51)
        Me.Panel1.Controls.Add(Me._Lid_50)
        Me.Panel1.Controls.Add(Me._Lidc_50)
        Me.Panel1.Controls.Add(Me._Lid_49)
        Me.Panel1.Controls.Add(Me._Lidc_49)
        Me.Panel1.Controls.Add(Me._Lid_48)
        Me.Panel1.Controls.Add(Me._Lidc_48)
        Me.Panel1.Controls.Add(Me._Lid_47)
        Me.Panel1.Controls.Add(Me._Lidc_47)
        Me.Panel1.Controls.Add(Me._Lid_46)
        Me.Panel1.Controls.Add(Me._Lidc_46)
        Me.Panel1.Controls.Add(Me._Lid_45)
        Me.Panel1.Controls.Add(Me._Lidc_45)
        Me.Panel1.Controls.Add(Me._Lid_44)
        Me.Panel1.Controls.Add(Me._Lidc_44)
        Me.Panel1.Controls.Add(Me._Lid_43)
        Me.Panel1.Controls.Add(Me._Lidc_43)
        Me.Panel1.Controls.Add(Me._Lid_42)
        Me.Panel1.Controls.Add(Me._Lidc_42)
        Me.Panel1.Controls.Add(Me._Lid_41)
        Me.Panel1.Controls.Add(Me._Lidc_41)
        Me.Panel1.Controls.Add(Me._Lid_40)
        Me.Panel1.Controls.Add(Me._Lidc_40)
        Me.Panel1.Controls.Add(Me._Lid_39)
        Me.Panel1.Controls.Add(Me._Lidc_39)
        Me.Panel1.Controls.Add(Me._Lid_38)
        Me.Panel1.Controls.Add(Me._Lidc_38)
        Me.Panel1.Controls.Add(Me._Lid_37)
        Me.Panel1.Controls.Add(Me._Lidc_37)
        Me.Panel1.Controls.Add(Me._Lid_36)
        Me.Panel1.Controls.Add(Me._Lidc_36)
        Me.Panel1.Controls.Add(Me._Lid_35)
        Me.Panel1.Controls.Add(Me._Lidc_35)
        Me.Panel1.Controls.Add(Me._Lid_34)
        Me.Panel1.Controls.Add(Me._Lidc_34)
        Me.Panel1.Controls.Add(Me._Lid_33)
        Me.Panel1.Controls.Add(Me._Lidc_33)
        Me.Panel1.Controls.Add(Me._Lid_32)
        Me.Panel1.Controls.Add(Me._Lidc_32)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me._LIdL_1)
        Me.Panel1.Controls.Add(Me._Lid_31)
        Me.Panel1.Controls.Add(Me._Lidc_31)
        Me.Panel1.Controls.Add(Me._Lid_30)
        Me.Panel1.Controls.Add(Me._Lidc_30)
        Me.Panel1.Controls.Add(Me._Lid_29)
        Me.Panel1.Controls.Add(Me._Lidc_29)
        Me.Panel1.Controls.Add(Me._Lid_28)
        Me.Panel1.Controls.Add(Me._Lidc_28)
        Me.Panel1.Controls.Add(Me._Lid_27)
        Me.Panel1.Controls.Add(Me._Lidc_27)
        Me.Panel1.Controls.Add(Me._Lid_26)
        Me.Panel1.Controls.Add(Me._Lidc_26)
        Me.Panel1.Controls.Add(Me._Lid_25)
        Me.Panel1.Controls.Add(Me._Lidc_25)
        Me.Panel1.Controls.Add(Me._Lid_24)
        Me.Panel1.Controls.Add(Me._Lidc_24)
        Me.Panel1.Controls.Add(Me._Lid_23)
        Me.Panel1.Controls.Add(Me._Lidc_23)
        Me.Panel1.Controls.Add(Me._Lid_22)
        Me.Panel1.Controls.Add(Me._Lidc_22)
        Me.Panel1.Controls.Add(Me._Lid_21)
        Me.Panel1.Controls.Add(Me._Lidc_21)
        Me.Panel1.Controls.Add(Me._Lid_20)
        Me.Panel1.Controls.Add(Me._Lidc_20)
        Me.Panel1.Controls.Add(Me._Lid_19)
        Me.Panel1.Controls.Add(Me._Lidc_19)
        Me.Panel1.Controls.Add(Me._Lid_18)
        Me.Panel1.Controls.Add(Me._Lidc_18)
        Me.Panel1.Controls.Add(Me._Lid_17)
        Me.Panel1.Controls.Add(Me._Lidc_17)
        Me.Panel1.Controls.Add(Me._Lid_16)
        Me.Panel1.Controls.Add(Me._Lidc_16)
        Me.Panel1.Controls.Add(Me._Lid_15)
        Me.Panel1.Controls.Add(Me._Lidc_15)
        Me.Panel1.Controls.Add(Me._Lid_14)
        Me.Panel1.Controls.Add(Me._Lidc_14)
        Me.Panel1.Controls.Add(Me._Lid_13)
        Me.Panel1.Controls.Add(Me._Lidc_13)
        Me.Panel1.Controls.Add(Me._Lid_12)
        Me.Panel1.Controls.Add(Me._Lidc_12)
        Me.Panel1.Controls.Add(Me._Lid_11)
        Me.Panel1.Controls.Add(Me._Lidc_11)
        Me.Panel1.Controls.Add(Me._Lid_10)
        Me.Panel1.Controls.Add(Me._Lidc_10)
        Me.Panel1.Controls.Add(Me._Lid_9)
        Me.Panel1.Controls.Add(Me._Lidc_9)
        Me.Panel1.Controls.Add(Me._Lid_8)
        Me.Panel1.Controls.Add(Me._Lidc_8)
        Me.Panel1.Controls.Add(Me._Lid_7)
        Me.Panel1.Controls.Add(Me._Lidc_7)
        Me.Panel1.Controls.Add(Me._Lid_6)
        Me.Panel1.Controls.Add(Me._Lidc_6)
        Me.Panel1.Controls.Add(Me._Lid_5)
        Me.Panel1.Controls.Add(Me._Lidc_5)
        Me.Panel1.Controls.Add(Me._Lid_4)
        Me.Panel1.Controls.Add(Me._Lidc_4)
        Me.Panel1.Controls.Add(Me._Lid_3)
        Me.Panel1.Controls.Add(Me._Lidc_3)
        Me.Panel1.Controls.Add(Me._Lid_2)
        Me.Panel1.Controls.Add(Me._Lidc_2)
        Me.Panel1.Controls.Add(Me._Lid_1)
        Me.Panel1.Controls.Add(Me._Lidc_1)
        Me.Panel1.Controls.Add(Me._Lid_0)
        Me.Panel1.Controls.Add(Me._Lidc_0)
        Me.Panel1.Controls.Add(Me._Label2_3)
        Me.Panel1.Controls.Add(Me._LIdL_0)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1810, 587)
        Me.Panel1.TabIndex = 0
        '
        '_Lid_142
        '
        Me._Lid_142.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_142.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_142.Location = New System.Drawing.Point(1506, 396)
        Me._Lid_142.Name = "_Lid_142"
        Me._Lid_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_142.Size = New System.Drawing.Size(50, 22)
        Me._Lid_142.TabIndex = 503
        Me._Lid_142.Text = "142"
        Me._Lid_142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_142
        '
        Me._Lidc_142.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_142.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_142.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_142.Location = New System.Drawing.Point(1556, 396)
        Me._Lidc_142.Name = "_Lidc_142"
        Me._Lidc_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_142.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_142.TabIndex = 502
        Me._Lidc_142.Text = "Device Code"
        Me._Lidc_142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.BackColor = System.Drawing.Color.Blue
        Me.Label361.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label361.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label361.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Beige
        Me.Label361.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label361.Location = New System.Drawing.Point(1556, 4)
        Me.Label361.Name = "Label361"
        Me.Label361.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label361.Size = New System.Drawing.Size(240, 19)
        Me.Label361.TabIndex = 501
        Me.Label361.Text = "Content"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LIdL_4
        '
        Me._LIdL_4.BackColor = System.Drawing.Color.Blue
        Me._LIdL_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LIdL_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LIdL_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LIdL_4.ForeColor = System.Drawing.Color.Beige
        Me._LIdL_4.Location = New System.Drawing.Point(1506, 4)
        Me._LIdL_4.Name = "_LIdL_4"
        Me._LIdL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LIdL_4.Size = New System.Drawing.Size(50, 19)
        Me._LIdL_4.TabIndex = 500
        Me._LIdL_4.Text = "ID"
        Me._LIdL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lid_141
        '
        Me._Lid_141.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_141.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_141.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_141.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_141.Location = New System.Drawing.Point(1506, 374)
        Me._Lid_141.Name = "_Lid_141"
        Me._Lid_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_141.Size = New System.Drawing.Size(50, 22)
        Me._Lid_141.TabIndex = 463
        Me._Lid_141.Text = "141"
        Me._Lid_141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_141
        '
        Me._Lidc_141.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_141.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_141.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_141.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_141.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_141.Location = New System.Drawing.Point(1556, 374)
        Me._Lidc_141.Name = "_Lidc_141"
        Me._Lidc_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_141.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_141.TabIndex = 462
        Me._Lidc_141.Text = "Device Code"
        Me._Lidc_141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_140
        '
        Me._Lid_140.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_140.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_140.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_140.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_140.Location = New System.Drawing.Point(1506, 352)
        Me._Lid_140.Name = "_Lid_140"
        Me._Lid_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_140.Size = New System.Drawing.Size(50, 22)
        Me._Lid_140.TabIndex = 461
        Me._Lid_140.Text = "140"
        Me._Lid_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_140
        '
        Me._Lidc_140.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_140.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_140.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_140.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_140.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_140.Location = New System.Drawing.Point(1556, 352)
        Me._Lidc_140.Name = "_Lidc_140"
        Me._Lidc_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_140.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_140.TabIndex = 460
        Me._Lidc_140.Text = "Device Code"
        Me._Lidc_140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_139
        '
        Me._Lid_139.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_139.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_139.Location = New System.Drawing.Point(1506, 331)
        Me._Lid_139.Name = "_Lid_139"
        Me._Lid_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_139.Size = New System.Drawing.Size(50, 22)
        Me._Lid_139.TabIndex = 459
        Me._Lid_139.Text = "139"
        Me._Lid_139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_139
        '
        Me._Lidc_139.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_139.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_139.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_139.Location = New System.Drawing.Point(1556, 331)
        Me._Lidc_139.Name = "_Lidc_139"
        Me._Lidc_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_139.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_139.TabIndex = 458
        Me._Lidc_139.Text = "Device Code"
        Me._Lidc_139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_138
        '
        Me._Lid_138.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_138.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_138.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_138.Location = New System.Drawing.Point(1506, 308)
        Me._Lid_138.Name = "_Lid_138"
        Me._Lid_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_138.Size = New System.Drawing.Size(50, 22)
        Me._Lid_138.TabIndex = 457
        Me._Lid_138.Text = "138"
        Me._Lid_138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_138
        '
        Me._Lidc_138.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_138.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_138.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_138.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_138.Location = New System.Drawing.Point(1556, 308)
        Me._Lidc_138.Name = "_Lidc_138"
        Me._Lidc_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_138.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_138.TabIndex = 456
        Me._Lidc_138.Text = "Device Code"
        Me._Lidc_138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_137
        '
        Me._Lid_137.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_137.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_137.Location = New System.Drawing.Point(1506, 286)
        Me._Lid_137.Name = "_Lid_137"
        Me._Lid_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_137.Size = New System.Drawing.Size(50, 22)
        Me._Lid_137.TabIndex = 455
        Me._Lid_137.Text = "137"
        Me._Lid_137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_137
        '
        Me._Lidc_137.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_137.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_137.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_137.Location = New System.Drawing.Point(1556, 286)
        Me._Lidc_137.Name = "_Lidc_137"
        Me._Lidc_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_137.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_137.TabIndex = 454
        Me._Lidc_137.Text = "Device Code"
        Me._Lidc_137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_136
        '
        Me._Lid_136.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_136.Location = New System.Drawing.Point(1506, 264)
        Me._Lid_136.Name = "_Lid_136"
        Me._Lid_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_136.Size = New System.Drawing.Size(50, 22)
        Me._Lid_136.TabIndex = 453
        Me._Lid_136.Text = "136"
        Me._Lid_136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_136
        '
        Me._Lidc_136.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_136.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_136.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_136.Location = New System.Drawing.Point(1556, 264)
        Me._Lidc_136.Name = "_Lidc_136"
        Me._Lidc_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_136.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_136.TabIndex = 452
        Me._Lidc_136.Text = "Device Code"
        Me._Lidc_136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_135
        '
        Me._Lid_135.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_135.Location = New System.Drawing.Point(1506, 242)
        Me._Lid_135.Name = "_Lid_135"
        Me._Lid_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_135.Size = New System.Drawing.Size(50, 22)
        Me._Lid_135.TabIndex = 451
        Me._Lid_135.Text = "135"
        Me._Lid_135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_135
        '
        Me._Lidc_135.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_135.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_135.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_135.Location = New System.Drawing.Point(1556, 242)
        Me._Lidc_135.Name = "_Lidc_135"
        Me._Lidc_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_135.Size = New System.Drawing.Size(240, 22)
        Me._Lidc_135.TabIndex = 450
        Me._Lidc_135.Text = "Device Code"
        Me._Lidc_135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Lid_134
        '
        Me._Lid_134.BackColor = System.Drawing.Color.Honeydew
        Me._Lid_134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lid_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lid_134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lid_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lid_134.Location = New System.Drawing.Point(1506, 220)
        Me._Lid_134.Name = "_Lid_134"
        Me._Lid_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lid_134.Size = New System.Drawing.Size(50, 22)
        Me._Lid_134.TabIndex = 449
        Me._Lid_134.Text = "134"
        Me._Lid_134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lidc_134
        '
        Me._Lidc_134.BackColor = System.Drawing.Color.Honeydew
        Me._Lidc_134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Lidc_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lidc_134.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lidc_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lidc_134.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Lidc_134.Location = New System.Drawing.Point(1556, 220)
        Me._Lidc_134.Name = "_Lidc_134"
        Me._Lidc_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lidc_134.Size = New System.Drawing.Size(240, 22)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region
End Class
