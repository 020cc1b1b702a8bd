' Event handlers of the iIIIview form that edit one axis's parameters, reading and writing them
' through DataAccess.DataGet and DataAccess.DataSet by AxisNo and a parameter ID. Every handler
' does nothing while OnLine is False. Edits use a colour convention: GreenYellow marks a pending
' change and Beige marks a committed or idle one. The Selch flag stays True while a combo edit is
' pending, and Set or Cancel clears it. Text-list edits go through ChangeData, then ChangeDataset
' on Enter or ChangeCancelDt on Esc. The value shown on screen is the device value multiplied by
' TestContRate(CtrlArr.TestDIM(ID)).
Partial Public Class iIIIview
    Inherits System.Windows.Forms.Form


#Region "Click Action"

    ''' <summary>
    ''' Starts the origin search by setting bit &amp;H40 of the SvCmd register. If bit 0 of that
    ''' register is clear, it first presses CsvCmd(0) and runs that button's Click handler.
    ''' Me.Update repaints the green highlights before the thread blocks for 500 ms. Originflg is
    ''' set last, so OriginSearchStop_Click only acts after a start has been written.
    ''' </summary>
    Public Sub OriginSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OriginSearch.Click
        If OnLine = False Then
            Exit Sub
        End If

        OriginSearch.BackColor = Color.GreenYellow
        TempS = DataAccess.DataGet(AxisNo, SvCmdID)
        If (TempS And 1) = 0 Then
            CsvCmd(0).PerformClick()
            CsvCmd(0).BackColor = Color.GreenYellow
            LStatus(0).BackColor = Color.GreenYellow
            Me.Update()
            System.Threading.Thread.Sleep(500) '500msWait
        End If

        ' The register is read again after the possible CsvCmd(0) press, so the OR below starts
        ' from its current value and not from TempS.
        SvCmd = DataAccess.DataGet(AxisNo, SvCmdID)

        ' If OnLine became False by this point, the start bit is not written and Originflg keeps
        ' its previous value.
        If OnLine = False Then
            Exit Sub
        End If

        Dim argvalue = &H40                 'OriginSearchStart&H40
        ' Or sets bit &H40 whether or not it is already set, and the stop handler clears it again
        ' with Xor on a fresh read.
        SvCmd = SvCmd Or argvalue           ' SvCmd OR &H40
        DataAccess.DataSet(AxisNo, SvCmdID, CStr(SvCmd))   'Set SVCMD 'H40
        Originflg = True
    End Sub


    '************************************************************************
    '*           	      Origin Search Stop button							*
    '************************************************************************

    Public Sub OriginSearchStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OriginSearchStop.Click
        ' Runs only after a successful start. If OnLine is False at the check below, Originflg
        ' stays True, so a later press of this button tries the stop again.
        If Originflg = True Then
            SvCmd = DataAccess.DataGet(AxisNo, SvCmdID)
            If OnLine = False Then
                Exit Sub
            End If
            Dim argvalue = &H40                 'OriginSearchStart&H40
            SvCmd = SvCmd Xor argvalue          ' SvCmd XOR &H40
            DataAccess.DataSet(AxisNo, SvCmdID, CStr(SvCmd))   'Set SVCMD 'H40


            ' After the start bit is cleared, bit 0 is read fresh. If it is set, CsvCmd(0) is
            ' pressed, which reverses the press made at start when bit 0 was clear.
            TempS = DataAccess.DataGet(AxisNo, SvCmdID)
            If (TempS And 1) <> 0 Then
                CsvCmd(0).PerformClick()
            End If
            OriginSearch.BackColor = Color.Beige

            Originflg = False
        End If
    End Sub

    '************************************************************************
    '*           	      Manual Set masking									*
    '************************************************************************

    Public Sub CAlarmMask_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Builds the mask byte from the eight CAlarmMask check boxes and writes it to the ID shown
        ' in the AlarmMask label. While SelMask is True, check-box changes are not written to the
        ' device.
        Dim index As Integer


        If (OnLine = False) Or (SelMask = True) Then
            Exit Sub
        End If

        DecID = AlarmMask.Text
        TempBit = DataAccess.DataGet(AxisNo, DecID)

        index = CtrlArr.GetIndex(sender, CAlarmMask)
        TempBit = 0

        ' Box i contributes 2^i. For example, boxes 0 and 3 checked gives 1 + 8 = 9.
        For index = 0 To 7
            If CAlarmMask(index).Checked = True Then
                TempBit = TempBit + 2 ^ index
            End If
        Next

        DataAccess.DataSet(AxisNo, DecID, TempBit)

    End Sub

    '************************************************************************
    '*					Base Step deg Change								*
    '************************************************************************
    Public Sub BaseStepDeg2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BaseStepDeg2.KeyPress

        ' Any key turns the field GreenYellow until Enter or Esc finishes the edit. Esc reverses
        ' the conversion from the stored steps value, so 200 in Tdemo_S1(3) shows as 360 / 200 =
        ' 1.8.
        If OnLine = False Then
            Exit Sub
        End If

        'Enter Key on Step1 
        BaseStepDeg2.BackColor = Color.GreenYellow
        If e.KeyChar = Chr(13) Then
            ' Enter converts a step angle in degrees to steps per turn. Example: 1.8 gives 360 /
            ' 1.8 = 200. Non-numeric text is rejected before CDbl.
            If Not IsNumeric(BaseStepDeg2.Text) Then
                MsgBox("Invalid Data.", 48)
                Exit Sub
            End If
            Tdemo_S1(3).Text = (360 / CDbl(BaseStepDeg2.Text))
            ' Writes row 3 of the Tdemo_S1 list, using Ldemo_S1(3) as the ID. If the write fails,
            ' ChangeDataset restores Tdemo_S1(3) from the device.
            ChangeDataset(Ldemo_S1, Tdemo_S1, 3)
            BaseStepDeg2.BackColor = Color.Beige
        ElseIf e.KeyChar = Chr(27) Then
            'Esc Key Cancel  
            BaseStepDeg2.Text = 360 / CDbl(Tdemo_S1(3).Text)
            BaseStepDeg2.BackColor = Color.Beige
        End If

    End Sub

    '************************************************************************
    '*					Base Step deg Change								*
    '************************************************************************
    Public Sub BaseStepDeg3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BaseStepDeg3.KeyPress

        ' Works the same way as BaseStepDeg2_KeyPress, but uses row 2 of the TMain_D and LMain_D
        ' lists. Enter stores 360 divided by the typed degrees, and Esc shows 360 divided by the
        ' stored value.
        If OnLine = False Then
            Exit Sub
        End If

        'Enter Key on Step1 
        BaseStepDeg3.BackColor = Color.GreenYellow
        If e.KeyChar = Chr(13) Then
            If Not IsNumeric(BaseStepDeg3.Text) Then
                MsgBox("Invalid Data.", 48)
                Exit Sub
            End If
            TMain_D(2).Text = (360 / CDbl(BaseStepDeg3.Text))
            ChangeDataset(LMain_D, TMain_D, 2)
            BaseStepDeg3.BackColor = Color.Beige
        ElseIf e.KeyChar = Chr(27) Then
            'Esc Key Cancel  
            BaseStepDeg3.Text = 360 / CDbl(TMain_D(2).Text)
            BaseStepDeg3.BackColor = Color.Beige
        End If

    End Sub

    '************************************************************************
    '*                      ComboBox Click    						        *
    '************************************************************************
    Public Sub CSel_P_Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Combo indexes form three groups. Indexes 0–2 write immediately on selection, 3–5 form
        ' the UART group, and 6 and up form two PIO groups. Clicking a UART or PIO combo marks its
        ' labels red and highlights that group's Set and Cancel buttons until one of them is
        ' pressed.
        Dim index As Integer, i As Integer, j As Integer

        If OnLine = False Then
            Exit Sub
        End If

        Selch = True

        index = CtrlArr.GetIndex(sender, CSel_P)

        If index >= 6 Then
            ' Indexes 6–9 and 14 belong to the first PIO group, which starts at 6. Indexes 10–13
            ' and 15 belong to the second, which starts at 10.
            If (index < 10) Or (index = 14) Then
                j = 6
            Else
                j = 10
            End If
            For i = 0 To 3
                L2Sel_P(i + j).ForeColor = Color.Red
            Next i

            PIOSet.BackColor = Color.GreenYellow
            PIOCancel.BackColor = Color.GreenYellow
            PIOSet2.BackColor = Color.GreenYellow
            PIOCancel2.BackColor = Color.GreenYellow
        ElseIf (index >= 3) And (index <= 5) Then
            UART_G(0).Visible = True
            UART_SET.BackColor = Color.GreenYellow
            UART_Cancel.BackColor = Color.GreenYellow

            For i = 0 To 3
                UART_G(i).ForeColor = Color.Red
            Next i
        End If
        

    End Sub

    '************************************************************************
    '*                      ComboBox Drop Down Close                        *
    '************************************************************************
    Public Sub CSel_P_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Selch is cleared here only for indexes 0–2, because those are committed on selection.
        ' The UART and PIO groups keep Selch True until their Set or Cancel button is pressed.
        Dim index As Integer

        If OnLine = False Then
            Exit Sub
        End If

        index = CtrlArr.GetIndex(sender, CSel_P)

        If index < 3 Then
            Selch = False
        End If

    End Sub

    '************************************************************************
    '*                      ComboBox Selection Change                       *
    '************************************************************************
    Public Sub CSel_P_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim index As Integer
        Dim j As Integer, k As Integer, i As Integer
        Dim l As Integer, m As Integer, n As Integer

        If OnLine = False Then
            Exit Sub
        End If

        Selch = True

        index = CtrlArr.GetIndex(sender, CSel_P)


        ' The combo's SelectedIndex is written to the ID in the matching LSel_P label. Index 1 is
        ' mirrored into TMain_P(8) and index 2 into TMain_P(6).
        If (index < 3) And (index >= 0) Then
            TempIDN = LSel_P(index).Text
            TempDt = CSel_P(index).SelectedIndex
            DataAccess.DataSet(AxisNo, TempIDN, TempDt)

            If index = 1 Then
                TMain_P(8).Text = TempDt
            ElseIf index = 2 Then
                TMain_P(6).Text = TempDt
            End If
            Selch = False


        ElseIf (index >= 3) And (index <= 5) Then
            ' Keeps CSel_P(4) and CSel_P(5) consistent: choosing 0 in either one forces the other
            ' to 0. A nonzero choice in 5 restores 4 from tempUART(1) if that value is nonzero,
            ' and otherwise sets 4 to 1.
            If index = 4 Then
                If CSel_P(4).SelectedIndex = 0 Then
                    CSel_P(5).SelectedIndex = 0
                Else
                    CSel_P(5).SelectedIndex = 1
                End If
            ElseIf index = 5 Then
                If CSel_P(5).SelectedIndex = 0 Then
                    CSel_P(4).SelectedIndex = 0
                Else
                    If tempUART(1) <> 0 Then
                        CtrlArr.ComboItems(CSel_P(4), tempUART(1))
                    Else
                        CSel_P(4).SelectedIndex = 1
                    End If
                End If
            End If
        Else

            ' The first combo of a PIO group sets the mode in tempPIO(3). Mode 0 hides the group's
            ' next two combos and resets them to 0. Mode 3 hides combos 9 and 13 and shows 14 and
            ' 15, and other modes do the reverse. These swaps affect both groups, whichever group
            ' was changed.
            If (index < 10) Or (index = 14) Then
                j = 6
            Else
                j = 10
            End If

            tempPIO(3) = CSel_P(j).SelectedIndex
            If tempPIO(3) > 0 Then
                For i = 1 To 2
                    CSel_P(i + j).Visible = True
                    L2Sel_P(i + j).Visible = True
                Next i
                _CSvCmd_6.Visible = True

                If tempPIO(3) = 3 Then
                    For k = 0 To 1
                        CSel_P(9 + k * 4).Visible = False
                        CSel_P(14 + k).Visible = True
                    Next k
                Else
                    For m = 0 To 1
                        CSel_P(9 + m * 4).Visible = True
                        CSel_P(14 + m).Visible = False
                    Next m
                End If

            Else
                For l = 1 To 2
                    CSel_P(l + j).Visible = False
                    L2Sel_P(l + j).Visible = False
                    CSel_P(l + j).SelectedIndex = 0
                Next l

                For n = 0 To 1
                    CSel_P(9 + n * 4).Visible = True
                    CSel_P(14 + n).Visible = False
                Next n
            End If
        End If

    End Sub


    '************************************************************************
    '*                      UART SET BUTTON                                 *
    '************************************************************************
    Public Sub UART_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UART_SET.Click
        Dim i As Integer


        If OnLine = False Then
            Exit Sub
        End If

        ' Packs two selections into decimal digits. The tens digit is CSel_P(4) and the ones digit
        ' is CSel_P(3), so selections 1 and 4 give 14. The result is written to ID &H20 and
        ' mirrored in TMain_P(5).
        tempUART_SET = 10 * (CSel_P(4).SelectedIndex)
        tempUART_SET = tempUART_SET + CSel_P(3).SelectedIndex

        DataAccess.DataSet(AxisNo, &H20, tempUART_SET)
        TMain_P(5).Text = tempUART_SET

        UART_SET.BackColor = Color.Beige
        UART_Cancel.BackColor = Color.Beige

        For i = 0 To 3
            UART_G(i).ForeColor = Color.Black
        Next i

        Selch = False

    End Sub

    '************************************************************************
    '*                      UART CANCEL BUTTON                                 *
    '************************************************************************
    Public Sub UART_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UART_Cancel.Click
        ' Only resets the highlight colours and Selch. The combo selections stay as the user left
        ' them and are not read back from the device.
        Dim i As Integer

        If OnLine = False Then
            Exit Sub
        End If

        UART_SET.BackColor = Color.Beige
        UART_Cancel.BackColor = Color.Beige

        For i = 0 To 3
            UART_G(i).ForeColor = Color.Black
        Next i

        Selch = False

    End Sub

    '************************************************************************
    '*                      PIO Cancel BUTTON                                *
    '************************************************************************
    Public Sub PIOCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PIOCancel.Click, PIOCancel2.Click
        ' Resets the labels of both PIO groups (6–13), whichever Cancel button raised the event.
        Dim i As Integer

        If OnLine = False Then
            Exit Sub
        End If

        For i = 0 To 7
            L2Sel_P(i + 6).ForeColor = Color.Black
        Next

        Selch = False

        PIOSet.BackColor = Color.Beige
        PIOCancel.BackColor = Color.Beige
        PIOSet2.BackColor = Color.Beige
        PIOCancel2.BackColor = Color.Beige

    End Sub

    '************************************************************************
    '*                      PIO SET BUTTON                                 *
    '************************************************************************
    Public Sub PIOSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PIOSet.Click, PIOSet2.Click
        Dim i As Integer, j As Integer, k As Integer, size As Integer
        Dim ID As Integer

        If OnLine = False Then
            Exit Sub
        End If

        ' The sender's name chooses the group: PIOSet uses combos 6–9 and PIOSet2 uses combos
        ' 10–13.
        If (sender.name = "PIOSet") Then
            j = 6
        Else
            j = &HA
        End If

        ' The order is reversed, so the group's first combo (the mode) goes into tempPIO(3), the
        ' highest digit.
        For i = 0 To 3
            tempPIO(3 - i) = CSel_P(i + j).SelectedIndex
        Next

        ' In mode 3, the lowest digit comes from combo 14 or 15 instead of the group's last combo.
        If tempPIO(3) = 3 Then
            If (sender.name = "PIOSet") Then
                tempPIO(0) = CSel_P(14).SelectedIndex
            Else
                tempPIO(0) = CSel_P(15).SelectedIndex
            End If

        End If


        For k = 0 To 7
            L2Sel_P(k + 6).ForeColor = Color.Black
        Next

        PIOSet.BackColor = Color.Beige
        PIOCancel.BackColor = Color.Beige
        PIOSet2.BackColor = Color.Beige
        PIOCancel2.BackColor = Color.Beige

        ' Packs the four selections as decimal digits: tempPIO(size) times 10^size. For example,
        ' tempPIO = {2,0,1,3} gives 2 + 0 + 100 + 3000 = 3102. The result is written to ID 7 and
        ' shown in TMain_P(9).
        Tempflg = 0
        For size = 0 To 3
            Tempflg = Tempflg + tempPIO(size) * 10 ^ size
        Next size

        Selch = False
        ID = 7
        DataAccess.DataSet(AxisNo, ID, Tempflg)
        TMain_P(9).Text = Tempflg

    End Sub

    '************************************************************************
    '*                     Change list of Data               				*
    '************************************************************************
    Public Sub ChangeData(ByRef sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs, ByRef sendid As Object, ByRef senddtm As Object, ByRef chdt As Object)
        ' Generic row editor for two parallel control arrays: sendid holds ID labels and senddtm
        ' holds value boxes. chdt tracks the row being edited, and -1 means no row. Typing in a
        ' different row first cancels the old row, which reloads its device value. Enter commits
        ' the row and Esc restores it.
        Selectline = CtrlArr.GetIndex(sender, senddtm)
        If chdt < 0 Then
            chdt = Selectline
        ElseIf chdt <> Selectline Then
            ChangeCancelDt(chdt, sendid, senddtm)
            chdt = Selectline
        End If

        senddtm(chdt).BackColor = Color.GreenYellow
        If e.KeyChar = Chr(13) Then

            ChangeDataset(sendid, senddtm, chdt)
            chdt = -1

        ElseIf e.KeyChar = Chr(27) Then
            'Esc Key Cancel  
            ChangeCancelDt(chdt, sendid, senddtm)
        End If

    End Sub
    '************************************************************************
    '*                     Enter Key change				   				 	*
    '************************************************************************
    Public Sub ChangeDataset(ByRef sendid As Object, ByRef senddtm As Object, ByRef chdt As Object)
        ' An empty box exits without any write or message. Typed text is divided by the row's rate
        ' to get device units; for example, with a rate of 0.01, a typed 5 becomes 500.
        TempOK = True

        If senddtm(chdt).text = "" Then Exit Sub
        DecID = sendid(chdt).Text   'HEX Dec
        DecData = senddtm(chdt).text

        If Not IsNumeric(DecData) Then
            MsgBox("Invalid Data.", 48)
            ChangeCancelDt(chdt, sendid, senddtm)
            Exit Sub
        Else
            DecData = CDbl(DecData) / TestContRate(CtrlArr.TestDIM(DecID))
        End If


        ' IDs of &H3E8 and above are checked against the signed 32-bit range. Lower IDs are
        ' checked against ±32767. Values out of range are rejected and the row is restored from
        ' the device.
        If sendid(chdt).text >= &H3E8 Then
            If (CLng(DecData) > 2147483647) Or (CLng(DecData) < -2147483647) Then TempOK = False
        Else
            If (CLng(DecData) > 32767) Or (CLng(DecData) < -32767) Then TempOK = False
        End If

        If Not TempOK Then
            MsgBox("Number is overflow. Prease retry.", 48)
            ChangeCancelDt(chdt, sendid, senddtm)
            Exit Sub
        End If

        DataAccess.DataSet(AxisNo, DecID, DecData)
        ' ComNG set after DataSet means the device rejected the write. The row is then reloaded
        ' from the device instead of keeping the typed text.
        If ComNG = True Then
            MsgBox("Wrong data. Prease retry.", 48) '48:Warning
            DecData16 = CtrlArr.Convert10to16(DecData)
            ChangeCancelDt(chdt, sendid, senddtm)
            Exit Sub
        End If


        senddtm(chdt).BackColor = Color.Beige


        ' On success, the box is rewritten from the stored device value times the rate. This keeps
        ' it in the same form that ChangeCancelDt shows.
        DecData2 = DecData * TestContRate(CtrlArr.TestDIM(DecID))
        senddtm(chdt).Text = DecData2

    End Sub
    '************************************************************************
    '*                      CancelData Change            				    *
    '************************************************************************
    Public Sub ChangeCancelDt(ByRef line As Integer, ByRef sendid As Object, ByRef senddtm As Object)
        ' A negative line means no row is being edited. Otherwise, the row's current device value
        ' is read back and scaled for display. Resetting the ByRef line to -1 clears the caller's
        ' row tracker.
        If line < 0 Then Exit Sub

        senddtm(line).BackColor = Color.Beige
        DecID = sendid(line).Text
        DecData = DataAccess.DataGet(AxisNo, DecID)

        DecData2 = DecData * TestContRate(CtrlArr.TestDIM(DecID))
        senddtm(line).Text = DecData2

        line = -1
    End Sub

#End Region

End Class
