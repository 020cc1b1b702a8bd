' Form event handlers for a serial-linked drive. They open and close the COM link, reload
' parameter values when tabs change, and commit edited parameters through ChangeData. They also
' toggle servo command bits and run a trial move. Shared form fields carry state between them:
' OnLine gates almost every handler, ComOK is rechecked after DataAccess.ComOpen, tempD and tempP
' hold the last accepted demo speed and position, and tempDPflg decides whether the demo boxes
' write live. A trial start writes the control mode, makes sure bit 0 of the servo command is set,
' writes the speed to &H3E and, in mode 1, writes the position to &H3D.
Imports System.Threading.Thread
Imports System.Math
Imports System.IO.StreamWriter
Imports System.Drawing
Imports System.Threading


Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form

    '==================== COM-start/stop ================================
    Public Sub ComButtun1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComButtun1.CheckedChanged


        If ComButtun1.Checked = True Then 'start--------------------------
            ' An empty port name stops the start before any open is tried; ComErr is called and
            ' the button keeps its new Checked state.
            If COMbox.Text = "" Then
                Message.Text = "No Port."
                DataAccess.ComErr()
                Exit Sub
            End If
            ComButtun1.Text = "COM Stop"
            COMbox.BackColor = Color.Beige
            ' The port is opened only while ComOK is False. If PortName or Open throws, a warning
            ' is shown and the handler leaves through ComErr.
            If ComOK = False Then
                Try
                    DataAccess.SerialPort1.PortName = COMbox.Text
                    DataAccess.SerialPort1.Open()
                Catch ex As Exception
                    MsgBox("No port." & Chr(13) & Chr(10) & "Prease check the port.", MsgBoxStyle.Exclamation)
                    DataAccess.ComErr()
                    Exit Sub
                End Try
            End If

            DataAccess.ComOpen(ComCmd, "F")


            ' ComOK is read again after ComOpen. If it is still False, the port is closed, any
            ' close error is swallowed, and the handler returns before the port box is locked.
            If ComOK = False Then
                Try
                    DataAccess.SerialPort1.Close()
                Catch ex As Exception
                End Try
                Exit Sub
            End If


            Message.Text = ""
            COMbox.Enabled = False
            COMbox.BackColor = Color.Beige
            ComButtun1.BackColor = Color.Aqua
            ComButtun1.ForeColor = Color.Green



            ' A read of &H36 equal to &H67 or &H68 adds one extra entry to CSel_P(1). The stop
            ' branch removes index 4 only when the count exceeds 4, so a list of 4 goes to 5 here
            ' and back to 4 on stop.
            TempS = DataAccess.DataGet(AxisNo, &H36)
            If TempS = &H67 Or TempS = &H68 Then
                If My.Settings.Lang_setting = True Then
                    CSel_P(1).Items.Add("Pulse 入力 無効")
                Else
                    CSel_P(1).Items.Add("Pulse sigunals invalid")
                End If
            End If

            TabPage.SelectedIndex = LastSel

            ' Going through -1 makes SelectedIndexChanged fire even when LastSel was already
            ' selected, so the current tab's values are reread once the link is up.
            TabPage.SelectedIndex = -1
            TabPage.SelectedIndex = LastSel
            My.Settings.COM_setting = COMbox.SelectedIndex
            My.Settings.Save()

            If TicTimer.Enabled = False Then
                TicTimer.Enabled = True
            End If

            tim = 0


        ElseIf ComButtun1.Checked = False Then '-------------------------------------------------------------
            ' This removes the entry that the start branch may have added. With exactly 4 items
            ' nothing is removed.
            If CSel_P(1).Items.Count > 4 Then
                CSel_P(1).Items.RemoveAt(4)
            End If

            If TicTimer.Enabled = True Then
                TicTimer.Enabled = False
            End If

            ' Once OnLine is False, every handler below that checks it returns at once until the
            ' link is restarted.
            ComOK = False
            ComNG = True
            OnLineD = False
            OnLine = False
            COMbox.Enabled = True
            ComButtun1.Text = "COM Start"
            ComButtun1.BackColor = Color.Beige
            ComButtun1.ForeColor = Color.Black
            AlarmNoL.Visible = False
            AlarmNoL2.Text = ""
            AlarmNoL2.Visible = False

            ' The idle colour is restored on the 4 digital outputs, the 7 monitor and digital
            ' input labels, and the 16 status lamps.
            For i As Integer = 0 To 3
                LDigitalOut(i).BackColor = Color.LightSteelBlue
            Next

            For i As Integer = 0 To 6
                LmoniDT(i).BackColor = Color.LightSteelBlue
                LmoniDT(i).Text = 0
                LDigitalIn(i).BackColor = Color.LightSteelBlue
            Next
            LMoniDt_Mode.BackColor = Color.LightSteelBlue
            LMoniDt_Mode.Text = ""

            For i As Integer = 0 To 15
                LStatus(i).BackColor = Color.LightSteelBlue
            Next

            ' Below -20000 a successful close returns here. Only a failing close shows the
            ' shutdown message, and the close below is then tried once more with its error
            ' swallowed.
            If ComerrID < -20000 Then
                Try
                    DataAccess.SerialPort1.Close()
                    Exit Sub
                Catch ex As Exception
                    MsgBox("After end of communication," & Chr(13) & "Prease shut down Driver.", MsgBoxStyle.Exclamation)
                End Try
            End If

            Try
                DataAccess.SerialPort1.Close()
            Catch ex As Exception
            End Try

        End If

    End Sub

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Alaram_H.Show()
    End Sub


    ''' <summary>
    ''' Three buttons: index 0 writes control mode 1 and index 1 writes mode 2, while index 2 only
    ''' changes the highlight and writes nothing. The mode number is mirrored into TMain_P(7).
    ''' </summary>
    Public Sub RCOM_click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' A local: the monitor clicks these buttons every cycle, and the shared Selectline keeps the
        ' debug row that an open ID list fills.
        Dim Selectline As Integer = CtrlArr.GetIndex(sender, RCOM)

        For n As Integer = 0 To 2
            If n = Selectline Then
                RCOM(n).BackColor = Color.LightSteelBlue
                RCOM(n).ForeColor = Color.Black
            Else
                RCOM(n).BackColor = Color.White
                RCOM(n).ForeColor = Color.Gray
            End If
        Next
        If Selectline = 0 Then

            DataAccess.DataSet(AxisNo, CtrlModeID, CStr(1))
            TMain_P(7).Text = 1

        ElseIf Selectline = 1 Then
            DataAccess.DataSet(AxisNo, CtrlModeID, CStr(2))
            TMain_P(7).Text = 2

        End If

    End Sub


    ''' <summary>
    ''' Nothing is read while offline. Tab 0 reloads the main page and the current ParamTab page,
    ''' tab 1 starts DebugMon for each of the 8 rows that has an ID, tab 2 selects Mode1 and reloads
    ''' the demo page, and any other tab does nothing.
    ''' </summary>
    Public Sub TabPage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage.SelectedIndexChanged

        If OnLine = False Then
            Exit Sub
        End If

        TabCH = False


        Select Case TabPage.SelectedIndex
            Case 0
                Tmain_moni(LMain_P, TMain_P, TMain_P.Length - 1)
                ParamChange()
            Case 1


                TabCH = True
                For i As Integer = 0 To 7
                    If Tid(i).Text <> "" Then
                        SelID(i) = True
                        DebugMon(i, i)
                    End If
                Next
            Case 2     'デモパラメータ

                Mode1.Checked = True
                Tmain_moni(Ldemo_S2, Tdemo_S2, Tdemo_S2.Length - 1)

            Case 4 'Graph


        End Select

    End Sub

    Public Sub ParamTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParamTab.SelectedIndexChanged

        If OnLine = False Then Exit Sub
        TabCH = False
        ParamChange()

    End Sub


    ''' <summary>
    ''' The values shown depend on ParamTab.SelectedIndex. Page 2 reads nothing; pages 3 and 5
    ''' reload the same LMain_M/TMain_M set.
    ''' </summary>
    Public Sub ParamChange()
        '-------------パラメータ　デバッグタブ 全read -------
        Select Case ParamTab.SelectedIndex
            Case 0
                Tmain_moni(LMain_VI, TMain_VI, TMain_VI.Length - 1)
            Case 1
                Tmain_moni(LMain_PI, TMain_PI, TMain_PI.Length - 1)
            Case 2

            Case 3    '------------ Mask 表示
                Tmain_moni(LMain_M, TMain_M, TMain_M.Length - 1)

                DecID = AlarmMask.Text

                DecData = DataAccess.DataGet(AxisNo, DecID)

                ' Bit i of the value read at the AlarmMask ID sets CAlarmMask(i). For example, 5
                ' (binary 101) checks boxes 0 and 2 and clears the other six.
                TempBit = &H1
                SelMask = True
                For i As Integer = 0 To 7
                    mask = CLng(DecData) And TempBit
                    If mask = TempBit Then
                        CAlarmMask(i).Checked = True
                    Else
                        CAlarmMask(i).Checked = False
                    End If
                    TempBit = TempBit * 2
                Next
                SelMask = False
            Case 4 'Demo
                Tmain_moni(Ldemo_S1, Tdemo_S1, Tdemo_S1.Length - 1)
                ' Step angle is 360 divided by Tdemo_S1(3); for 200 this gives 1.8. Zero gives
                ' Infinity, because both sides are Double, and non-numeric text makes CDbl throw.
                BaseStepDeg2.Text = 360 / CDbl(Tdemo_S1(3).Text)
            Case 5
                Tmain_moni(LMain_M, TMain_M, TMain_M.Length - 1)

        End Select

    End Sub


    Public Sub CSvCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim index As Short

        ' The register is read before the OnLine check, so a click while offline still calls
        ' DataGet.
        index = CtrlArr.GetIndex(sender, CsvCmd)


        SvCmd = DataAccess.DataGet(AxisNo, SvCmdID)

        '------------選択した種類のCSVCMDのON/OFF
        If OnLine = False Then Exit Sub

        Dim bit As Integer
        ' XOR flips only the clicked button's bit. For index 2 the bit is 4, so a register value
        ' of 5 becomes 1 and 1 becomes 5.
        bit = CInt(2 ^ index)
        SvCmd = SvCmd Xor bit
        DataAccess.DataSet(AxisNo, SvCmdID, CStr(SvCmd))


    End Sub

    Public Sub Tmain_P_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If OnLine = False Then Exit Sub

        ' Each key-press handler hands its own label and text arrays to ChangeData; only the
        ' tables differ between these handlers.
        ChangeData(sender, e, LMain_P, TMain_P, ChOndtd)


    End Sub

    Public Sub Tmain_PI_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub

        ChangeData(sender, e, LMain_PI, TMain_PI, ChOndtd)
    End Sub

    Public Sub Tmain_VI_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub
        ChangeData(sender, e, LMain_VI, TMain_VI, ChOndtd)
    End Sub

    Public Sub Tmain_M_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub
        ChangeData(sender, e, LMain_M, TMain_M, ChOndtd)
    End Sub



    Public Sub Tdemo_S1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub
        ChangeData(sender, e, Ldemo_S1, Tdemo_S1, ChOndtd)
        ' The step angle is recomputed only when ChangeData leaves ChOndtd at -1.
        If ChOndtd = -1 Then BaseStepDeg2.Text = 360 / CDbl(Tdemo_S1(3).Text)
    End Sub
    Public Sub Tdemo_S2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub
        ChangeData(sender, e, Ldemo_S2, Tdemo_S2, ChOndtd)
    End Sub


    Public Sub Tmain_C_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub
        ChangeData(sender, e, LMain_C, TMain_C, ChOndtd)
    End Sub
    Public Sub Tmain_D_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If OnLine = False Then Exit Sub
        ChangeData(sender, e, LMain_D, TMain_D, ChOndtd)
    End Sub
    '----------standard speed change----------
    Public Sub T_DemoS_S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_DemoS_S.KeyPress
        Dim result As DialogResult

        ' Any key turns the box green while editing. Enter validates and commits the value, and
        ' Escape restores tempD.
        If OnLine = False Then Exit Sub
        T_DemoS_S.BackColor = Color.GreenYellow
        If e.KeyChar = Chr(13) Then
            DecData = T_DemoS_S.Text
            If IsNumeric(DecData) = False Then
                MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
                T_DemoS_S.BackColor = Color.Beige
                T_DemoS_S.Text = tempD
                Exit Sub
            End If
            ' Beyond ±10000 a Yes/No prompt defaulting to No appears. For example, 12000 needs
            ' confirmation, and No puts tempD back.
            If DecData < -10000 Or 10000 < DecData Then

                result = MessageBox.Show("The value is large, Are you sure you want?", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

                If result = DialogResult.No Then
                    T_DemoS_S.BackColor = Color.Beige
                    T_DemoS_S.Text = tempD
                    Exit Sub
                End If
            End If


            ' The speed goes to &H3E only while tempDPflg is True, but tempD is updated either
            ' way, so Escape later restores the new value.
            If tempDPflg Then
                DataAccess.DataSet(AxisNo, &H3E, DecData)
            End If
            tempD = CInt(DecData)
            T_DemoS_S.BackColor = Color.Beige
        ElseIf e.KeyChar = Chr(27) Then
            T_DemoS_S.BackColor = Color.Beige
            T_DemoS_S.Text = tempD
        End If

    End Sub

    Public Sub T_DemoP_P_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_DemoP_P.KeyPress
        If OnLine = False Then Exit Sub
        T_DemoP_P.BackColor = Color.GreenYellow
        If e.KeyChar = Chr(13) Then
            DecData = T_DemoP_P.Text
            If IsNumeric(DecData) = False Then
                MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
                T_DemoP_P.BackColor = Color.Beige
                T_DemoP_P.Text = tempP
                Exit Sub
            End If
            ' The target is the &H2C value times the &H2 value times the entered count. For
            ' example, 4 × 1000 × 3 gives 12000, written to &H3D. CInt rounds fractional input,
            ' and text out of Integer range throws.
            tempDP = DataAccess.DataGet(AxisNo, &H2)
            tempB = DataAccess.DataGet(AxisNo, &H2C)
            tempP = CInt(T_DemoP_P.Text)
            tempDP = tempB * tempDP * tempP

            If tempDPflg Then
                DataAccess.DataSet(AxisNo, &H3D, tempDP)
            End If
            T_DemoP_P.BackColor = Color.Beige
        ElseIf e.KeyChar = Chr(27) Then
            T_DemoP_P.BackColor = Color.Beige
            T_DemoP_P.Text = tempP
        End If
    End Sub

    Public Sub Trial_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trial_Start.Click

        Dim result As DialogResult

        If OnLine = False Then Exit Sub
        ' From here on, Enter in the speed and position boxes writes to the drive immediately.
        tempDPflg = True
        ' The mode is written before the speed text is validated, so an invalid speed still leaves
        ' the new mode set.
        If Mode1.Checked Then
            DataAccess.DataSet(AxisNo, CtrlModeID, CStr(1))
            ControlNo = 1
        ElseIf Mode2.Checked Then
            DataAccess.DataSet(AxisNo, CtrlModeID, CStr(2))
            ControlNo = 2
        Else
            MsgBox("Please select 「Mode」.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Trial_Start.BackColor = Color.GreenYellow

        If IsNumeric(T_DemoS_S.Text) = False Then
            MsgBox("Invalid Data.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The speed is normalised through CInt and written back to the box, so 12.6 shows as 13.
        tempD = CInt(T_DemoS_S.Text)
        T_DemoS_S.Text = tempD

        If tempD < -10000 Or 10000 < tempD Then

            result = MessageBox.Show("The value is large, Are you sure you want?", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

            If result = DialogResult.No Then
                Exit Sub
            End If
        End If


        TempS = DataAccess.DataGet(AxisNo, SvCmdID)

        ' If bit 0 of the servo command is clear, the first command button is clicked. Update
        ' repaints the new colours before the 500 ms Sleep blocks the UI thread, and then the
        ' speed is written.
        If (TempS And 1) = 0 Then
            CsvCmd(0).PerformClick()
            CsvCmd(0).BackColor = Color.GreenYellow
            LStatus(0).BackColor = Color.GreenYellow
            Me.Update()
            System.Threading.Thread.Sleep(500)
        End If


        DataAccess.DataSet(AxisNo, &H3E, tempD)



        ' Only position mode writes a target, using the same formula as T_DemoP_P; in mode 2 only
        ' the speed is sent.
        If ControlNo = 1 Then 'Position control

            tempDP = DataAccess.DataGet(AxisNo, &H2)
            tempB = DataAccess.DataGet(AxisNo, &H2C)
            tempP = CInt(T_DemoP_P.Text)
            tempDP = tempB * tempDP * tempP

            DataAccess.DataSet(AxisNo, &H3D, tempDP)


            INPflg = False

        End If
    End Sub

    Public Sub trial_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trial_Stop.Click

        If OnLine = False Then Exit Sub

        ' The flag is cleared and set again right away, so tempDPflg ends True and live writes
        ' stay on after a stop.
        tempDPflg = False
        Trial_Start.BackColor = Color.Beige

        tempDPflg = True
        ' Speed is set to 0 first, with a 100 ms wait, before bit 0 is checked.
        DataAccess.DataSet(AxisNo, &H3E, CStr(0))
        System.Threading.Thread.Sleep(100)

        '--- Servo ON 確認　OFFもしていたり、OFFを入れた場合
        TempS = DataAccess.DataGet(AxisNo, SvCmdID)    'Statusをチェック して　上の場合セットされ、下の場合セット解除
        ' Any nonzero bit 0 counts as on, and clicking CsvCmd(0) then switches it off.
        If (TempS And 1) Then
            CsvCmd(0).PerformClick()
        End If
    End Sub

End Class
