' Polls one servo axis through DataAccess.DataGet on each TicTimer tick and paints the results
' onto the form's control arrays. The reads are split over three rotating phases, so each tick
' does only a share of the work. Phase 0 decodes the status, I/O, alarm and command bit words.
' Phase 1 reads monitors and, while Selch is False, sets the parameter combos from packed decimal
' digits. Phase 2 reads the scaled monitors and the control mode, then returns to phase 0. Closing
' the form stores the COM index and ID boxes through SettingArray, and CtrlArr holds shared
' helpers for control arrays and for hex, decimal and ID conversion.
Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form


#Region "生成されたコード"

#End Region

    Public Sub TicTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TicTimer.Tick

        ' While offline the tick only unchecks ComButtun1 and returns before any device read.
        If OnLine = False Then
            ComButtun1.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        ' TPhase runs 0, 1, 2 and back to 0, and Phase mirrors it for other code; Case Else does
        ' nothing, so a TPhase outside 0 to 2 is left unchanged.
        Select Case TPhase
            Case 0
                Phase = TPhase
                TempS = DataAccess.DataGet(AxisNo, SvStatusID)
                ' Walks the 16 status bits from the least significant, shifting right after each
                ' one. A set bit shows green for bits 0 to 2 and 6, red for bits 3 and 15, and
                ' pale yellow otherwise; a clear bit shows steel blue. For example, TempS = 5
                ' lights bits 0 and 2.
                For i = 0 To 15
                    If TempS And 1 Then
                        If i <= 2 Or i = 6 Then
                            LStatus(i).BackColor = Color.GreenYellow
                        ElseIf i = 3 Or i = 15 Then
                            LStatus(i).BackColor = Color.Red
                        Else : LStatus(i).BackColor = Color.LemonChiffon
                        End If
                        ' Bit 0 is copied into Drvflg; a set bit 2 clears Originflg and, in
                        ' control mode 1, tempDPflg, while a clear bit 2 drops INPflg.
                        If i = 0 Then Drvflg = True
                        If i = 2 Then
                            OriginSearch.BackColor = Color.Beige
                            If Originflg Then Originflg = False
                            If ControlNo = 1 Then
                                Trial_Start.BackColor = Color.Beige
                                tempDPflg = False
                            End If
                        End If
                    Else
                        LStatus(i).BackColor = Color.LightSteelBlue
                        If i = 0 Then Drvflg = False
                        If i = 2 Then INPflg = False
                    End If
                    TempS >>= 1
                Next
                TempI = DataAccess.DataGet(AxisNo, IOStatusID)
                ' The low byte of the I/O word holds the 8 inputs and the next byte holds the
                ' outputs, of which only 4 are shown. For example, TempI = &H305 lights inputs 0
                ' and 2 and outputs 0 and 1.
                TempO = TempI >> 8
                For i = 0 To 7
                    If TempI And 1 Then
                        LDigitalIn(i).BackColor = Color.LightGreen
                    Else
                        LDigitalIn(i).BackColor = Color.LightSteelBlue
                    End If
                    If i <= 3 Then
                        If TempO And 1 Then
                            LDigitalOut(i).BackColor = Color.LightGreen
                        Else
                            LDigitalOut(i).BackColor = Color.LightSteelBlue
                        End If
                    End If
                    TempI >>= 1
                    TempO >>= 1
                Next
                TempA = DataAccess.DataGet(AxisNo, AlmID)
                ' A nonzero code is looked up in the first 11 AlarmList entries; a code that is
                ' not found leaves the previous AlarmNoL text showing. Code 8 also reads ID 189
                ' onto AlarmNoL2, and code 0 hides both labels.
                If TempA Then
                    For i = 0 To 10
                        If AlarmList(i).Code = TempA Then
                            AlarmNoL.Text = AlarmList(i).Code & ":" & AlarmList(i).Msg
                            Exit For
                        End If
                    Next
                    If TempA = 8 Then
                        temp0 = DataAccess.DataGet(AxisNo, 189)
                        AlarmNoL2.Visible = True
                        AlarmNoL2.Text = "Invalid Data. ID" & temp0
                    End If
                    AlarmNoL.Visible = True
                Else
                    AlarmNoL.Visible = False
                    AlarmNoL2.Text = ""
                    AlarmNoL2.Visible = False
                End If
                TempC = DataAccess.DataGet(AxisNo, SvCmdID)
                ' SvCmd keeps the unshifted command word, because TempC is consumed bit by bit
                ' below.
                SvCmd = TempC
                For i = 0 To 15
                    If TempC And 1 Then
                        CsvCmd(i).BackColor = Color.GreenYellow
                    Else
                        CsvCmd(i).BackColor = Color.Beige
                    End If
                    TempC >>= 1
                Next

                ' A Chpa_line of 0 or more is a one-shot request: that parameter row is read,
                ' shown in decimal and in hex, and the request is reset to -1.
                If Chpa_line >= 0 Then
                    DecData = DataAccess.DataGet(AxisNo, Chpa_ID)
                    ' IDs of 1000 and above get 8 hex digits, and lower IDs get 4.
                    DecData16 = CtrlArr.Moni16(DecData, Chpa_ID >= 1000)
                    TP_ID10(Chpa_line).Text = DecData
                    TP_ID16(Chpa_line).Text = DecData16
                    Chpa_line = -1
                End If

                TPhase = TPhase + 1

            Case 1
                Phase = TPhase

                For i = 0 To 2
                    LmoniDT(i).BackColor = Color.Beige
                    ' Each Lmoni box holds the ID to read, so its text must convert with CInt.
                    TempIDI = CInt(Lmoni(i).Text)
                    TempM = DataAccess.DataGet(AxisNo, TempIDI)
                    LmoniDT(i).Text = TempM
                Next
                LMoniDt_Mode.BackColor = Color.Beige
                ' Monitor 0 carries the control mode: 1 and 2 show the matching CSel_P(0) item,
                ' and any other value leaves the mode label blank.
                If LmoniDT(0).Text = 1 Then
                    LMoniDt_Mode.Text = CSel_P(0).Items(1)
                ElseIf LmoniDT(0).Text = 2 Then
                    LMoniDt_Mode.Text = CSel_P(0).Items(2)
                Else
                    LMoniDt_Mode.Text = ""
                End If

                TempCtr = LmoniDT(0).Text
                ' TempCtr is clamped to 0 to 2 so that it can select a TestIO column.
                If TempCtr < 0 Or TempCtr > 2 Then TempCtr = 0
                ' Input labels come from TestIO rows 0 to 5 for the current mode; only output 0 is
                ' relabelled, from row 5.
                For i = 0 To 5
                    LDigitalIn(i).Text = TestIO(i, TempCtr)
                    If i = 0 Then
                        LDigitalOut(i).Text = TestIO(5, TempCtr)
                    End If
                Next

                ' The combos are refreshed only while Selch is False, so a True Selch keeps the
                ' current selections.
                If Selch = False Then
                    If CSel_P(0).Items.Count >= TempCtr Then
                        CSel_P(0).Text = CSel_P(0).Items.Item(TempCtr)
                    Else : CSel_P(0).Text = CSel_P(0).Items.Item(0)
                    End If

                    For i = 1 To 2
                        ' The text of each LSel_P box serves as the ID; ComboItems clears the
                        ' selection when the read value is past the end of the list.
                        Tempflg = DataAccess.DataGet(AxisNo, LSel_P(i).Text)
                        CtrlArr.ComboItems(CSel_P(i), Tempflg)
                    Next
                    '************ uart "set_uart"
                    Tempflg = DataAccess.DataGet(AxisNo, 32)
                    ' ID 32 packs two decimal digits: the ones digit selects CSel_P(3) and the
                    ' tens digit sets CSel_P(4) and (5). For example, 21 gives tempUART(0)=1 and
                    ' tempUART(1)=2, so CSel_P(5) gets index 1 and CSel_P(4) gets index 2. Values
                    ' outside 0 to 21 become -1, which clears all three.
                    If 0 <= Tempflg And Tempflg <= 21 Then
                        For i = 0 To 1
                            tempUART(i) = Int(Tempflg / 10 ^ i) Mod 10
                        Next
                    Else
                        For i = 0 To 1
                            tempUART(i) = -1
                        Next
                    End If

                    CtrlArr.ComboItems(CSel_P(3), tempUART(0))
                    If tempUART(1) = 0 Then
                        CSel_P(4).SelectedIndex = 0
                        CSel_P(5).SelectedIndex = 0
                    ElseIf tempUART(1) = -1 Then
                        CSel_P(4).SelectedIndex = -1
                        CSel_P(5).SelectedIndex = -1
                    Else
                        CSel_P(5).SelectedIndex = 1
                        If tempUART(1) = 1 Then
                            CSel_P(4).SelectedIndex = 1
                        Else
                            CSel_P(4).SelectedIndex = 2
                        End If
                    End If
                    '************ pio
                    Tempflg = DataAccess.DataGet(AxisNo, 7)
                    For i = 0 To 3
                        ' ID 7 packs four decimal digits, ones into tempPIO(0) up to thousands
                        ' into tempPIO(3). For example, 3102 gives 2, 0, 1, 3.
                        tempPIO(i) = Int(Tempflg / 10 ^ i) Mod 10
                    Next
                    For n = 0 To 1 'axisno
                        For i = 0 To 3 ' 1 = pio & mode
                            ' Axis n uses combos 6+4n to 9+4n, fed from the thousands digit down,
                            ' plus combo 14+n, fed from the ones digit.
                            CtrlArr.ComboItems(CSel_P(i + 6 + 4 * n), tempPIO(3 - i))
                            CtrlArr.ComboItems(CSel_P(14 + n), tempPIO(0))
                            ' A nonzero thousands digit shows the PIO buttons and rows; a value of
                            ' 3 swaps CSel_P(9+4n) for CSel_P(14+n). A zero hides rows 1 and 2 and
                            ' resets them to index 0.
                            If tempPIO(3) > 0 Then
                                PIOSet.Visible = True
                                PIOCancel.Visible = True
                                PIOSet2.Visible = True
                                PIOCancel2.Visible = True
                                If i <> 3 Then
                                    CSel_P(i + 6 + 4 * n).Visible = True '1 axis
                                End If
                                L2Sel_P(i + 6 + 4 * n).Visible = True '1 axis
                                If i = 3 Then
                                    If tempPIO(3) = 3 Then
                                        CSel_P(9 + 4 * n).Visible = False
                                        CSel_P(14 + n).Visible = True
                                    Else
                                        CSel_P(9 + 4 * n).Visible = True
                                        CSel_P(14 + n).Visible = False
                                    End If
                                Else
                                End If
                            Else
                                CSel_P(9 + 4 * n).Visible = True
                                CSel_P(14 + n).Visible = False
                                For j = 1 To 2
                                    CSel_P(j + 6 + 4 * n).SelectedIndex = 0
                                    CSel_P(j + 6 + 4 * n).Visible = False
                                    L2Sel_P(j + 6 + 4 * n).Visible = False
                                Next
                            End If
                        Next
                    Next
                    ' The same thousands digit also decides whether the origin-search controls
                    ' appear.
                    If tempPIO(3) = 0 Then
                        _CSvCmd_6.Visible = False
                        OriginSearch.Visible = False
                        OriginSearchStop.Visible = False
                    Else
                        _CSvCmd_6.Visible = True
                        OriginSearch.Visible = True
                        OriginSearchStop.Visible = True
                    End If
                End If
                TPhase = TPhase + 1
            Case 2
                Phase = TPhase
                If TabCH = True Then DebugMon(5, 7)

                For i = 3 To 6
                    LmoniDT(i).BackColor = Color.Beige
                    TempIDI = CInt(Lmoni(i).Text)
                    TempM = DataAccess.DataGet(AxisNo, TempIDI)
                    If i = 3 Then
                        ' Monitor 3 is divided by 100 and shown with two decimals, monitors 4 and
                        ' 5 are divided by 10 and shown with one, and monitor 6 is shown raw. For
                        ' example, a raw 1234 shows as 12.34 on monitor 3 and as 123.4 on monitor
                        ' 4.
                        TempM /= 100
                        LmoniDT(i).Text = TempM.ToString("0.00")
                    ElseIf i = 4 Or i = 5 Then
                        TempM /= 10
                        LmoniDT(i).Text = TempM.ToString("0.0")
                    Else : LmoniDT(i).Text = TempM
                    End If
                Next
                ticflg = True
                SelIDon = False
                If TabCH = True Then DebugMon(0, 4)
                TPhase = 0
                ' The control mode is read again every cycle. While TMain_P(7) is Beige, the
                ' matching RCOM button is clicked: mode 1 clicks RCOM(0), mode 2 clicks RCOM(1)
                ' and any other mode clicks RCOM(2).
                ControlNo = DataAccess.DataGet(AxisNo, CtrlModeID)
                If TMain_P(7).BackColor = Color.Beige Then
                    If ControlNo = 1 Then
                        RCOM(0).PerformClick()
                    ElseIf ControlNo = 2 Then
                        RCOM(1).PerformClick()
                    Else : RCOM(2).PerformClick()
                    End If
                End If
                If ControlNo = 2 Then
                    ControlPara_P.Visible = False
                Else : ControlPara_P.Visible = True
                End If
                ' TimLong counts completed three-phase cycles.
                TimLong += 1
            Case Else

        End Select
        ' OnLine was True on entry, so this reset runs only when it turned False during this tick,
        ' and it blanks the status, I/O and monitor displays.
        If OnLine = False Then
            For i = 0 To 3
                LDigitalOut(i).BackColor = Color.LightSteelBlue
            Next
            For i = 0 To 6
                LmoniDT(i).BackColor = Color.LightSteelBlue
                LmoniDT(i).Text = 0
                LDigitalIn(i).BackColor = Color.LightSteelBlue
            Next
            For i = 0 To 15
                LStatus(i).BackColor = Color.LightSteelBlue
            Next
        End If

    End Sub

    Public Sub Message_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Message.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' These are hidden commands, run with Enter. "tse" shows tab page 7 and "time" shows
            ' the milliseconds since the program started. Any other text warns, clears the box and
            ' hides tab page 7 again.
            If Message.Text = "tse" Then
                _tabPageManager.ChangeTabPageVisible(7, True)
            ElseIf Message.Text = "time" Then
                Message.Text = sw.ElapsedMilliseconds
            Else
                MsgBox("Don't enter here.", MsgBoxStyle.Exclamation)
                Message.Text = ""
                _tabPageManager.ChangeTabPageVisible(7, False)
            End If

        End If
    End Sub

    Public Sub iIIIview_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'READ/WRITE
        SettingRW = False
        ' A False SettingRW selects the write branch, so the control values reach My.Settings
        ' before Save stores them.
        SettingArray()

        'settings
        My.Settings.Save()

        ' Each release step has its own Try, so a failing step does not stop the later ones.
        Try
            DataAccess.Dispose()
        Catch ex As Exception
        End Try
        Try
            SplashScreen.Close()
        Catch ex As Exception
        End Try
        Try
            ComTimer.Comtimer.Dispose()
        Catch ex As Exception
        End Try
        If TicTimer.Enabled = True Then
            TicTimer.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' SettingRW picks the direction: True copies My.Settings into COMbox and Tid(0) to Tid(7), and
    ''' False copies them back.
    ''' </summary>
    Public Sub SettingArray()
        If SettingRW = True Then
            'READ

            If COMbox.Items.Count - 1 >= My.Settings.COM_setting Then
                ' The stored COM index is used only when it lies within the current list;
                ' otherwise the first port is chosen, if there is one. A saved -1 restores as no
                ' selection.
                COMbox.SelectedIndex = My.Settings.COM_setting
            ElseIf COMbox.Items.Count > 0 Then
                COMbox.SelectedIndex = 0
            End If
            Tid(0).Text = My.Settings.ID0
            Tid(1).Text = My.Settings.ID1
            Tid(2).Text = My.Settings.ID2
            Tid(3).Text = My.Settings.ID3
            Tid(4).Text = My.Settings.ID4
            Tid(5).Text = My.Settings.ID5
            Tid(6).Text = My.Settings.ID6
            Tid(7).Text = My.Settings.ID7

        Else
            'WRITE
            My.Settings.COM_setting = COMbox.SelectedIndex
            My.Settings.ID0 = Tid(0).Text
            My.Settings.ID1 = Tid(1).Text
            My.Settings.ID2 = Tid(2).Text
            My.Settings.ID3 = Tid(3).Text
            My.Settings.ID4 = Tid(4).Text
            My.Settings.ID5 = Tid(5).Text
            My.Settings.ID6 = Tid(6).Text
            My.Settings.ID7 = Tid(7).Text
        End If
    End Sub
