''' <summary>
''' Builds the parameter tables and the localized screen text for the iIIIview form from
''' comma-separated resource strings, and picks Japanese or English text by
''' My.MySettings.Default.Lang_setting (True selects Japanese). ViewInitload parses
''' ViewInit_Japa_Para or ViewInit_e into the TestContID, TestCont, TestCont2 and TestContRate
''' arrays of galneRaData. It then reads ViewInit2 for I/O names and alarm messages, and labels the
''' form's controls by looking up TestCont2. ViewInit refills the CSel_P combo boxes in the same
''' order for each language, so a given item position means the same choice in either language.
''' </summary>
Friend Class ViewInitialize
    ''' <summary>
    ''' Any exception ends the method silently through the empty Catch, and whatever was assigned
    ''' before the failure stays as it is. Every numeric-text conversion and array index below can
    ''' throw in this way.
    ''' </summary>
    Public Shared Sub ViewInitload()
        Try '1027
            Dim TE1 As String = My.Resources.ViewInit_Japa_Para
            Dim TE2 As String = My.Resources.ViewInit_e
            Dim itempdata() As String = TE1.Split(",")
            Dim itempdata_e() As String = TE2.Split(",")
            ' The English table replaces the Japanese one only when Lang_setting is False. Both
            ' tables are then read with the same field offsets.
            If Not My.MySettings.Default.Lang_setting Then
                itempdata = itempdata_e
            End If
            'SOLVOFEN Data
            Dim I2%
            ' Slots 0 to 9 get fixed values 1000 to 1009 and are never read from the resource.
            galneRaData.TestcontID2(0) = 1000
            galneRaData.TestcontID2(1) = 1001
            galneRaData.TestcontID2(2) = 1002
            galneRaData.TestcontID2(3) = 1003
            galneRaData.TestcontID2(4) = 1004
            galneRaData.TestcontID2(5) = 1005
            galneRaData.TestcontID2(6) = 1006
            galneRaData.TestcontID2(7) = 1007
            galneRaData.TestcontID2(8) = 1008
            galneRaData.TestcontID2(9) = 1009

            ' Each record takes three fields, ID, text and rate, starting at field 3, so fields 0
            ' to 2 are skipped. For example, record 0 uses fields 3 to 5 and record 255 uses
            ' fields 768 to 770.
            For I2 = 0 To 255
                galneRaData.TestIDtemp = itempdata(3 * I2 + 3)
                galneRaData.TestContID(I2) = CInt(galneRaData.TestIDtemp)
                galneRaData.TestCont(I2) = itempdata(3 * I2 + 4)
                ' TestCont2 keeps the text before the first "[". For "Speed[rpm]", IndexOf gives 5
                ' and Left returns "Speed". A "[" at position 0, or no "[" at all, keeps the whole
                ' text.
                Dim itemA3% = galneRaData.TestCont(I2).IndexOf("[")
                If (itemA3 > 0) Then
                    galneRaData.TestCont2(I2) = Left(galneRaData.TestCont(I2), itemA3)
                Else
                    galneRaData.TestCont2(I2) = galneRaData.TestCont(I2)
                End If
                galneRaData.TestDTtemp = itempdata(3 * I2 + 5)
                ' Any rate field that IsNumeric rejects becomes 1.
                If IsNumeric(galneRaData.TestDTtemp) Then
                    galneRaData.TestContRate(I2) = galneRaData.TestDTtemp
                Else
                    galneRaData.TestContRate(I2) = 1
                End If
            Next

            ' Records 256 to 265 continue the same layout, which makes 266 records in all. Record
            ' 265 reads fields 798 to 800, so the table needs at least 801 fields.
            For I2 = 0 To 9
                Dim J1 As Integer = 256 + I2
                galneRaData.TestIDtemp = itempdata(3 * J1 + 3)
                galneRaData.TestContID(J1) = CInt(galneRaData.TestIDtemp)
                galneRaData.TestCont(J1) = itempdata(3 * J1 + 4)
                Dim itemA3% = galneRaData.TestCont(J1).IndexOf("[")
                If (itemA3 > 0) Then
                    galneRaData.TestCont2(J1) = Left(galneRaData.TestCont(J1), itemA3)
                Else
                    galneRaData.TestCont2(J1) = galneRaData.TestCont(J1)
                End If
                galneRaData.TestDTtemp = itempdata(3 * J1 + 5)
                If IsNumeric(galneRaData.TestDTtemp) Then
                    galneRaData.TestContRate(J1) = galneRaData.TestDTtemp
                Else
                    galneRaData.TestContRate(J1) = 1
                End If
            Next
            TE1 = My.Resources.ViewInit2
            Dim itempdata2() As String = TE1.Split(",")

            For I2 = 0 To 5
                For J1 As Integer = 0 To 2
                    ' Row I2 of TestIO takes fields 4*I2+2 to 4*I2+4, so row 5 uses fields 22 to
                    ' 24. On the first pass row 5 is filled early from those same fields so that
                    ' LDigitalOut(0) can be labeled. Row 5 is later rewritten with the same
                    ' values.
                    galneRaData.TestIO(I2, J1) = itempdata2(4 * I2 + J1 + 2)
                    If I2 = 0 Then
                        galneRaData.TestIO(I2 + 5, J1) = itempdata2(22 + 4 * I2 + J1)
                        iIIIview.LDigitalOut(I2).Text = galneRaData.TestIO(I2 + 5, 0)
                    End If
                Next J1
                iIIIview.LDigitalIn(I2).Text = galneRaData.TestIO(I2, 0)
            Next I2
            Dim I1%
            Dim itemA2 As String, itemA4 As String
            ' I1 moves the alarm read below by 18 fields, which selects the Japanese or the
            ' English block of ViewInit2.
            If My.MySettings.Default.Lang_setting Then
                I1 = 0
                For I2 = 0 To 4
                    iIIIview.Lname(I2).Text = "[%定格電流]"
                Next I2
                iIIIview.Lname(5).Text = "基本ステップ角度"
                itemA2 = "脱調検出"
                itemA4 = " アラームマスク"
            Else
                I1 = 18
                For I2 = 0 To 4
                    iIIIview.Lname(I2).Text = "[%rate current]"
                Next I2
                iIIIview.Lname(5).Text = "Base Step Angle"
                itemA2 = "step-out"
                itemA4 = " Alarm Mask"
            End If
            If My.MySettings.Default.Lang_setting Then
                For I2 = 0 To 1
                    ' Two groups of four homing labels are set, L2Sel_P 6 to 9 and 10 to 13. The
                    ' group stride of 4 matches the CSel_P lists filled in ViewInit.
                    iIIIview.L2Sel_P(6 + 4 * I2).Text = "原点出し方法"
                    iIIIview.L2Sel_P(7 + 4 * I2).Text = "原点信号極性"
                    iIIIview.L2Sel_P(8 + 4 * I2).Text = "原点出し開始方向"
                    iIIIview.L2Sel_P(9 + 4 * I2).Text = "Enable信号論理"
                Next I2
                galneRaData.OriginPara(0) = "(原点出し開始速度)"
                galneRaData.OriginPara(1) = "(クリープ速度)"
                iIIIview.homing_L.Text = "PIO選択"
                iIIIview.homing_L2.Text = "7　PIO選択"
            Else
                For I2 = 0 To 1
                    iIIIview.L2Sel_P(6 + 4 * I2).Text = "How to make Origin Search"
                    iIIIview.L2Sel_P(7 + 4 * I2).Text = "Polarity of Origin Signal"
                    iIIIview.L2Sel_P(8 + 4 * I2).Text = "Homing Direction"
                    iIIIview.L2Sel_P(9 + 4 * I2).Text = "Enable Signal Logic"
                Next
                galneRaData.OriginPara(0) = "(Homing Velocity)"
                galneRaData.OriginPara(1) = "(Creep Velocity)"
                iIIIview.homing_L.Text = "PIO Select"
                iIIIview.homing_L2.Text = "7　PIO Select"
            End If
            ' Each L2 label shows the TestCont2 entry whose index is the numeric text of its
            ' paired L label. That text must be an integer from 0 to 265, or the lookup throws and
            ' the method stops.
            For I2 = 0 To iIIIview.L2Main_PI.Length - 1
                iIIIview.L2Main_PI(I2).Text = galneRaData.TestCont2(CInt(iIIIview.LMain_PI(I2).Text))
            Next
            For I2 = 0 To iIIIview.L2Main_VI.Length - 1
                iIIIview.L2Main_VI(I2).Text = galneRaData.TestCont2(CInt(iIIIview.LMain_VI(I2).Text))
            Next
            For I2 = 0 To iIIIview.L2Main_C.Length - 1
                iIIIview.L2Main_C(I2).Text = galneRaData.TestCont2(CInt(iIIIview.LMain_C(I2).Text))
            Next
            For I2 = 0 To iIIIview.L2Main_M.Length - 1
                iIIIview.L2Main_M(I2).Text = galneRaData.TestCont2(CInt(iIIIview.LMain_M(I2).Text))
            Next
            For I2 = 0 To iIIIview.L2demo_S1.Length - 1
                iIIIview.L2demo_S1(I2).Text = galneRaData.TestCont2(CInt(iIIIview.Ldemo_S1(I2).Text))
            Next
            ' This loop runs to the length of LSel_P but writes into L2Sel_P. When LSel_P is long
            ' enough to reach slots 6 to 13, the homing texts set above are replaced.
            For I2 = 0 To iIIIview.LSel_P.Length - 1
                iIIIview.L2Sel_P(I2).Text = galneRaData.TestCont2(CInt(iIIIview.LSel_P(I2).Text))
            Next
            ' Mask box 0 joins the step-out word with the " Alarm Mask" suffix, or with its
            ' Japanese form.
            iIIIview.CAlarmMask(0).Text = itemA2 & itemA4
            For I2 = 1 To 9
                ' The code/message pairs follow the six I/O rows of ViewInit2. CByte throws on
                ' text that is not numeric or lies outside 0 to 255, which ends the fill. Alarms 8
                ' and 9 are loaded, but only 1 to 7 get a mask box; box 0 is the step-out mask.
                galneRaData.AlarmList(I2).Code = CByte(itempdata2(24 + 2 * I2 + I1))
                galneRaData.AlarmList(I2).Msg = itempdata2(25 + 2 * I2 + I1)
                If I2 <= 7 Then
                    iIIIview.CAlarmMask(I2).Text = galneRaData.AlarmList(I2).Msg & itemA4
                End If
            Next
            ' The lookup fills every entry except the last four. Entries 6 and 8 get the homing
            ' speed text, and entries 7 and 9 get the creep speed text. If L2demo_S2 has four or
            ' fewer entries, nothing is set.
            For I2 = 0 To iIIIview.L2demo_S2.Length - 5
                iIIIview.L2demo_S2(I2).Text = galneRaData.TestCont2(CInt(iIIIview.Ldemo_S2(I2).Text))
                If (I2 = 0) Or (I2 = 1) Then
                    iIIIview.L2demo_S2(I2 + 6).Text = galneRaData.OriginPara(I2)
                    iIIIview.L2demo_S2(I2 + 8).Text = galneRaData.OriginPara(I2)
                End If
            Next
            ' The loop skips the last entry of L2Main_P. Entry 5 and L_OriginStop both take record
            ' 18 directly, not from a label's text.
            For I2 = 0 To iIIIview.L2Main_P.Length - 2
                iIIIview.L2Main_P(I2).Text = galneRaData.TestCont2(CInt(iIIIview.LMain_P(I2).Text))
            Next
            iIIIview.L2Main_P(5).Text = galneRaData.TestCont2(18)
            iIIIview.L_OriginStop.Text = galneRaData.TestCont2(18)

        Catch ex As Exception
        End Try
    End Sub

    '------------------------------------------------------
    Public Shared Sub ViewInit()
        ' Every item is added in the same order in both branches, so a selected index has the same
        ' meaning whichever language filled the list.
        Dim I1 As Integer
        ' Lists 0 to 15 are cleared here.
        For I1 = 0 To 15
            iIIIview.CSel_P(I1).Items.Clear()
        Next
        If My.MySettings.Default.Lang_setting Then
            ' List 0 offers three modes, list 1 four pulse input forms and list 2 three protocols.
            ' Lists 3 to 5 hold the stop bits, parity and data length choices.
            iIIIview.CSel_P(0).Items.Add("その他")
            iIIIview.CSel_P(0).Items.Add("位置")
            iIIIview.CSel_P(0).Items.Add("速度")
            iIIIview.CSel_P(1).Items.Add("F-Pulse and R-Pulse 正転")
            iIIIview.CSel_P(1).Items.Add("Pulse and Direction 正転")
            iIIIview.CSel_P(1).Items.Add("F-Pulse and R-Pulse 逆転")
            iIIIview.CSel_P(1).Items.Add("Pulse and Direction 逆転")
            iIIIview.CSel_P(2).Items.Add("TSC標準")
            iIIIview.CSel_P(2).Items.Add("Modbus-ASCII")
            iIIIview.CSel_P(2).Items.Add("Modbus-RTU")
            iIIIview.CSel_P(3).Items.Add("STOP= 1")
            iIIIview.CSel_P(3).Items.Add("STOP= 2")
            iIIIview.CSel_P(4).Items.Add("Parity= non")
            iIIIview.CSel_P(4).Items.Add("Parity= even")
            iIIIview.CSel_P(4).Items.Add("Parity= odd")
            iIIIview.CSel_P(5).Items.Add("Length= 8")
            iIIIview.CSel_P(5).Items.Add("Length= 9")
            ' Each pass fills one homing group, lists 6 to 9 for I1 = 0 and 10 to 13 for I1 = 1,
            ' plus one two-choice enable list, 14 or 15.
            For I1 = 0 To 1 '裾追加
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("原点出し無効")
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("PIO 信号(DIN1,DIN3)を使用")
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("Pulse 信号を使用")
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("Enable 信号を使用")
                iIIIview.CSel_P(7 + 4 * I1).Items.Add("検出時　ON")
                iIIIview.CSel_P(7 + 4 * I1).Items.Add("検出時　OFF")
                iIIIview.CSel_P(8 + 4 * I1).Items.Add("-方向へ回転開始")
                iIIIview.CSel_P(8 + 4 * I1).Items.Add("+方向へ回転開始")
                iIIIview.CSel_P(9 + 4 * I1).Items.Add("ON で駆動許可")
                iIIIview.CSel_P(9 + 4 * I1).Items.Add("OFFで駆動許可")
                iIIIview.CSel_P(9 + 4 * I1).Items.Add("常に駆動許可")
                iIIIview.CSel_P(14 + I1).Items.Add("ON で駆動許可")
                iIIIview.CSel_P(14 + I1).Items.Add("常に駆動許可")
            Next

            ' DriveON holds the same text as the last item of lists 9 and 13 and the second item
            ' of lists 14 and 15. It has to be reset for each language so that it matches the
            ' items just added.
            galneRaData.DriveON = "常に駆動許可"
            iIIIview.RCOM(0).Text = "1: 位置"
            iIIIview.RCOM(1).Text = "2: 速度"
            iIIIview.RCOM(2).Text = "その他"
        Else
            iIIIview.CSel_P(0).Items.Add("Other")
            iIIIview.CSel_P(0).Items.Add("Position")
            iIIIview.CSel_P(0).Items.Add("Velocity")
            iIIIview.CSel_P(1).Items.Add("F-Pulse and R-Pulse Normal Direction")
            iIIIview.CSel_P(1).Items.Add("Pulse and Direction Normal Direction")
            iIIIview.CSel_P(1).Items.Add("F-Pulse and R-Pulse Opposit Direction")
            iIIIview.CSel_P(1).Items.Add("Pulse and Direction Opposit Direction")
            iIIIview.CSel_P(2).Items.Add("SOLVOFEN standard")
            iIIIview.CSel_P(2).Items.Add("Modbus-ASCII")
            iIIIview.CSel_P(2).Items.Add("Modbus-RTU")
            iIIIview.CSel_P(3).Items.Add("STOP= 1")
            iIIIview.CSel_P(3).Items.Add("STOP= 2")
            iIIIview.CSel_P(4).Items.Add("Parity= non")
            iIIIview.CSel_P(4).Items.Add("Parity= even")
            iIIIview.CSel_P(4).Items.Add("Parity= odd")
            iIIIview.CSel_P(5).Items.Add("Length= 8")
            iIIIview.CSel_P(5).Items.Add("Length= 9")
            ' The English lists keep the item counts and order of the Japanese branch above, four,
            ' two, two and three items per group, then two.
            For I1 = 0 To 1 '裾追加
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("disable")
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("Use PIO signals(DIN1,DIN3)")
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("Use Pulse signals")
                iIIIview.CSel_P(6 + 4 * I1).Items.Add("Use Enable signals")
                iIIIview.CSel_P(7 + 4 * I1).Items.Add("On at ditecting")
                iIIIview.CSel_P(7 + 4 * I1).Items.Add("Off at ditecting")
                iIIIview.CSel_P(8 + 4 * I1).Items.Add("Reverse")
                iIIIview.CSel_P(8 + 4 * I1).Items.Add("Forward")
                iIIIview.CSel_P(9 + 4 * I1).Items.Add("Drive On when Enable Signal is On")
                iIIIview.CSel_P(9 + 4 * I1).Items.Add("Drive On when Enable Signal is Off")
                iIIIview.CSel_P(9 + 4 * I1).Items.Add("Drive On unconditionally")
                iIIIview.CSel_P(14 + I1).Items.Add("Drive On when Enable Signal is On")
                iIIIview.CSel_P(14 + I1).Items.Add("Drive On unconditionally")
            Next

            galneRaData.DriveON = "Drive On unconditionally"
            iIIIview.RCOM(0).Text = "1: Position"
            iIIIview.RCOM(1).Text = "2: Velocity"
            iIIIview.RCOM(2).Text = "Other"
        End If
    End Sub

End Class
