' Collects the form's separately declared ID and text controls into indexed arrays so that loops
' can fill and wire them instead of naming each control. DrvIdArr builds three arrays: LidL, and
' the parallel pair Lid and Lidc, where the same index names an ID control and its matching text
' control. It copies entries from galneRaData, converting IDs to strings for Lid and putting texts
' in Lidc. It then attaches a Click handler to every Lid and Lidc element. The designer controls
' must already exist when DrvIdArr runs, and it should run once, because each call attaches
' another set of handlers.
Partial Class DrvIdListview
    Inherits System.Windows.Forms.Form

    Sub DrvIdArr()
        ' ReDim LidL(6) creates seven slots, indices 0 to 6, and drops anything the array held
        ' before. Only indices 0 to 4 are assigned below, so this method leaves slots 5 and 6 as
        ' Nothing, and code reading LidL must allow for that.
        ReDim LidL(6)
        LidL(0) = _LIdL_0
        LidL(1) = _LIdL_1
        LidL(2) = _LIdL_2
        LidL(3) = _LIdL_3
        LidL(4) = _LIdL_4
        '//CONTENT TEST **************************************
        ReDim Lid(142)
        ' Each slot stores a reference to an existing form control, so setting Lid(n).Text later
        ' changes what that control shows. If the matching designer field is still Nothing, that
        ' slot holds Nothing and the fill loop fails on it with a NullReferenceException.
        Lid(0) = _Lid_0
        Lid(1) = _Lid_1
        Lid(2) = _Lid_2
        Lid(3) = _Lid_3
        Lid(4) = _Lid_4
        Lid(5) = _Lid_5
        Lid(6) = _Lid_6
        Lid(7) = _Lid_7
        Lid(8) = _Lid_8
        Lid(9) = _Lid_9
        Lid(10) = _Lid_10
        Lid(11) = _Lid_11
        Lid(12) = _Lid_12
        Lid(13) = _Lid_13
        Lid(14) = _Lid_14
        Lid(15) = _Lid_15
        Lid(16) = _Lid_16
        Lid(17) = _Lid_17
        Lid(18) = _Lid_18
        Lid(19) = _Lid_19
        Lid(20) = _Lid_20
        Lid(21) = _Lid_21
        Lid(22) = _Lid_22
        Lid(23) = _Lid_23
        Lid(24) = _Lid_24
        Lid(25) = _Lid_25
        Lid(26) = _Lid_26
        Lid(27) = _Lid_27
        Lid(28) = _Lid_28
        Lid(29) = _Lid_29
        Lid(30) = _Lid_30
        Lid(31) = _Lid_31
        Lid(32) = _Lid_32
        Lid(33) = _Lid_33
        Lid(34) = _Lid_34
        Lid(35) = _Lid_35
        Lid(36) = _Lid_36
        Lid(37) = _Lid_37
        Lid(38) = _Lid_38
        Lid(39) = _Lid_39
        Lid(40) = _Lid_40
        Lid(41) = _Lid_41
        Lid(42) = _Lid_42
        Lid(43) = _Lid_43
        Lid(44) = _Lid_44
        Lid(45) = _Lid_45
        Lid(46) = _Lid_46
        Lid(47) = _Lid_47
        Lid(48) = _Lid_48
        Lid(49) = _Lid_49
        Lid(50) = _Lid_50
        Lid(51) = _Lid_51
        Lid(52) = _Lid_52
        Lid(53) = _Lid_53
        Lid(54) = _Lid_54
        Lid(55) = _Lid_55
        Lid(56) = _Lid_56
        Lid(57) = _Lid_57
        Lid(58) = _Lid_58
        Lid(59) = _Lid_59
        Lid(60) = _Lid_60
        Lid(61) = _Lid_61
        Lid(62) = _Lid_62
        Lid(63) = _Lid_63
        Lid(64) = _Lid_64
        Lid(65) = _Lid_65
        Lid(66) = _Lid_66
        Lid(67) = _Lid_67
        Lid(68) = _Lid_68
        Lid(69) = _Lid_69
        Lid(70) = _Lid_70
        Lid(71) = _Lid_71
        Lid(72) = _Lid_72
        Lid(73) = _Lid_73
        Lid(74) = _Lid_74
        Lid(75) = _Lid_75
        Lid(76) = _Lid_76
        Lid(77) = _Lid_77
        Lid(78) = _Lid_78
        Lid(79) = _Lid_79
        Lid(80) = _Lid_80
        Lid(81) = _Lid_81
        Lid(82) = _Lid_82
        Lid(83) = _Lid_83
        Lid(84) = _Lid_84
        Lid(85) = _Lid_85
        Lid(86) = _Lid_86
        Lid(87) = _Lid_87
        Lid(88) = _Lid_88
        Lid(89) = _Lid_89
        Lid(90) = _Lid_90
        Lid(91) = _Lid_91
        Lid(92) = _Lid_92
        Lid(93) = _Lid_93
        Lid(94) = _Lid_94
        Lid(95) = _Lid_95
        Lid(96) = _Lid_96
        Lid(97) = _Lid_97
        Lid(98) = _Lid_98
        Lid(99) = _Lid_99
        Lid(100) = _Lid_100
        Lid(101) = _Lid_101
        Lid(102) = _Lid_102
        Lid(103) = _Lid_103
        Lid(104) = _Lid_104
        Lid(105) = _Lid_105
        Lid(106) = _Lid_106
        Lid(107) = _Lid_107
        Lid(108) = _Lid_108
        Lid(109) = _Lid_109
        Lid(110) = _Lid_110
        Lid(111) = _Lid_111
        Lid(112) = _Lid_112
        Lid(113) = _Lid_113
        Lid(114) = _Lid_114
        Lid(115) = _Lid_115
        Lid(116) = _Lid_116
        Lid(117) = _Lid_117
        Lid(118) = _Lid_118
        Lid(119) = _Lid_119
        Lid(120) = _Lid_120
        Lid(121) = _Lid_121
        Lid(122) = _Lid_122
        Lid(123) = _Lid_123
        Lid(124) = _Lid_124
        Lid(125) = _Lid_125
        Lid(126) = _Lid_126
        Lid(127) = _Lid_127
        Lid(128) = _Lid_128
        Lid(129) = _Lid_129
        Lid(130) = _Lid_130
        Lid(131) = _Lid_131
        Lid(132) = _Lid_132
        Lid(133) = _Lid_133
        Lid(134) = _Lid_134
        Lid(135) = _Lid_135
        Lid(136) = _Lid_136
        Lid(137) = _Lid_137
        Lid(138) = _Lid_138
        Lid(139) = _Lid_139
        Lid(140) = _Lid_140
        Lid(141) = _Lid_141
        Lid(142) = _Lid_142
        ' Lidc is sized to the same 143 slots as Lid so the two arrays stay index-aligned. The
        ' fill loops and the handler loops below depend on that match.
        ReDim Lidc(142)
        Lidc(0) = _Lidc_0
        Lidc(1) = _Lidc_1
        Lidc(2) = _Lidc_2
        Lidc(3) = _Lidc_3
        Lidc(4) = _Lidc_4
        Lidc(5) = _Lidc_5
        Lidc(6) = _Lidc_6
        Lidc(7) = _Lidc_7
        Lidc(8) = _Lidc_8
        Lidc(9) = _Lidc_9
        Lidc(10) = _Lidc_10
        Lidc(11) = _Lidc_11
        Lidc(12) = _Lidc_12
        Lidc(13) = _Lidc_13
        Lidc(14) = _Lidc_14
        Lidc(15) = _Lidc_15
        Lidc(16) = _Lidc_16
        Lidc(17) = _Lidc_17
        Lidc(18) = _Lidc_18
        Lidc(19) = _Lidc_19
        Lidc(20) = _Lidc_20
        Lidc(21) = _Lidc_21
        Lidc(22) = _Lidc_22
        Lidc(23) = _Lidc_23
        Lidc(24) = _Lidc_24
        Lidc(25) = _Lidc_25
        Lidc(26) = _Lidc_26
        Lidc(27) = _Lidc_27
        Lidc(28) = _Lidc_28
        Lidc(29) = _Lidc_29
        Lidc(30) = _Lidc_30
        Lidc(31) = _Lidc_31
        Lidc(32) = _Lidc_32
        Lidc(33) = _Lidc_33
        Lidc(34) = _Lidc_34
        Lidc(35) = _Lidc_35
        Lidc(36) = _Lidc_36
        Lidc(37) = _Lidc_37
        Lidc(38) = _Lidc_38
        Lidc(39) = _Lidc_39
        Lidc(40) = _Lidc_40
        Lidc(41) = _Lidc_41
        Lidc(42) = _Lidc_42
        Lidc(43) = _Lidc_43
        Lidc(44) = _Lidc_44
        Lidc(45) = _Lidc_45
        Lidc(46) = _Lidc_46
        Lidc(47) = _Lidc_47
        Lidc(48) = _Lidc_48
        Lidc(49) = _Lidc_49
        Lidc(50) = _Lidc_50
        Lidc(51) = _Lidc_51
        Lidc(52) = _Lidc_52
        Lidc(53) = _Lidc_53
        Lidc(54) = _Lidc_54
        Lidc(55) = _Lidc_55
        Lidc(56) = _Lidc_56
        Lidc(57) = _Lidc_57
        Lidc(58) = _Lidc_58
        Lidc(59) = _Lidc_59
        Lidc(60) = _Lidc_60
        Lidc(61) = _Lidc_61
        Lidc(62) = _Lidc_62
        Lidc(63) = _Lidc_63
        Lidc(64) = _Lidc_64
        Lidc(65) = _Lidc_65
        Lidc(66) = _Lidc_66
        Lidc(67) = _Lidc_67
        Lidc(68) = _Lidc_68
        Lidc(69) = _Lidc_69
        Lidc(70) = _Lidc_70
        Lidc(71) = _Lidc_71
        Lidc(72) = _Lidc_72
        Lidc(73) = _Lidc_73
        Lidc(74) = _Lidc_74
        Lidc(75) = _Lidc_75
        Lidc(76) = _Lidc_76
        Lidc(77) = _Lidc_77
        Lidc(78) = _Lidc_78
        Lidc(79) = _Lidc_79
        Lidc(80) = _Lidc_80
        Lidc(81) = _Lidc_81
        Lidc(82) = _Lidc_82
        Lidc(83) = _Lidc_83
        Lidc(84) = _Lidc_84
        Lidc(85) = _Lidc_85
        Lidc(86) = _Lidc_86
        Lidc(87) = _Lidc_87
        Lidc(88) = _Lidc_88
        Lidc(89) = _Lidc_89
        Lidc(90) = _Lidc_90
        Lidc(91) = _Lidc_91
        Lidc(92) = _Lidc_92
        Lidc(93) = _Lidc_93
        Lidc(94) = _Lidc_94
        Lidc(95) = _Lidc_95
        Lidc(96) = _Lidc_96
        Lidc(97) = _Lidc_97
        Lidc(98) = _Lidc_98
        Lidc(99) = _Lidc_99
        Lidc(100) = _Lidc_100
        Lidc(101) = _Lidc_101
        Lidc(102) = _Lidc_102
        Lidc(103) = _Lidc_103
        Lidc(104) = _Lidc_104
        Lidc(105) = _Lidc_105
        Lidc(106) = _Lidc_106
        Lidc(107) = _Lidc_107
        Lidc(108) = _Lidc_108
        Lidc(109) = _Lidc_109
        Lidc(110) = _Lidc_110
        Lidc(111) = _Lidc_111
        Lidc(112) = _Lidc_112
        Lidc(113) = _Lidc_113
        Lidc(114) = _Lidc_114
        Lidc(115) = _Lidc_115
        Lidc(116) = _Lidc_116
        Lidc(117) = _Lidc_117
        Lidc(118) = _Lidc_118
        Lidc(119) = _Lidc_119
        Lidc(120) = _Lidc_120
        Lidc(121) = _Lidc_121
        Lidc(122) = _Lidc_122
        Lidc(123) = _Lidc_123
        Lidc(124) = _Lidc_124
        Lidc(125) = _Lidc_125
        Lidc(126) = _Lidc_126
        Lidc(127) = _Lidc_127
        Lidc(128) = _Lidc_128
        Lidc(129) = _Lidc_129
        Lidc(130) = _Lidc_130
        Lidc(131) = _Lidc_131
        Lidc(132) = _Lidc_132
        Lidc(133) = _Lidc_133
        Lidc(134) = _Lidc_134
        Lidc(135) = _Lidc_135
        Lidc(136) = _Lidc_136
        Lidc(137) = _Lidc_137
        Lidc(138) = _Lidc_138
        Lidc(139) = _Lidc_139
        Lidc(140) = _Lidc_140
        Lidc(141) = _Lidc_141
        Lidc(142) = _Lidc_142

        ' k is shared by both fill loops. Its value after the first loop does not matter because
        ' the second loop starts again at 0.
        Dim k As Integer
        'TESTING CONTENT
        For k = 0 To 130
            ' For the first 131 items the display index equals the index into galneRaData, e.g. label
            ' 42 shows TestContID(42) and TestCont(42).
            Lid(k).Text = CStr(galneRaData.TestContID(k))
            Lidc(k).Text = galneRaData.TestCont(k)
        Next
        ' The next ten display slots, 131 to 140, skip ahead in the data to entries 256 to 265.
        ' For example, k = 3 writes TestContID(259) and TestCont(259) into Lid(134) and Lidc(134).
        ' galneRaData must therefore hold at least 266 entries, or these reads go out of range.
        For k = 0 To 9 'CHINESE STANDARD GB18030
            Lid(k + 131).Text = CStr(galneRaData.TestContID(k + 256))
            Lidc(k + 131).Text = galneRaData.TestCont(k + 256)
        Next
        ' The last two display slots are set one by one: slot 141 shows data entry 189 and slot
        ' 142 shows entry 210. Together the fills cover 131 + 10 + 2 = 143 slots, which exactly
        ' matches ReDim Lid(142). Changing any of these counts means resizing both arrays to
        ' match, or an index will run past the end.
        Lid(131 + 10).Text = CStr(galneRaData.TestContID(189))
        Lidc(131 + 10).Text = galneRaData.TestCont(189)
        Lid(131 + 11).Text = CStr(galneRaData.TestContID(210))
        Lidc(131 + 11).Text = galneRaData.TestCont(210)


        'THIS EFFECT IS LISTENING THE MOUSECLICK
        Dim ii As Integer
        ' Using Lid.Length ties the loop to the ReDim size, so every one of the 143 controls gets
        ' the handler. All of them share the single Lid_Click routine, which receives the clicked
        ' control as its sender.
        For ii = 0 To Lid.Length - 1
            AddHandler Lid(ii).Click, AddressOf Lid_Click
        Next
        Dim iii As Integer
        ' Text controls use a separate handler, Lidc_Click, so a click on an ID and a click on its
        ' text are handled by different routines. AddHandler adds a subscription each time it runs
        ' and never replaces one, so calling DrvIdArr twice would make each click run the handler
        ' twice.
        For iii = 0 To Lidc.Length - 1
            AddHandler Lidc(iii).Click, AddressOf Lidc_Click
        Next
    End Sub


End Class