End Class

'**** Control Array Class


Public Class CtrlArr

    ''' <summary>
    ''' Senders are compared by reference. When no element matches, the loop ends with n one past
    ''' UBound, so a 3-element array returns 3.
    ''' </summary>
    Public Shared Function GetIndex(ByVal sender As Object, ByVal objCtrl As Object()) As Integer

            'コントロール配列内のどのコントロールからのイベントか調べる
            '見つかったインデックスを返す
            Dim n As Integer
            For n = 0 To UBound(objCtrl)
                If sender Is objCtrl(n) Then
                    Return n
                End If
            Next
            Return n
    End Function

    ''' <summary>
    ''' Parses the text as a hex Long and returns it in decimal; for example, "1F" gives "31". Text
    ''' that cannot be parsed returns "ERROR".
    ''' </summary>
    Public Shared Function Convert16to10(ByRef Value As String) As String
        Dim param As Long
        Try
            param = CLng("&H" & Value)
            Return param
        Catch ex As Exception
            Return "ERROR"
        End Try

    End Function

    Public Shared Function Convert10to16(ByRef Value As String) As String
        Return Hex(Value)
    End Function

    Public Shared Function Pn16(ByRef Value As String) As String
        ' Left-pads to 4 characters; longer input keeps only its last 4.
        Return Right("0000" & Value, 4)
    End Function

    ''' <summary>
    ''' With seven pad zeros, Right of 8 yields 8 digits when flg is True and 4 otherwise. For
    ''' example, "255" becomes "FF", so the result is "000000FF" or "00FF".
    ''' </summary>
    Public Shared Function Moni16(ByRef Value As String, ByRef flg As Boolean) As String
        If flg Then
            Return Right("0000000" & Convert10to16(Value), 8)
        Else
            Return Right("0000" & Convert10to16(Value), 4)
        End If

    End Function

    ''' <summary>
    ''' IDs 1000 to 1009 map to 256 to 265, IDs 0 to 255 pass through unchanged, and anything else
    ''' returns 255; for example, 1003 gives 259.
    ''' </summary>
    Public Shared Function TestDIM(ByRef id As Integer) As Integer
        If id >= 1000 And id < 1010 Then
            Return id - 744
        ElseIf id >= 0 And id < 256 Then
            Return id
        Else
            Return 255 'error
        End If
    End Function

    ''' <summary>
    ''' IDs 131 to 140 map to 1000 to 1009, 141 and 142 map to fixed values, and every other ID is
    ''' returned unchanged.
    ''' </summary>
    Public Shared Function TestDIMRev(ByRef id As Integer) As Integer
        If id = 141 Then
            Return &HBD
        ElseIf id = 142 Then
            Return &HD2
        ElseIf id >= 131 And id <= 140 Then
            Return id + 869
        Else : Return id
        End If
    End Function

    ''' <summary>
    ''' An index below Items.Count is selected and a larger one clears the selection; a negative
    ''' index such as -1 is also passed straight through.
    ''' </summary>
    Public Shared Sub ComboItems(ByRef dt As Object, ByRef index As Integer)
        If index < dt.Items.Count Then
            dt.SelectedIndex = index
        Else
            dt.SelectedIndex = -1
        End If
    End Sub

    Public Shared Sub Tmain_moni(ByRef id As Object, ByRef dt As Object, ByRef num As Integer)

        ' The loop runs from 0 to num inclusive, so num + 1 boxes are filled. Each raw reading is
        ' multiplied by the TestContRate entry that TestDIM gives for its ID; for example, ID 1003
        ' uses entry 259.
        For i = 0 To num
            DecID = CInt(id(i).Text)
            DecData = DataAccess.DataGet(AxisNo, DecID)
            DecData = CDbl(DecData) * TestContRate(TestDIM(DecID))
            dt(i).Text = DecData
        Next

    End Sub
End Class
