Public Class ControlArr
End Class

Public Class ControlArr_e
    ''' <summary>
    ''' iIIIviewのラベルインデックス設定
    ''' </summary>
    Public Shared Sub CtrlArray_e()
        ' ReDim takes the upper bound, not the count: (5) gives six slots, 0 to 5. Each bound must
        ' equal the last index assigned below, or that assignment throws IndexOutOfRangeException.
        ReDim iIIIview.L2Main_P(5)
        ' ReDim drops any earlier contents, so calling this again rebuilds every array from the
        ' named labels instead of adding to them.
        iIIIview.L2Main_P(0) = iIIIview._L2Main_P_0
        iIIIview.L2Main_P(1) = iIIIview._L2Main_P_1
        iIIIview.L2Main_P(2) = iIIIview._L2Main_P_2
        iIIIview.L2Main_P(3) = iIIIview._L2Main_P_3
        iIIIview.L2Main_P(4) = iIIIview._L2Main_P_4
        iIIIview.L2Main_P(5) = iIIIview._L2Main_P_5
        ReDim iIIIview.L2Main_VI(7)
        iIIIview.L2Main_VI(0) = iIIIview._L2Main_VI_0
        iIIIview.L2Main_VI(1) = iIIIview._L2Main_VI_1
        iIIIview.L2Main_VI(2) = iIIIview._L2Main_VI_2
        iIIIview.L2Main_VI(3) = iIIIview._L2Main_VI_3
        iIIIview.L2Main_VI(4) = iIIIview._L2Main_VI_4
        iIIIview.L2Main_VI(5) = iIIIview._L2Main_VI_5
        iIIIview.L2Main_VI(6) = iIIIview._L2Main_VI_6
        iIIIview.L2Main_VI(7) = iIIIview._L2Main_VI_7
        ' Bound 12 means thirteen labels, indices 0 to 12. The display code can then loop over
        ' them with For i = 0 To UBound.
        ReDim iIIIview.L2Main_PI(12)
        iIIIview.L2Main_PI(0) = iIIIview._L2Main_PI_0
        iIIIview.L2Main_PI(1) = iIIIview._L2Main_PI_1
        iIIIview.L2Main_PI(2) = iIIIview._L2Main_PI_2
        iIIIview.L2Main_PI(3) = iIIIview._L2Main_PI_3
        iIIIview.L2Main_PI(4) = iIIIview._L2Main_PI_4
        iIIIview.L2Main_PI(5) = iIIIview._L2Main_PI_5
        iIIIview.L2Main_PI(6) = iIIIview._L2Main_PI_6
        iIIIview.L2Main_PI(7) = iIIIview._L2Main_PI_7
        iIIIview.L2Main_PI(8) = iIIIview._L2Main_PI_8
        iIIIview.L2Main_PI(9) = iIIIview._L2Main_PI_9
        iIIIview.L2Main_PI(10) = iIIIview._L2Main_PI_10
        iIIIview.L2Main_PI(11) = iIIIview._L2Main_PI_11
        iIIIview.L2Main_PI(12) = iIIIview._L2Main_PI_12
        ' Fourteen labels, 0 to 13. Adding a label to the view means raising this bound and adding
        ' its assignment.
        ReDim iIIIview.L2Main_M(13)
        iIIIview.L2Main_M(0) = iIIIview._L2Main_M_0
        iIIIview.L2Main_M(1) = iIIIview._L2Main_M_1
        iIIIview.L2Main_M(2) = iIIIview._L2Main_M_2
        iIIIview.L2Main_M(3) = iIIIview._L2Main_M_3
        iIIIview.L2Main_M(4) = iIIIview._L2Main_M_4
        iIIIview.L2Main_M(5) = iIIIview._L2Main_M_5
        iIIIview.L2Main_M(6) = iIIIview._L2Main_M_6
        iIIIview.L2Main_M(7) = iIIIview._L2Main_M_7
        iIIIview.L2Main_M(8) = iIIIview._L2Main_M_8
        iIIIview.L2Main_M(9) = iIIIview._L2Main_M_9
        iIIIview.L2Main_M(10) = iIIIview._L2Main_M_10
        iIIIview.L2Main_M(11) = iIIIview._L2Main_M_11
        iIIIview.L2Main_M(12) = iIIIview._L2Main_M_12
        iIIIview.L2Main_M(13) = iIIIview._L2Main_M_13
        ReDim iIIIview.L2demo_S1(3)
        iIIIview.L2demo_S1(0) = iIIIview._L2demo_S1_0
        iIIIview.L2demo_S1(1) = iIIIview._L2demo_S1_1
        iIIIview.L2demo_S1(2) = iIIIview._L2demo_S1_2
        iIIIview.L2demo_S1(3) = iIIIview._L2demo_S1_3
        ReDim iIIIview.L2demo_S2(9)
        iIIIview.L2demo_S2(0) = iIIIview._L2demo_S2_0
        iIIIview.L2demo_S2(1) = iIIIview._L2demo_S2_1
        iIIIview.L2demo_S2(2) = iIIIview._L2demo_S2_2
        iIIIview.L2demo_S2(3) = iIIIview._L2demo_S2_3
        iIIIview.L2demo_S2(4) = iIIIview._L2demo_S2_4
        iIIIview.L2demo_S2(5) = iIIIview._L2demo_S2_5
        iIIIview.L2demo_S2(6) = iIIIview._L2demo_S2_6
        iIIIview.L2demo_S2(7) = iIIIview._L2demo_S2_7
        iIIIview.L2demo_S2(8) = iIIIview._L2demo_S2_8
        iIIIview.L2demo_S2(9) = iIIIview._L2demo_S2_9
        ReDim iIIIview.L2Sel_P(13)

        iIIIview.L2Sel_P(0) = iIIIview._L2Sel_P_0
        iIIIview.L2Sel_P(1) = iIIIview._L2Sel_P_1
        iIIIview.L2Sel_P(2) = iIIIview._L2Sel_P_2
        iIIIview.L2Sel_P(3) = iIIIview._L2Sel_P_3
        iIIIview.L2Sel_P(4) = iIIIview._L2Sel_P_2
        iIIIview.L2Sel_P(5) = iIIIview._L2Sel_P_3
        iIIIview.L2Sel_P(6) = iIIIview._L2Sel_P_6
        iIIIview.L2Sel_P(7) = iIIIview._L2Sel_P_7
        iIIIview.L2Sel_P(8) = iIIIview._L2Sel_P_8
        iIIIview.L2Sel_P(9) = iIIIview._L2Sel_P_9
        iIIIview.L2Sel_P(10) = iIIIview._L2Sel_P_10
        iIIIview.L2Sel_P(11) = iIIIview._L2Sel_P_11
        iIIIview.L2Sel_P(12) = iIIIview._L2Sel_P_12
        iIIIview.L2Sel_P(13) = iIIIview._L2Sel_P_13
        ' Twelve labels, 0 to 11.
        ReDim iIIIview.L2Main_C(11)
        iIIIview.L2Main_C(0) = iIIIview._L2Main_C_0
        iIIIview.L2Main_C(1) = iIIIview._L2Main_C_1
        iIIIview.L2Main_C(2) = iIIIview._L2Main_C_2
        iIIIview.L2Main_C(3) = iIIIview._L2Main_C_3
        iIIIview.L2Main_C(4) = iIIIview._L2Main_C_4
        iIIIview.L2Main_C(5) = iIIIview._L2Main_C_5
        iIIIview.L2Main_C(6) = iIIIview._L2Main_C_6
        iIIIview.L2Main_C(7) = iIIIview._L2Main_C_7
        iIIIview.L2Main_C(8) = iIIIview._L2Main_C_8
        iIIIview.L2Main_C(9) = iIIIview._L2Main_C_9
        iIIIview.L2Main_C(10) = iIIIview._L2Main_C_10
        iIIIview.L2Main_C(11) = iIIIview._L2Main_C_11
        ReDim iIIIview.Lname(5)
        iIIIview.Lname(0) = iIIIview._Lname_0
        iIIIview.Lname(1) = iIIIview._Lname_1
        iIIIview.Lname(2) = iIIIview._Lname_2
        iIIIview.Lname(3) = iIIIview._Lname_3
        iIIIview.Lname(4) = iIIIview._Lname_4
        iIIIview.Lname(5) = iIIIview._Lname_5

    End Sub
End Class
