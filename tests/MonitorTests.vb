''' <summary>Connect, the live monitor and the servo command buttons, against the drive stand-in.</summary>
Public Class MonitorTests

    <Fact>
    Public Sub ConnectReadsTheDriverTypeAndDisconnectResetsTheIndicators()
        Ui.Online(Sub(form)
                      ' ID &H36 is stored after the connect made for this test, so CSel_P(1) still
                      ' has 4 items until the reconnect below reads &H67 and gives 5.
                      Ui.Store(&H36, &H67)
                      Ui.Store(100, 1)
                      Ui.Poll(form)
                      Assert.Equal(Color.GreenYellow, form.LStatus(0).BackColor)
                      ' Unchecking COM Start disconnects, and that returns the status lamps to
                      ' LightSteelBlue.
                      form.ComButtun1.Checked = False
                      Assert.Equal(Color.LightSteelBlue, form.LStatus(0).BackColor)
                      Assert.Equal(4, form.CSel_P(1).Items.Count)
                      LinkTests.Connect(form)
                      Assert.Equal(5, form.CSel_P(1).Items.Count)
                      ' ID &H36 goes back to 0 so later connects see the earlier driver type.
                      Ui.Store(&H36, 0)
                  End Sub)
    End Sub

    <Fact>
    Public Sub MonitorShowsStatusInputsAlarmCommandsAndValues()
        Ui.Online(Sub(form)
                      ' &H8009 - 65536 = -32759, the signed 16-bit form of &H8009, whose set bits
                      ' are 0, 3 and 15.
                      Ui.Store(100, &H8009 - 65536)
                      ' In &H305 the low byte 5 sets inputs 0 and 2, and the high byte 3 sets the
                      ' outputs.
                      Ui.Store(110, &H305)
                      ' Alarm 8 with ID 189 = 42 gives the alarm text in AlarmNoL and "Invalid
                      ' Data. ID42" in AlarmNoL2.
                      Ui.Store(101, 8)
                      Ui.Store(189, 42)
                      ' ID 60 = 5 sets command bits 0 and 2, so CsvCmd(2) lights and CsvCmd(1)
                      ' does not.
                      Ui.Store(60, 5)
                      Ui.Store(1000, -5)
                      ' 1234 in ID 120 shows as 12.34 and 245 in ID 111 as 24.5: two and one
                      ' decimal places.
                      Ui.Store(120, 1234)
                      Ui.Store(111, 245)
                      ' ID 0 = 1 picks mode item 1 for the mode label and sets ControlNo to 1.
                      Ui.Store(0, 1)
                      Ui.Poll(form)
                      Try
                          ' Status bits 0, 3 and 15: green for bit 0, red for 3 and 15.
                          Assert.Equal(Color.GreenYellow, form.LStatus(0).BackColor)
                          Assert.Equal(Color.LightSteelBlue, form.LStatus(1).BackColor)
                          Assert.Equal(Color.Red, form.LStatus(3).BackColor)
                          Assert.Equal(Color.Red, form.LStatus(15).BackColor)
                          ' Inputs 0 and 2 in the low byte, outputs 0 and 1 in the high byte.
                          Assert.Equal(Color.LightGreen, form.LDigitalIn(0).BackColor)
                          Assert.Equal(Color.LightSteelBlue, form.LDigitalIn(1).BackColor)
                          Assert.Equal(Color.LightGreen, form.LDigitalIn(2).BackColor)
                          Assert.Equal(Color.LightGreen, form.LDigitalOut(1).BackColor)
                          Assert.Equal(Color.LightSteelBlue, form.LDigitalOut(2).BackColor)
                          Assert.Equal("8:" & galneRaData.AlarmList(8).Msg, form.AlarmNoL.Text)
                          Assert.Equal("Invalid Data. ID42", form.AlarmNoL2.Text)
                          Assert.Equal(Color.GreenYellow, form.CsvCmd(2).BackColor)
                          Assert.Equal(Color.Beige, form.CsvCmd(1).BackColor)
                          Assert.Equal("-5", form.LmoniDT(1).Text)
                          Assert.Equal("12.34", form.LmoniDT(3).Text)
                          Assert.Equal("24.5", form.LmoniDT(4).Text)
                          Assert.Equal(form.CSel_P(0).Items(1), form.LMoniDt_Mode.Text)
                          Assert.Equal(1, galneRaData.ControlNo)
                      Finally
                          ' The alarm, the status and the mode go back to 0 even when an assert
                          ' fails.
                          Ui.Store(101, 0)
                          Ui.Store(100, 0)
                          Ui.Store(0, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub MonitorReadsTheUartAndPioSettingsBack()
        Ui.Online(Sub(form)
                      ' Both IDs are read as decimal digits; ParamTab is switched to the Orign
                      ' page before the poll that reads them back.
                      Ui.Store(32, 21)
                      Ui.Store(7, 3101)
                      form.ParamTab.SelectedTab = form.Orign
                      Ui.Poll(form)
                      Try
                          ' 21: stop bits 1 (units), parity 2 (tens), so length 9.
                          Assert.Equal(1, form.CSel_P(3).SelectedIndex)
                          Assert.Equal(2, form.CSel_P(4).SelectedIndex)
                          Assert.Equal(1, form.CSel_P(5).SelectedIndex)
                          ' 3101: mode 3, polarity 1, direction 0, enable 1; mode 3 swaps selector 9 for 14.
                          Assert.Equal(3, form.CSel_P(6).SelectedIndex)
                          Assert.Equal(1, form.CSel_P(7).SelectedIndex)
                          Assert.Equal(0, form.CSel_P(8).SelectedIndex)
                          Assert.Equal(1, form.CSel_P(14).SelectedIndex)
                          Assert.False(form.CSel_P(9).Visible)
                          Assert.True(form.CSel_P(14).Visible)
                      Finally
                          ' The first parameter page and zeros in IDs 32 and 7 are restored even
                          ' when an assert fails.
                          form.ParamTab.SelectedIndex = 0
                          Ui.Store(32, 0)
                          Ui.Store(7, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub CommandButtonTogglesItsBit()
        Ui.Online(Sub(form)
                      ' ID 60 starts at 1 (bit 0); CsvCmd(2) toggles bit 2, so the first click
                      ' gives 1 + 4 = 5 and the second gives 1 again.
                      Ui.Store(60, 1)
                      form.CsvCmd(2).PerformClick()
                      Assert.Equal(5, Ui.Held(60))
                      form.CsvCmd(2).PerformClick()
                      Assert.Equal(1, Ui.Held(60))
                      Ui.Store(60, 0)
                  End Sub)
    End Sub
End Class
