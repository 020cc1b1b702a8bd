''' <summary>
''' Shows an alarm history table: eight rows, each a data ID with four past alarm codes. Load first
''' gathers the designer labels into arrays so the loops can index rows and columns by number, then
''' sets the column captions and row descriptions. When online, it reads one value per row through
''' DataAccess.DataGet and splits it into four 4-bit codes. Each code is matched against AlarmList
''' to show "code:msg".
''' </summary>
Public Class Alaram_H
    Public LMain_A() As System.Windows.Forms.Label
    Public LMain_Ah(,) As System.Windows.Forms.Label
    Public L2Main_A() As System.Windows.Forms.Label
    Public L2_A() As System.Windows.Forms.Label

    Public Sub Alaram_H_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ReDim (7) gives indices 0 to 7, so eight rows; every loop below relies on this upper
        ' bound.
        ReDim LMain_A(7)
        LMain_A(0) = Me._LMain_A_0
        LMain_A(1) = Me._LMain_A_1
        LMain_A(2) = Me._LMain_A_2
        LMain_A(3) = Me._LMain_A_3
        LMain_A(4) = Me._LMain_A_4
        LMain_A(5) = Me._LMain_A_5
        LMain_A(6) = Me._LMain_A_6
        LMain_A(7) = Me._LMain_A_7

        ' Row f lines up with LMain_A(f). Column i holds the i-th 4-bit field of that row's value,
        ' counted from the least significant end.
        ReDim LMain_Ah(7, 3)
        LMain_Ah(0, 0) = Me._LMain_Ah_00
        LMain_Ah(0, 1) = Me._LMain_Ah_01
        LMain_Ah(0, 2) = Me._LMain_Ah_02
        LMain_Ah(0, 3) = Me._LMain_Ah_03
        LMain_Ah(1, 0) = Me._LMain_Ah_10
        LMain_Ah(1, 1) = Me._LMain_Ah_11
        LMain_Ah(1, 2) = Me._LMain_Ah_12
        LMain_Ah(1, 3) = Me._LMain_Ah_13
        LMain_Ah(2, 0) = Me._LMain_Ah_20
        LMain_Ah(2, 1) = Me._LMain_Ah_21
        LMain_Ah(2, 2) = Me._LMain_Ah_22
        LMain_Ah(2, 3) = Me._LMain_Ah_23
        LMain_Ah(3, 0) = Me._LMain_Ah_30
        LMain_Ah(3, 1) = Me._LMain_Ah_31
        LMain_Ah(3, 2) = Me._LMain_Ah_32
        LMain_Ah(3, 3) = Me._LMain_Ah_33
        LMain_Ah(4, 0) = Me._LMain_Ah_40
        LMain_Ah(4, 1) = Me._LMain_Ah_41
        LMain_Ah(4, 2) = Me._LMain_Ah_42
        LMain_Ah(4, 3) = Me._LMain_Ah_43
        LMain_Ah(5, 0) = Me._LMain_Ah_50
        LMain_Ah(5, 1) = Me._LMain_Ah_51
        LMain_Ah(5, 2) = Me._LMain_Ah_52
        LMain_Ah(5, 3) = Me._LMain_Ah_53
        LMain_Ah(6, 0) = Me._LMain_Ah_60
        LMain_Ah(6, 1) = Me._LMain_Ah_61
        LMain_Ah(6, 2) = Me._LMain_Ah_62
        LMain_Ah(6, 3) = Me._LMain_Ah_63
        LMain_Ah(7, 0) = Me._LMain_Ah_70
        LMain_Ah(7, 1) = Me._LMain_Ah_71
        LMain_Ah(7, 2) = Me._LMain_Ah_72
        LMain_Ah(7, 3) = Me._LMain_Ah_73

        ReDim L2Main_A(7)
        L2Main_A(0) = Me._L2Main_A_0
        L2Main_A(1) = Me._L2Main_A_1
        L2Main_A(2) = Me._L2Main_A_2
        L2Main_A(3) = Me._L2Main_A_3
        L2Main_A(4) = Me._L2Main_A_4
        L2Main_A(5) = Me._L2Main_A_5
        L2Main_A(6) = Me._L2Main_A_6
        L2Main_A(7) = Me._L2Main_A_7


        ' Thirty-two captions; index 0 is the latest entry and index i is i entries back.
        ReDim L2_A(31)
        L2_A(0) = Me._L2_A_0
        L2_A(1) = Me._L2_A_1
        L2_A(2) = Me._L2_A_2
        L2_A(3) = Me._L2_A_3
        L2_A(4) = Me._L2_A_4
        L2_A(5) = Me._L2_A_5
        L2_A(6) = Me._L2_A_6
        L2_A(7) = Me._L2_A_7
        L2_A(8) = Me._L2_A_8
        L2_A(9) = Me._L2_A_9
        L2_A(10) = Me._L2_A_10
        L2_A(11) = Me._L2_A_11
        L2_A(12) = Me._L2_A_12
        L2_A(13) = Me._L2_A_13
        L2_A(14) = Me._L2_A_14
        L2_A(15) = Me._L2_A_15
        L2_A(16) = Me._L2_A_16
        L2_A(17) = Me._L2_A_17
        L2_A(18) = Me._L2_A_18
        L2_A(19) = Me._L2_A_19
        L2_A(20) = Me._L2_A_20
        L2_A(21) = Me._L2_A_21
        L2_A(22) = Me._L2_A_22
        L2_A(23) = Me._L2_A_23
        L2_A(24) = Me._L2_A_24
        L2_A(25) = Me._L2_A_25
        L2_A(26) = Me._L2_A_26
        L2_A(27) = Me._L2_A_27
        L2_A(28) = Me._L2_A_28
        L2_A(29) = Me._L2_A_29
        L2_A(30) = Me._L2_A_30
        L2_A(31) = Me._L2_A_31


        Dim i As Integer

        ' Lang_setting True picks the Japanese captions; any other value picks the English ones.
        If My.Settings.Lang_setting = True Then
            For i = 0 To 31
                If i = 0 Then

                    L2_A(i).Text = "直近"
                Else
                    L2_A(i).Text = i & "回前"
                End If
            Next
        Else
            For i = 0 To 31
                If i = 0 Then

                    L2_A(i).Text = "present"
                Else
                    L2_A(i).Text = i & "times before"
                End If
            Next
        End If

        For i = 0 To 7

            ' Each row's description is derived from the ID text already in its LMain_A label.
            L2Main_A(i).Text = TestCont2(LMain_A(i).Text)

        Next

        ' Offline, the handler stops here, so the history labels keep their designer text.
        If OnLine = False Then Exit Sub

        Dim f As Integer
        Dim j As Integer
        For f = 0 To 7
            ' The row's label text is the ID passed to DataGet for the current AxisNo.
            TempID = LMain_A(f).Text
            TempDt = DataAccess.DataGet(AxisNo, TempID)

            ' Maps a negative 16-bit reading to its unsigned form, so -1 becomes 65535; the four
            ' codes are then all 15.
            If TempDt < 0 Then
                TempDt = 65536 + TempDt
            End If

            ' Example 4660: 4660 Mod 16 = 4, and (4660 - 4) >> 4 = 291, giving codes 4, 3, 2, 1
            ' for columns 0 to 3.
            For i = 0 To 3
                AlarmHistory(i) = TempDt Mod (2 ^ 4)
                TempDt = TempDt - AlarmHistory(i)
                TempDt = TempDt >> 4


                ' Only entries 1 to 9 of AlarmList are searched. A match writes the text and exits
                ' before the j = 9 test, so the label is blanked only when none of them match.
                For j = 1 To 9
                    If AlarmList(j).Code = AlarmHistory(i) Then LMain_Ah(f, i).Text = AlarmList(j).Code & ":" & AlarmList(j).Msg : Exit For
                    If j = 9 Then LMain_Ah(f, i).Text = ""
                Next
            Next
        Next
    End Sub
End Class
