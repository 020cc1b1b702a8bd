''' <summary>Parameter tabs, selectors, control mode and alarm mask, against the drive stand-in.</summary>
Public Class ParameterTests

    ''' <summary>Chooses index in combo and commits it, as a user's pick does.</summary>
    Private Shared Sub Pick(ByVal combo As ComboBox, ByVal index As Integer)
        Ui.Raise(combo, "Click", EventArgs.Empty)
        combo.SelectedIndex = index
        Ui.Raise(combo, "SelectionChangeCommitted", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TabReadsScaledValuesAndEnterWritesThemDividedByTheRate()
        Ui.Online(Sub(form)
                      ' Raw 250 on ID 40 shows as 2.5. Raw 200 steps per turn on ID 44 shows as
                      ' 360 / 200 = 1.8 degrees.
                      Ui.Store(40, 250)
                      Ui.Store(44, 200)
                      form.ParamTab.SelectedTab = form.Motor
                      Try
                          ' ID 40 is in 0.01 A.
                          Assert.Equal("2.5", form.Tdemo_S1(0).Text)
                          Assert.Equal("1.8", form.BaseStepDeg2.Text)
                          ' Enter commits the entry, so 1.5 A divided by the 0.01 rate stores 150.
                          ' Escape on the next entry drops the typed 9 and puts back 1.5.
                          Ui.Type(form.Tdemo_S1(0), "1.5", ChrW(13))
                          Assert.Equal(150, Ui.Held(40))
                          Assert.Equal("1.5", form.Tdemo_S1(0).Text)
                          Ui.Type(form.Tdemo_S1(0), "9", ChrW(27))
                          Assert.Equal("1.5", form.Tdemo_S1(0).Text)
                          ' Each refused entry raises one message box: text that is not a number
                          ' gives Invalid Data, and an out-of-range value gives the overflow text.
                          ' Neither changes the box or ID 40.
                          Dim said = Ui.Answering(DialogResult.OK, Sub()
                                                                      Ui.Type(form.Tdemo_S1(0), "abc", ChrW(13))
                                                                      Ui.Type(form.Tdemo_S1(0), "400", ChrW(13))
                                                                  End Sub)
                          Assert.Equal({"Invalid Data.", "Number is overflow. Prease retry."}, said)
                          Assert.Equal("1.5", form.Tdemo_S1(0).Text)
                          Assert.Equal(150, Ui.Held(40))
                          ' A base step angle in degrees is written as steps per turn.
                          Ui.Type(form.BaseStepDeg2, "0.9", ChrW(13))
                          Assert.Equal(400, Ui.Held(44))
                          said = Ui.Answering(DialogResult.OK, Sub()
                                                                   Ui.Type(form.BaseStepDeg2, "abc", ChrW(13))
                                                                   Ui.Type(form.BaseStepDeg2, "0.001", ChrW(13))
                                                               End Sub)
                          Assert.Equal({"Invalid Data.", "Number is overflow. Prease retry."}, said)
                          Assert.Equal("400", form.Tdemo_S1(3).Text)
                      Finally
                          form.ParamTab.SelectedIndex = 0
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub SelectorsWriteAtOnceOrWithTheirSetButton()
        Ui.Online(Sub(form)
                      ' Selector 1 writes at once: index 2 goes straight to ID 1 and shows in
                      ' TMain_P(8).
                      Pick(form.CSel_P(1), 2)
                      Assert.Equal(2, Ui.Held(1))
                      Assert.Equal("2", form.TMain_P(8).Text)

                      form.ParamTab.SelectedTab = form.Comm
                      ' Comm selectors only stage their choices, so ID 32 stays 0 until UART_SET
                      ' writes 21. A later pick dropped with UART_Cancel leaves 21 and clears
                      ' galneRaData.Selch.
                      Ui.Store(32, 0)
                      Pick(form.CSel_P(3), 1)
                      Pick(form.CSel_P(4), 2)
                      Assert.Equal(1, form.CSel_P(5).SelectedIndex)
                      Assert.Equal(0, Ui.Held(32))
                      form.UART_SET.PerformClick()
                      Assert.Equal(21, Ui.Held(32))
                      Assert.Equal("21", form.TMain_P(5).Text)
                      Pick(form.CSel_P(4), 0)
                      form.UART_Cancel.PerformClick()
                      Assert.Equal(21, Ui.Held(32))
                      Assert.False(galneRaData.Selch)

                      form.ParamTab.SelectedTab = form.Orign
                      ' Poll runs the monitor so the Orign tab reflects the stored ID 7 before its
                      ' controls are checked.
                      Ui.Store(7, 1000)
                      Ui.Poll(form)
                      Try
                          Assert.True(form.PIOSet.Visible)
                          ' Index 3 on selector 6 shows selector 14 and hides selector 9. PIOSet
                          ' then writes the staged picks to ID 7 as 3101.
                          Pick(form.CSel_P(6), 3)
                          Assert.True(form.CSel_P(14).Visible)
                          Assert.False(form.CSel_P(9).Visible)
                          Pick(form.CSel_P(7), 1)
                          Pick(form.CSel_P(14), 1)
                          form.PIOSet.PerformClick()
                          Assert.Equal(3101, Ui.Held(7))
                          Assert.Equal("3101", form.TMain_P(9).Text)
                          ' Picking 0 on selector 6 hides selector 7 and resets it to 0. PIOCancel
                          ' then leaves the written 3101 alone.
                          Pick(form.CSel_P(6), 0)
                          Assert.False(form.CSel_P(7).Visible)
                          Assert.Equal(0, form.CSel_P(7).SelectedIndex)
                          form.PIOCancel.PerformClick()
                          Assert.Equal(3101, Ui.Held(7))
                      Finally
                          form.ParamTab.SelectedIndex = 0
                          Ui.Store(7, 0)
                          Ui.Store(32, 0)
                          Ui.Store(1, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub ControlModeButtonsAndAlarmMaskBoxesWrite()
        Ui.Online(Sub(form)
                      ' Each RCOM button writes its own control mode to ID 0, also shown in
                      ' TMain_P(7): button 1 gives 2 and button 0 gives 1.
                      form.RCOM(1).PerformClick()
                      Assert.Equal(2, Ui.Held(0))
                      Assert.Equal("2", form.TMain_P(7).Text)
                      form.RCOM(0).PerformClick()
                      Assert.Equal(1, Ui.Held(0))

                      Ui.Store(35, 0)
                      form.ParamTab.SelectedTab = form.alarm
                      Try
                          ' Box n sets bit n of ID 35 as soon as it changes. Boxes 2 and 5 give 4
                          ' + 32 = 36, and clearing box 2 leaves 32.
                          form.CAlarmMask(2).Checked = True
                          form.CAlarmMask(5).Checked = True
                          Assert.Equal(36, Ui.Held(35))
                          form.CAlarmMask(2).Checked = False
                          Assert.Equal(32, Ui.Held(35))
                      Finally
                          form.ParamTab.SelectedIndex = 0
                          Ui.Store(35, 0)
                          Ui.Store(0, 0)
                      End Try
                  End Sub)
    End Sub
End Class
